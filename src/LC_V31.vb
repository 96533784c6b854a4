Imports System.Data.SqlClient
Imports System.Threading
Imports System.Net.Sockets
Imports MySql.Data.MySqlClient

Partial Public Class LC_V31
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These menu items and text boxes belong to stations 25 to 27 and 30. Their Click and KeyDown
    ''' events are wired by name in the Handles lists of the shared handlers at the end of the
    ''' class, so renaming one in the designer also means editing the matching Handles entry.
    ''' </summary>
    Friend WithEvents Menu_Matricula_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC25 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC26 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC26 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC27 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC27 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Matricula_EC31_ As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The two Menu_Matricula items ending in an underscore are separate from the Matricula text
    ''' boxes. The shared KeyDown handler is attached to the text boxes, such as Matricula_EC30, not
    ''' to these items.
    ''' </summary>
    Friend WithEvents CMSEC30 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC30_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC30 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC30 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Each check pings with a 500 ms timeout on the UI thread, so with all 40 stations unreachable
    ''' the form waits about 20 s before it appears.
    ''' </summary>
    Private Sub LC_V31_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stations are checked one after another in numeric order, each call blocking until its
        ' ping answers or times out. The form is not visible during Load, so none of the updated
        ' pictures appear until every check has finished.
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
        Verificar_Estado_de_Red_EC25()
        Verificar_Estado_de_Red_EC26()
        Verificar_Estado_de_Red_EC27()
        Verificar_Estado_de_Red_EC28()
        Verificar_Estado_de_Red_EC29()
        Verificar_Estado_de_Red_EC30()
        Verificar_Estado_de_Red_EC31()
        Verificar_Estado_de_Red_EC32()
        Verificar_Estado_de_Red_EC33()
        Verificar_Estado_de_Red_EC34()
        Verificar_Estado_de_Red_EC35()
        Verificar_Estado_de_Red_EC36()
        Verificar_Estado_de_Red_EC37()
        Verificar_Estado_de_Red_EC38()
        Verificar_Estado_de_Red_EC39()
        Verificar_Estado_de_Red_EC40()


        ' The connection opens only after every ping finishes. If opening fails, the form still
        ' loads, and later queries throw inside their own handlers' Catch blocks.
        Try

            ' Conexion is read from application settings and opened once here. Every later query
            ' in this class, and Estaciones.Registrar, reuses this same connection instead of
            ' opening its own.
            Conexion.ConnectionString = My.Settings.Conexion_ca
            Conexion.Open()

        Catch ex As Exception
            ' Only the message text is shown, and no retry is made, so a later successful query
            ' needs the form to be reopened.
            MsgBox(ex.Message)
        End Try

    End Sub
    '================================================================================================'
    Private Sub Matricula_EC01_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Matricula_EC01.KeyDown
        ' Station 01 keeps its own copy of the registration flow. On Enter it looks up the typed
        ' ID in alumnos, inserts a row into registros_lc, shows the student name and updates
        ' pcs_lc for station 01. Any other key leaves the Select without doing anything.
        Dim Sentencia2 As String 'Pasar una sentencia consulta sql.
        Dim Sentencia As MySqlCommand
        ' Byte holds 0 to 255, so a lookup returning more rows than that overflows here and ends
        ' in the Catch message.
        Dim Coincidencias As Byte


        ' The update is built on every key press but runs only after a successful insert. State 2
        ' and station 01 are fixed in the statement text, so this handler always changes the same
        ' row.
        Dim constr As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=01"
        Sentencia = New MySqlCommand(constr, Conexion)

        ' KeyData includes modifier keys, so Shift+Enter or Ctrl+Enter does not match this case
        ' and nothing is registered.
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' With an empty ID no query runs, Coincidencias stays 0 and the "not found"
                    ' message is shown.
                    If Matricula_EC01.Text <> "" Then
                        ' The typed ID is bound as the @matricula parameter instead of being
                        ' joined into the SQL text, so quotes in the box reach the server as part
                        ' of the value.
                        Sentencia2 = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sentencia2, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        ' Adaptador and Datos are class fields, so each Enter replaces the
                        ' previous lookup's adapter and results before Rows(0) is read below.
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        ' An ID that matches one student gives 1, and one that matches none gives
                        ' 0 and the not-found message. When several rows match, only the first
                        ' row's name and ID are used below.
                        Coincidencias = Datos.Tables("alumnos").Rows.Count
                    End If

                    If Coincidencias <> 0 Then
                        ' The typed text is replaced with the stored value, so the log row uses
                        ' the database's spelling of the ID.
                        Matricula_EC01.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")

                        ' The vbCr only splits the column list from VALUES, and the server treats
                        ' it as whitespace. This command uses the same shared connection as the
                        ' lookup.
                        Registra = New MySqlCommand("INSERT INTO registros_lc(matricula,hora_entrada,hora_salida,id_pc_lc)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_lc)", Conexion)

                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        ' Both times come from this machine's local clock, not from the database
                        ' server.
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now())
                        ' Exit time is set equal to entry time, so the row starts with zero
                        ' duration.
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' The station is sent as the text "01". It must name the same station as
                        ' the WHERE clause of the update prepared above, or the log row and the
                        ' state change will refer to different stations.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "01")


                        ' The name is shown before either write runs. If the insert or the update
                        ' then fails, the name stays on screen while the error message appears.
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")


                        ' The insert runs before the station update built at the top. If the
                        ' insert throws, station 01 is not marked with state 2.
                        Registra.ExecuteNonQuery()
                        Sentencia.ExecuteNonQuery()
                        ' The confirmation reads the name back from Nombre and is reached only
                        ' when both the insert and the update succeed.
                        MsgBox("Matricula Registrada  " + Nombre.Text, MsgBoxStyle.Information, "Aviso")

                    Else
                        ' Neither table is written on this path.
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' A failure in the lookup, the insert or the update all land here. Only the
                    ' message is shown, and work already done, such as an insert that succeeded
                    ' before the update failed, is not undone.
                    MsgBox(ex.Message)
                End Try
                ' The box is cleared after every Enter, whether the ID was found, not found or
                ' failed.
                Matricula_EC01.Text = ""
        End Select
    End Sub
    '================================================================================================'
    'Menu Estacion de CLASE 01. "EC01"

    'EC01 Boton Encender"
    Private Sub Menu_Encender_EC01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Encender_EC01.Click
        ' Power-on for station 01 runs the wake command through cmd and then pings. The address
        ' written into this command line is separate from the one built from My.Settings.Red_LC,
        ' so changing that setting does not change this command.
        Dim IP As String = "192.168.10.1"
        Dim linea As String = "wolcmd b0:22:7a:2d:88:da 192.168.10.1 255.255.255.0 1"
        ' MsgBox returns a MsgBoxResult that is stored here as its numeric text. The comparison
        ' below converts it back, so Yes still matches, and the box caption is "Si".
        Dim si As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")


        If (si = MsgBoxResult.Yes) Then
            Shell("cmd.exe /C" & linea, AppWinStyle.MinimizedFocus)
            ' Shell does not wait for wolcmd, so this ping runs right after the wake packet is
            ' sent. A station still booting will usually show as off.
            Verificar_Encendido_EC01()
        Else


            ' Choosing No leaves the picture unchanged and skips both pings.
            Exit Sub


        End If

        ' A second check runs right after the first, again with up to 500 ms of waiting.
        Verificar_Estado_de_Red_EC01()
    End Sub
    ''' <summary>
    ''' The host pinged is My.Settings.Red_LC with "1" appended, so that setting must already end
    ''' with the separator before the last part of the address. This method and
    ''' Verificar_Estado_de_Red_EC01 currently run the same test and set the same images.
    ''' </summary>
    Public Sub Verificar_Encendido_EC01()
        ' A station that answers is shown with the locked image. The same image stands for
        ' "reachable" in both checks.
        If My.Computer.Network.Ping(My.Settings.Red_LC & "1", 500) Then
            PBEC01.Image = PBECBloqueada.Image
        Else

            PBEC01.Image = PBECApagada.Image
        End If
    End Sub
    ''' <summary>
    ''' Load, the power-on handler and the restart handler all call this to refresh station 01's
    ''' picture. It blocks the UI thread for up to 500 ms while waiting for the ping reply.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC01()

        If My.Computer.Network.Ping(My.Settings.Red_LC & "1", 500) Then
            PBEC01.Image = PBECBloqueada.Image
        Else
            PBEC01.Image = PBECApagada.Image
        End If
    End Sub


    'EC01 Boton Apagar"
    Private Sub Menu_Apagar_EC01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Apagar_EC01.Click
        ' Power-off uses the standard shutdown command, where -m names the remote machine and -s
        ' asks it to shut down. The transitional image is shown right after the command starts.
        Dim linea As String = "shutdown -m \\192.168.10.1 -s"
        Dim si As String = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If (si = MsgBoxResult.Yes) Then
            Shell("cmd.exe /C" & linea, AppWinStyle.MinimizedFocus)
            PBEC01.Image = PBECApagando1.Image
            ' This ping runs immediately after shutdown is sent, while the station usually still
            ' answers.
            If My.Computer.Network.Ping(My.Settings.Red_LC & "1", 500) Then

                ' Both the answer and no-answer branches go on to the 3 s wait and the final off
                ' image below.
                MsgBox("Responde al Ping.")

            Else
                MsgBox("No Responde al Ping.")
                PBEC01.Image = PBECApagada.Image
            End If

        Else


            Exit Sub

        End If
        ' The UI is frozen for 3 s. Afterwards the image is set to off whether or not the ping
        ' answered.
        Threading.Thread.Sleep(3000)
        PBEC01.Image = PBECApagada.Image

    End Sub


    'EC01 Boton Bloquear"
    Private Sub Menu_Bloquear_EC01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Bloquear_EC01.Click
        Dim linea As String = "psexec -accepteula -i 1 -s \\192.168.10.1 C:\Bloqueo.bat"
        Dim si As String = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")

        If (si = MsgBoxResult.Yes) Then
            ' PsExec runs C:\Bloqueo.bat on station 01 under the system account (-s), interacting
            ' with session 1 (-i 1). The -accepteula switch keeps the license prompt from stopping
            ' an unattended run.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.10.1 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            ' The locked image is set after a fixed 3 s wait, not after confirming the batch file
            ' ran.
            Threading.Thread.Sleep(3000)
            PBEC01.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' A further 3 s freeze follows. The whole click holds the UI for about 6 s.
        Threading.Thread.Sleep(3000)


    End Sub

    'EC01 Boton Reiniciar"
    Private Sub Menu_Reiniciar_EC01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Reiniciar_EC01.Click
        ' Restart follows the same steps as power-off but uses shutdown -r, and it ends with a
        ' ping instead of setting the off image.
        Dim IP As String = "192.168.10.1"
        Dim linea As String = "shutdown -m \\192.168.10.1 -r"
        Dim si As String = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If (si = MsgBoxResult.Yes) Then
            Shell("cmd.exe /C " & linea, AppWinStyle.MinimizedFocus)

            ' The restarting image appears only after 3 s. The ping at the end comes 6 s after the
            ' command, while the station may still be mid-reboot and show as off.
            Threading.Thread.Sleep(3000)
            ' The restarting image stays until the ping below replaces it with the locked image or
            ' the off image.
            PBEC01.Image = PBECReiniciando.Image
        Else


            Exit Sub


        End If
        Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC01()
    End Sub

    ''' <summary>
    ''' Estaciones is created when the form is constructed, before Load runs. It receives the form,
    ''' a short tag, an address prefix, a share path, a tool name and a prompt, and the handlers for
    ''' stations 05 to 40 delegate to it. This address prefix is written here instead of being read
    ''' from My.Settings.Red_LC, so the two must be kept in agreement by hand.
    ''' </summary>
    ReadOnly Estaciones As New Laboratorio(Me, "lc", "192.168.10.", "\\203.0.113.10\Instaladores", "PsExec.exe", "Deseas Realizar la Copia de los Archivos?")

    ''' <summary>
    ''' Each of these wrappers passes its station number as a plain integer, so station 05 becomes 5
    ''' with no leading zero. Load calls the wrappers by name, which keeps its list uniform with the
    ''' station 01 method above.
    ''' </summary>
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
    ''' Station 10 passes 10. The numbers given to Estaciones run from 5 up to 40 in the wrappers
    ''' below.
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
    ''' Like every wrapper here, this one adds no image choice or timeout of its own. Both are
    ''' decided inside Estaciones.Verificar_Estado_de_Red.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC20()
        Estaciones.Verificar_Estado_de_Red(20)
    End Sub

    Sub Verificar_Estado_de_Red_EC21()
        Estaciones.Verificar_Estado_de_Red(21)
    End Sub

    Sub Verificar_Estado_de_Red_EC22()
        Estaciones.Verificar_Estado_de_Red(22)
    End Sub

    Sub Verificar_Estado_de_Red_EC23()
        Estaciones.Verificar_Estado_de_Red(23)
    End Sub

    Sub Verificar_Estado_de_Red_EC24()
        Estaciones.Verificar_Estado_de_Red(24)
    End Sub

    Sub Verificar_Estado_de_Red_EC25()
        Estaciones.Verificar_Estado_de_Red(25)
    End Sub

    Sub Verificar_Estado_de_Red_EC26()
        Estaciones.Verificar_Estado_de_Red(26)
    End Sub

    Sub Verificar_Estado_de_Red_EC27()
        Estaciones.Verificar_Estado_de_Red(27)
    End Sub

    Sub Verificar_Estado_de_Red_EC28()
        Estaciones.Verificar_Estado_de_Red(28)
    End Sub

    Sub Verificar_Estado_de_Red_EC29()
        Estaciones.Verificar_Estado_de_Red(29)
    End Sub

    ''' <summary>
    ''' Station 30 is one of the stations whose menu fields are declared at the top of this class.
    ''' Its network state still goes through Estaciones like the others.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC30()
        Estaciones.Verificar_Estado_de_Red(30)
    End Sub

    Sub Verificar_Estado_de_Red_EC31()
        Estaciones.Verificar_Estado_de_Red(31)
    End Sub

    Sub Verificar_Estado_de_Red_EC32()
        Estaciones.Verificar_Estado_de_Red(32)
    End Sub

    Sub Verificar_Estado_de_Red_EC33()
        Estaciones.Verificar_Estado_de_Red(33)
    End Sub

    Sub Verificar_Estado_de_Red_EC34()
        Estaciones.Verificar_Estado_de_Red(34)
    End Sub

    Sub Verificar_Estado_de_Red_EC35()
        Estaciones.Verificar_Estado_de_Red(35)
    End Sub

    Sub Verificar_Estado_de_Red_EC36()
        Estaciones.Verificar_Estado_de_Red(36)
    End Sub

    Sub Verificar_Estado_de_Red_EC37()
        Estaciones.Verificar_Estado_de_Red(37)
    End Sub

    Sub Verificar_Estado_de_Red_EC38()
        Estaciones.Verificar_Estado_de_Red(38)
    End Sub

    Sub Verificar_Estado_de_Red_EC39()
        Estaciones.Verificar_Estado_de_Red(39)
    End Sub

    ''' <summary>
    ''' Station 40 is the last check Load makes before it opens the database connection.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC40()
        Estaciones.Verificar_Estado_de_Red(40)
    End Sub

    ''' <summary>The stations that have no code of their own: Laboratorio does each job.</summary>
    Private Sub Matricula_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC05.KeyDown, Matricula_EC06.KeyDown, Matricula_EC07.KeyDown, _
            Matricula_EC08.KeyDown, Matricula_EC09.KeyDown, Matricula_EC10.KeyDown, _
            Matricula_EC11.KeyDown, Matricula_EC12.KeyDown, Matricula_EC13.KeyDown, _
            Matricula_EC14.KeyDown, Matricula_EC15.KeyDown, Matricula_EC16.KeyDown, _
            Matricula_EC17.KeyDown, Matricula_EC18.KeyDown, Matricula_EC19.KeyDown, _
            Matricula_EC20.KeyDown, Matricula_EC21.KeyDown, Matricula_EC22.KeyDown, _
            Matricula_EC23.KeyDown, Matricula_EC24.KeyDown, Matricula_EC25.KeyDown, _
            Matricula_EC26.KeyDown, Matricula_EC27.KeyDown, Matricula_EC28.KeyDown, _
            Matricula_EC29.KeyDown, Matricula_EC30.KeyDown, Matricula_EC31.KeyDown, _
            Matricula_EC32.KeyDown, Matricula_EC33.KeyDown, Matricula_EC34.KeyDown, _
            Matricula_EC35.KeyDown, Matricula_EC36.KeyDown, Matricula_EC37.KeyDown, _
            Matricula_EC38.KeyDown, Matricula_EC39.KeyDown, Matricula_EC40.KeyDown
        ' Estaciones.Registrar gets the text box that raised the event, not its text, together
        ' with the shared connection. Only a plain Enter triggers it, since modifier keys change
        ' KeyData.
        If e.KeyData = Keys.Enter Then Estaciones.Registrar(sender, Conexion)
    End Sub

    Private Sub Menu_Encender_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC05.Click, Menu_Encender_EC06.Click, Menu_Encender_EC07.Click, _
            Menu_Encender_EC08.Click, Menu_Encender_EC09.Click, Menu_Encender_EC10.Click, _
            Menu_Encender_EC11.Click, Menu_Encender_EC12.Click, Menu_Encender_EC13.Click, _
            Menu_Encender_EC14.Click, Menu_Encender_EC15.Click, Menu_Encender_EC16.Click, _
            Menu_Encender_EC17.Click, Menu_Encender_EC18.Click, Menu_Encender_EC19.Click, _
            Menu_Encender_EC20.Click, Menu_Encender_EC21.Click, Menu_Encender_EC22.Click, _
            Menu_Encender_EC23.Click, Menu_Encender_EC24.Click, Menu_Encender_EC25.Click, _
            Menu_Encender_EC26.Click, Menu_Encender_EC27.Click, Menu_Encender_EC28.Click, _
            Menu_Encender_EC29.Click, Menu_Encender_EC30.Click, Menu_Encender_EC31.Click, _
            Menu_Encender_EC32.Click, Menu_Encender_EC33.Click, Menu_Encender_EC34.Click, _
            Menu_Encender_EC35.Click, Menu_Encender_EC36.Click, Menu_Encender_EC37.Click, _
            Menu_Encender_EC38.Click, Menu_Encender_EC39.Click, Menu_Encender_EC40.Click
        ' The clicked menu item is passed on unchanged as sender. No station number is given, so
        ' Estaciones can only work out the station from that item, and any confirmation prompt
        ' comes from Estaciones.
        Estaciones.Encender(sender)
    End Sub

    Private Sub Menu_Apagar_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC05.Click, Menu_Apagar_EC06.Click, Menu_Apagar_EC07.Click, _
            Menu_Apagar_EC08.Click, Menu_Apagar_EC09.Click, Menu_Apagar_EC10.Click, _
            Menu_Apagar_EC11.Click, Menu_Apagar_EC12.Click, Menu_Apagar_EC13.Click, _
            Menu_Apagar_EC14.Click, Menu_Apagar_EC15.Click, Menu_Apagar_EC16.Click, _
            Menu_Apagar_EC17.Click, Menu_Apagar_EC18.Click, Menu_Apagar_EC19.Click, _
            Menu_Apagar_EC20.Click, Menu_Apagar_EC21.Click, Menu_Apagar_EC22.Click, _
            Menu_Apagar_EC23.Click, Menu_Apagar_EC24.Click, Menu_Apagar_EC25.Click, _
            Menu_Apagar_EC26.Click, Menu_Apagar_EC27.Click, Menu_Apagar_EC28.Click, _
            Menu_Apagar_EC29.Click, Menu_Apagar_EC30.Click, Menu_Apagar_EC31.Click, _
            Menu_Apagar_EC32.Click, Menu_Apagar_EC33.Click, Menu_Apagar_EC34.Click, _
            Menu_Apagar_EC35.Click, Menu_Apagar_EC36.Click, Menu_Apagar_EC37.Click, _
            Menu_Apagar_EC38.Click, Menu_Apagar_EC39.Click, Menu_Apagar_EC40.Click
        ' Power-off for the shared stations is forwarded the same way, with the clicked item as
        ' the only station-specific input.
        Estaciones.Apagar(sender)
    End Sub

    Private Sub Menu_Bloquear_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC05.Click, Menu_Bloquear_EC06.Click, Menu_Bloquear_EC07.Click, _
            Menu_Bloquear_EC08.Click, Menu_Bloquear_EC09.Click, Menu_Bloquear_EC10.Click, _
            Menu_Bloquear_EC11.Click, Menu_Bloquear_EC12.Click, Menu_Bloquear_EC13.Click, _
            Menu_Bloquear_EC14.Click, Menu_Bloquear_EC15.Click, Menu_Bloquear_EC16.Click, _
            Menu_Bloquear_EC17.Click, Menu_Bloquear_EC18.Click, Menu_Bloquear_EC19.Click, _
            Menu_Bloquear_EC20.Click, Menu_Bloquear_EC21.Click, Menu_Bloquear_EC22.Click, _
            Menu_Bloquear_EC23.Click, Menu_Bloquear_EC24.Click, Menu_Bloquear_EC25.Click, _
            Menu_Bloquear_EC26.Click, Menu_Bloquear_EC27.Click, Menu_Bloquear_EC28.Click, _
            Menu_Bloquear_EC29.Click, Menu_Bloquear_EC30.Click, Menu_Bloquear_EC31.Click, _
            Menu_Bloquear_EC32.Click, Menu_Bloquear_EC33.Click, Menu_Bloquear_EC34.Click, _
            Menu_Bloquear_EC35.Click, Menu_Bloquear_EC36.Click, Menu_Bloquear_EC37.Click, _
            Menu_Bloquear_EC38.Click, Menu_Bloquear_EC39.Click, Menu_Bloquear_EC40.Click
        ' Lock requests are forwarded with the clicked item. Any waiting or image change happens
        ' inside Estaciones, not here.
        Estaciones.Bloquear(sender)
    End Sub

    Private Sub Menu_Reiniciar_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC05.Click, Menu_Reiniciar_EC06.Click, Menu_Reiniciar_EC07.Click, _
            Menu_Reiniciar_EC08.Click, Menu_Reiniciar_EC09.Click, Menu_Reiniciar_EC10.Click, _
            Menu_Reiniciar_EC12.Click, Menu_Reiniciar_EC13.Click, Menu_Reiniciar_EC14.Click, _
            Menu_Reiniciar_EC15.Click, Menu_Reiniciar_EC16.Click, Menu_Reiniciar_EC17.Click, _
            Menu_Reiniciar_EC18.Click, Menu_Reiniciar_EC19.Click, Menu_Reiniciar_EC20.Click, _
            Menu_Reiniciar_EC21.Click, Menu_Reiniciar_EC22.Click, Menu_Reiniciar_EC23.Click, _
            Menu_Reiniciar_EC24.Click, Menu_Reiniciar_EC25.Click, Menu_Reiniciar_EC26.Click, _
            Menu_Reiniciar_EC27.Click, Menu_Reiniciar_EC28.Click, Menu_Reiniciar_EC29.Click, _
            Menu_Reiniciar_EC30.Click, Menu_Reiniciar_EC31.Click, Menu_Reiniciar_EC32.Click, _
            Menu_Reiniciar_EC33.Click, Menu_Reiniciar_EC34.Click, Menu_Reiniciar_EC35.Click, _
            Menu_Reiniciar_EC36.Click, Menu_Reiniciar_EC37.Click, Menu_Reiniciar_EC38.Click, _
            Menu_Reiniciar_EC39.Click, Menu_Reiniciar_EC40.Click, Menu_Reinicar_EC11.Click
        ' Station 11's restart item is listed under the name Menu_Reinicar_EC11, at the end of
        ' this list. Any rename in the designer must match that spelling here.
        Estaciones.Reiniciar(sender)
    End Sub

    Private Sub Menu_Instalar_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC05.Click, Menu_Instalar_EC06.Click, Menu_Instalar_EC07.Click, _
            Menu_Instalar_EC08.Click, Menu_Instalar_EC09.Click, Menu_Instalar_EC10.Click, _
            Menu_Instalar_EC11.Click, Menu_Instalar_EC12.Click, Menu_Instalar_EC13.Click, _
            Menu_Instalar_EC14.Click, Menu_Instalar_EC15.Click, Menu_Instalar_EC16.Click, _
            Menu_Instalar_EC17.Click, Menu_Instalar_EC18.Click, Menu_Instalar_EC19.Click, _
            Menu_Instalar_EC20.Click, Menu_Instalar_EC21.Click, Menu_Instalar_EC22.Click, _
            Menu_Instalar_EC23.Click, Menu_Instalar_EC24.Click, Menu_Instalar_EC25.Click, _
            Menu_Instalar_EC26.Click, Menu_Instalar_EC27.Click, Menu_Instalar_EC28.Click, _
            Menu_Instalar_EC29.Click, Menu_Instalar_EC30.Click, Menu_Instalar_EC31.Click, _
            Menu_Instalar_EC32.Click, Menu_Instalar_EC33.Click, Menu_Instalar_EC34.Click, _
            Menu_Instalar_EC35.Click, Menu_Instalar_EC36.Click, Menu_Instalar_EC37.Click, _
            Menu_Instalar_EC38.Click, Menu_Instalar_EC39.Click
        ' Items in this Handles list are the only ones that reach Estaciones.Instalar. That object
        ' was built with the share path, tool name and copy prompt passed when it was created.
        Estaciones.Instalar(sender)
    End Sub

End Class
'CONTROL DE ACCESOS.
