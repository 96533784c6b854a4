Imports MySql.Data.MySqlClient

Partial Public Class EC_V31
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu_Encender_EC20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC20 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each station from EC21 to EC24 repeats the same menu layout. First comes a Matricula item
    ''' holding a text box for the enrollment number, then power on, shut down, lock, restart and
    ''' install. A new station needs the full set of eight fields.
    ''' </summary>
    Friend WithEvents CMSEC21 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC21 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Nombre As System.Windows.Forms.TextBox
    Friend WithEvents CMSEC22 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC22 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC23 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC23 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC24 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC24 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC24 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Runs every station check in order before the database connection is attempted. An exception
    ''' from any check is not caught here, so it ends Load before Conexion.Open is reached.
    ''' </summary>
    Private Sub EC_V31_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add a check here for every added station. Nothing else calls these checks on load.
        Verificar_Estado_de_Red_EC01()
        Verificar_Estado_de_Red_EC02()
        Verificar_Estado_de_Red_EC03()
        Verificar_Estado_de_Red_EC04()
        Verificar_Estado_de_Red_EC05()
        Verificar_Estado_de_Red_EC06()
        Verificar_Estado_de_Red_EC07()
        Verificar_Estado_de_Red_EC08()
        Verificar_Estado_de_Red_EC09()
        Verificar_Estado_de_Red_EC10()
        Verificar_Estado_de_Red_EC11()
        Verificar_Estado_de_Red_EC12()
        Verificar_Estado_de_Red_EC13()
        Verificar_Estado_de_Red_EC14()
        Verificar_Estado_de_Red_EC15()
        Verificar_Estado_de_Red_EC16()
        Verificar_Estado_de_Red_EC17()
        Verificar_Estado_de_Red_EC18()
        Verificar_Estado_de_Red_EC19()
        Verificar_Estado_de_Red_EC20()
        Verificar_Estado_de_Red_EC21()
        Verificar_Estado_de_Red_EC22()
        Verificar_Estado_de_Red_EC23()
        Verificar_Estado_de_Red_EC24()

        ' A failed open is only reported in a message box. Load still finishes and the form opens
        ' with Conexion left closed, so later database calls must not assume an open connection.
        Try
            Conexion.ConnectionString = My.Settings.Conexion_ca
            Conexion.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pings the station Equipo ("04") with the lab's prefix and shows its picture PBECnn locked
    ''' on a reply, off otherwise, as Verificar_Estado_de_Red_EC01 does.
    ''' </summary>
    Sub Verificar_Estado_de_Red(ByVal Equipo As String)
        Dim Imagen As PictureBox = Controls("PBEC" & Equipo)
        If My.Computer.Network.Ping(My.Settings.Red_EC & CInt(Equipo), 500) Then
            Imagen.Image = PBECBloqueada.Image
        Else
            Imagen.Image = PBECApagada.Image
        End If
    End Sub

    Sub Verificar_Estado_de_Red_EC04()
        Verificar_Estado_de_Red("04")
    End Sub

    Sub Verificar_Estado_de_Red_EC05()
        Verificar_Estado_de_Red("05")
    End Sub

    Sub Verificar_Estado_de_Red_EC06()
        Verificar_Estado_de_Red("06")
    End Sub

    Sub Verificar_Estado_de_Red_EC07()
        Verificar_Estado_de_Red("07")
    End Sub

    Sub Verificar_Estado_de_Red_EC08()
        Verificar_Estado_de_Red("08")
    End Sub

    Sub Verificar_Estado_de_Red_EC09()
        Verificar_Estado_de_Red("09")
    End Sub

    Sub Verificar_Estado_de_Red_EC10()
        Verificar_Estado_de_Red("10")
    End Sub

    Sub Verificar_Estado_de_Red_EC11()
        Verificar_Estado_de_Red("11")
    End Sub

    Sub Verificar_Estado_de_Red_EC12()
        Verificar_Estado_de_Red("12")
    End Sub

    Sub Verificar_Estado_de_Red_EC13()
        Verificar_Estado_de_Red("13")
    End Sub

    Sub Verificar_Estado_de_Red_EC14()
        Verificar_Estado_de_Red("14")
    End Sub

    Sub Verificar_Estado_de_Red_EC15()
        Verificar_Estado_de_Red("15")
    End Sub

    Sub Verificar_Estado_de_Red_EC16()
        Verificar_Estado_de_Red("16")
    End Sub

    Sub Verificar_Estado_de_Red_EC17()
        Verificar_Estado_de_Red("17")
    End Sub

    Sub Verificar_Estado_de_Red_EC18()
        Verificar_Estado_de_Red("18")
    End Sub

    Sub Verificar_Estado_de_Red_EC19()
        Verificar_Estado_de_Red("19")
    End Sub

    Sub Verificar_Estado_de_Red_EC20()
        Verificar_Estado_de_Red("20")
    End Sub

End Class
