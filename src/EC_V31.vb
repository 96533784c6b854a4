Imports MySql.Data.MySqlClient

Partial Public Class EC_V31
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The EC20 items have no click code of their own; a shared handler below that lists one of
    ''' them passes the clicked item to Estaciones as sender, and that item is the only sign of
    ''' which station was chosen.
    ''' </summary>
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
    ''' <summary>
    ''' Menu_Matricula_EC21 is the parent item, and Matricula_EC21 is the text box inside it where
    ''' the enrollment number is typed.
    ''' </summary>
    Friend WithEvents Menu_Matricula_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC21 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Nombre As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The EC22 set follows the same eight-field pattern as EC21, so a handler that needs to know
    ''' the station has to learn it from the sender object and not from shared code.
    ''' </summary>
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
        ' Each of these calls goes through a numbered wrapper that only forwards its station
        ' number to Estaciones, so the checks run one after another on the UI thread and Load does
        ' not continue until the last one returns.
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
            ' The connection string comes from the Conexion_ca application setting and must be set
            ' before Open. The same Conexion object is later handed to Registrar, so the result of
            ' this open decides what Registrar receives.
            Conexion.ConnectionString = My.Settings.Conexion_ca
            Conexion.Open()
        Catch ex As Exception
            ' Only the exception text is shown and nothing is rethrown, so a wrong setting or an
            ' unreachable server leaves no other trace.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Estaciones is a field initializer, so it is built when the form is constructed and before
    ''' Load runs. That is why the checks in Load can use it. ReadOnly keeps this single instance
    ''' for the whole life of the form, and every wrapper and handler below shares it. The
    ''' constructor receives the form itself, the "ec" prefix, an address prefix, an installer share
    ''' path, an executable path and a question text about copying files.
    ''' </summary>
    ReadOnly Estaciones As New Laboratorio(Me, "ec", "192.168.11.", "\\203.0.113.42\Instaladores", "C:\Windows\System32\PsExec.exe", "Deseas Realizar la Copia los Archivos?")

    ''' <summary>
    ''' Each wrapper passes the number from its own name as an integer, so EC04 passes 4 and EC20
    ''' passes 20. A copied wrapper whose name and argument do not match checks the wrong station.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC04()
        Estaciones.Verificar_Estado_de_Red(4)
    End Sub

    Sub Verificar_Estado_de_Red_EC05()
        Estaciones.Verificar_Estado_de_Red(5)
    End Sub

    Sub Verificar_Estado_de_Red_EC06()
        Estaciones.Verificar_Estado_de_Red(6)
    End Sub

    Sub Verificar_Estado_de_Red_EC07()
        Estaciones.Verificar_Estado_de_Red(7)
    End Sub

    Sub Verificar_Estado_de_Red_EC08()
        Estaciones.Verificar_Estado_de_Red(8)
    End Sub

    Sub Verificar_Estado_de_Red_EC09()
        Estaciones.Verificar_Estado_de_Red(9)
    End Sub

    ''' <summary>
    ''' From EC10 upward the two-digit suffix in the name and the plain integer argument look the
    ''' same, so EC10 passes 10.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC10()
        Estaciones.Verificar_Estado_de_Red(10)
    End Sub

    Sub Verificar_Estado_de_Red_EC11()
        Estaciones.Verificar_Estado_de_Red(11)
    End Sub

    Sub Verificar_Estado_de_Red_EC12()
        Estaciones.Verificar_Estado_de_Red(12)
    End Sub

    Sub Verificar_Estado_de_Red_EC13()
        Estaciones.Verificar_Estado_de_Red(13)
    End Sub

    Sub Verificar_Estado_de_Red_EC14()
        Estaciones.Verificar_Estado_de_Red(14)
    End Sub

    Sub Verificar_Estado_de_Red_EC15()
        Estaciones.Verificar_Estado_de_Red(15)
    End Sub

    Sub Verificar_Estado_de_Red_EC16()
        Estaciones.Verificar_Estado_de_Red(16)
    End Sub

    Sub Verificar_Estado_de_Red_EC17()
        Estaciones.Verificar_Estado_de_Red(17)
    End Sub

    Sub Verificar_Estado_de_Red_EC18()
        Estaciones.Verificar_Estado_de_Red(18)
    End Sub

    Sub Verificar_Estado_de_Red_EC19()
        Estaciones.Verificar_Estado_de_Red(19)
    End Sub

    ''' <summary>
    ''' EC20 is the last wrapper in this block, and Load calls it just before the EC21 check.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC20()
        Estaciones.Verificar_Estado_de_Red(20)
    End Sub

    ''' <summary>The stations that have no code of their own: Laboratorio does each job.</summary>
    Private Sub Matricula_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC05.KeyDown, Matricula_EC06.KeyDown, Matricula_EC07.KeyDown, _
            Matricula_EC08.KeyDown, Matricula_EC09.KeyDown, Matricula_EC10.KeyDown, _
            Matricula_EC11.KeyDown, Matricula_EC12.KeyDown, Matricula_EC13.KeyDown, _
            Matricula_EC14.KeyDown, Matricula_EC15.KeyDown, Matricula_EC16.KeyDown, _
            Matricula_EC17.KeyDown, Matricula_EC18.KeyDown, Matricula_EC19.KeyDown, _
            Matricula_EC20.KeyDown
        ' KeyData holds the key together with its modifiers, so only a plain Enter matches.
        ' Shift+Enter or Ctrl+Enter is ignored. The sender is the ToolStripTextBox that was typed
        ' in, and Conexion is passed as it is, which may still be closed if the open in Load
        ' failed.
        If e.KeyData = Keys.Enter Then Estaciones.Registrar(sender, Conexion)
    End Sub

    ''' <summary>
    ''' One handler serves every listed item. Because Handles passes no station number, Laboratorio
    ''' has to work out the target from the clicked ToolStripMenuItem in sender. To add a station to
    ''' this handler, append its item to this list.
    ''' </summary>
    Private Sub Menu_Encender_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC04.Click, Menu_Encender_EC05.Click, Menu_Encender_EC06.Click, _
            Menu_Encender_EC07.Click, Menu_Encender_EC08.Click, Menu_Encender_EC09.Click, _
            Menu_Encender_EC10.Click, Menu_Encender_EC11.Click, Menu_Encender_EC12.Click, _
            Menu_Encender_EC13.Click, Menu_Encender_EC14.Click, Menu_Encender_EC15.Click, _
            Menu_Encender_EC16.Click, Menu_Encender_EC17.Click, Menu_Encender_EC18.Click, _
            Menu_Encender_EC19.Click, Menu_Encender_EC20.Click
        ' The sender is handed on unchanged. Its cast and the lookup of the station happen inside
        ' Laboratorio.Encender.
        Estaciones.Encender(sender)
    End Sub

    Private Sub Menu_Apagar_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC04.Click, Menu_Apagar_EC05.Click, Menu_Apagar_EC06.Click, _
            Menu_Apagar_EC07.Click, Menu_Apagar_EC08.Click, Menu_Apagar_EC09.Click, _
            Menu_Apagar_EC10.Click, Menu_Apagar_EC11.Click, Menu_Apagar_EC12.Click, _
            Menu_Apagar_EC13.Click, Menu_Apagar_EC14.Click, Menu_Apagar_EC15.Click, _
            Menu_Apagar_EC16.Click, Menu_Apagar_EC17.Click, Menu_Apagar_EC18.Click, _
            Menu_Apagar_EC19.Click, Menu_Apagar_EC20.Click
        ' Apagar follows the same pattern as Encender: the clicked menu item is the only input and
        ' nothing is returned to the form.
        Estaciones.Apagar(sender)
    End Sub

    ''' <summary>
    ''' The stations this handler serves are exactly those named in its Handles list. An item left
    ''' out of the list raises its Click event with nothing attached to it.
    ''' </summary>
    Private Sub Menu_Bloquear_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC04.Click, Menu_Bloquear_EC05.Click, Menu_Bloquear_EC06.Click, _
            Menu_Bloquear_EC07.Click, Menu_Bloquear_EC08.Click, Menu_Bloquear_EC09.Click, _
            Menu_Bloquear_EC10.Click, Menu_Bloquear_EC11.Click, Menu_Bloquear_EC12.Click, _
            Menu_Bloquear_EC13.Click, Menu_Bloquear_EC14.Click, Menu_Bloquear_EC15.Click, _
            Menu_Bloquear_EC16.Click, Menu_Bloquear_EC17.Click, Menu_Bloquear_EC18.Click, _
            Menu_Bloquear_EC19.Click
        ' The clicked item is forwarded to Laboratorio.Bloquear with no check here, so any
        ' validation of the sender happens there.
        Estaciones.Bloquear(sender)
    End Sub

    ''' <summary>
    ''' The entries are matched by field name, so each name in this list has to match the declared
    ''' WithEvents field exactly, including its spelling.
    ''' </summary>
    Private Sub Menu_Reiniciar_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC04.Click, Menu_Reiniciar_EC05.Click, Menu_Reiniciar_EC06.Click, _
            Menu_Reiniciar_EC07.Click, Menu_Reiniciar_EC08.Click, Menu_Reiniciar_EC09.Click, _
            Menu_Reiniciar_EC10.Click, Menu_Reiniciar_EC12.Click, Menu_Reiniciar_EC13.Click, _
            Menu_Reiniciar_EC14.Click, Menu_Reiniciar_EC15.Click, Menu_Reiniciar_EC16.Click, _
            Menu_Reiniciar_EC17.Click, Menu_Reiniciar_EC18.Click, Menu_Reiniciar_EC19.Click, _
            Menu_Reinicar_EC11.Click
        ' Like the other menu handlers, this one forwards only the sender. The EventArgs are not
        ' used.
        Estaciones.Reiniciar(sender)
    End Sub

    ''' <summary>
    ''' Instalar is reached only through this list of clicks, and the installer share and executable
    ''' paths it may need were fixed in the Estaciones constructor, not passed here.
    ''' </summary>
    Private Sub Menu_Instalar_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC04.Click, Menu_Instalar_EC05.Click, Menu_Instalar_EC06.Click, _
            Menu_Instalar_EC07.Click, Menu_Instalar_EC08.Click, Menu_Instalar_EC09.Click, _
            Menu_Instalar_EC10.Click, Menu_Instalar_EC11.Click, Menu_Instalar_EC12.Click, _
            Menu_Instalar_EC13.Click, Menu_Instalar_EC14.Click, Menu_Instalar_EC15.Click, _
            Menu_Instalar_EC16.Click, Menu_Instalar_EC17.Click, Menu_Instalar_EC18.Click, _
            Menu_Instalar_EC19.Click
        ' No confirmation is asked for at this point. Any prompt, such as the question text given
        ' to the constructor, would have to come from inside Laboratorio.Instalar.
        Estaciones.Instalar(sender)
    End Sub

End Class
