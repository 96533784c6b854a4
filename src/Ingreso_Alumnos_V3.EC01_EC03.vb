' Runs a lab-station control form: it logs students onto stations EC01 to EC03 and drives power,
' lock, restart and installer actions for EC01 and EC02, with only power-on and shutdown for EC03.
' On load it opens one shared MySQL connection, then pings each of thirteen station addresses to
' set that station's picture. Pressing Enter in a station's enrolment box looks the student up in
' alumnos, inserts a row into registros and marks that station's row in pcs_lc. Menu handlers
' launch command lines through cmd.exe after a Yes/No prompt, sleep on the UI thread, and set the
' station picture or call that station's ping check.
Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu items for EC06 are declared here with WithEvents so that Handles clauses on this form
    ''' can attach click handlers to them.
    ''' </summary>
    Friend WithEvents Menu_Bloquear_EC06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC06 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC06 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Shared by every enrolment handler: each Enter press replaces it with a new adapter bound to
    ''' the current text.
    ''' </summary>
    Dim Adaptador As MySqlDataAdapter 'Adaptador que facilitara la lectura de datos de mysql hacia vb
    ''' <summary>
    ''' Replaced on each lookup, so after a handler runs it holds only that student's alumnos rows.
    ''' </summary>
    Dim Datos As DataSet 'variable que almacenara los datos obtenidos
    ''' <summary>
    ''' The single connection used by every query and command in this form. It is opened once in
    ''' Load and never closed here.
    ''' </summary>
    Dim Conexion As New MySqlConnection ' conexion con la bd
    ''' <summary>
    ''' Rebuilt for each successful lookup as the INSERT into registros, carrying the station id as
    ''' a parameter.
    ''' </summary>
    Dim Registra As MySqlCommand
    'Inicio del programa al ejecutarse el formulario
    Private Sub Ingreso_Alumnos_V3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each address is the Red_EC setting with the station number appended as text, so station
        ' 12 gets the setting followed by "12". No separator is added, so the setting must end
        ' where the host part begins.
        Dim IP_EC01 As String = My.Settings.Red_EC & "1"
        Dim IP_EC02 As String = My.Settings.Red_EC & "2"
        Dim IP_EC03 As String = My.Settings.Red_EC & "3"
        Dim IP_EC04 As String = My.Settings.Red_EC & "4"
        Dim IP_EC05 As String = My.Settings.Red_EC & "5"
        Dim IP_EC06 As String = My.Settings.Red_EC & "6"
        Dim IP_EC09 As String = My.Settings.Red_EC & "9"
        Dim IP_EC10 As String = My.Settings.Red_EC & "10"
        Dim IP_EC12 As String = My.Settings.Red_EC & "12"
        Dim IP_EC11 As String = My.Settings.Red_EC & "11"
        Dim IP_EC17 As String = My.Settings.Red_EC & "17"
        Dim IP_EC18 As String = My.Settings.Red_EC & "18"
        Dim IP_EC19 As String = My.Settings.Red_EC & "19"
        ' A failed open only shows the message. Startup still goes on to the ping checks, and
        ' later database commands still run against this connection.
        Try
            Conexion.ConnectionString = My.Settings.Conexion_ca
            Conexion.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The thirteen checks run one after another on the UI thread. Each sleeps 500 ms after its
        ' ping, so loading takes at least 6.5 seconds when the network is up. When it is down,
        ' each check shows its own dialog, which makes thirteen dialogs.
        Verificar_Estado_de_Red_EC01(IP_EC01)
        Verificar_Estado_de_Red_EC02(IP_EC02)
        Verificar_Estado_de_Red_EC03(IP_EC03)
        Verificar_Estado_de_Red_EC04(IP_EC04)
        Verificar_Estado_de_Red_EC05(IP_EC05)
        Verificar_Estado_de_Red_EC06(IP_EC06)
        Verificar_Estado_de_Red_EC09(IP_EC09)
        Verificar_Estado_de_Red_EC10(IP_EC10)
        Verificar_Estado_de_Red_EC12(IP_EC12)
        Verificar_Estado_de_Red_EC11(IP_EC11)
        Verificar_Estado_de_Red_EC17(IP_EC17)
        Verificar_Estado_de_Red_EC18(IP_EC18)
        Verificar_Estado_de_Red_EC19(IP_EC19)
    End Sub

    ''' <summary>
    ''' Built on every key press, but the UPDATE only runs on Enter, and only after the registros
    ''' insert succeeds.
    ''' </summary>
    Private Sub Matricula_EC01_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC01.KeyDown
        ' State 2 is written for station 01 once a student is registered there. The handlers for
        ' the other stations differ only in this id.
        Dim ConexionActualizacion As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=01"
        Dim cmd As New MySqlCommand(ConexionActualizacion, Conexion)
        ' Only Enter is handled. Any other key falls through with no effect and leaves the text as
        ' typed.
        Select Case e.KeyData
            Case Keys.Enter
                Dim c As Byte
                Dim Sql As String
                Try
                    ' With an empty box the lookup is skipped, c keeps its default of 0, and the
                    ' user sees "Matricula no encontrada".
                    If Matricula_EC01.Text <> "" Then
                        Sql = _
                         "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        c = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' A non-zero count means at least one alumnos row matched. When several match,
                    ' only the first row is used below.
                    If c <> 0 Then
                        ' The box is overwritten with the stored enrolment value, so the insert
                        ' records the database's value rather than the typed text.
                        Matricula_EC01.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        ' The insert is parameterised and stamps hora_entrada with the local clock
                        ' at the moment Enter was pressed.
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & _
                            "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "01")
                        ' Nombre keeps the student's name after the enrolment box is cleared, so
                        ' the last registered student stays visible.
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        'Funciones
                        Registra.ExecuteNonQuery()
                        ' Runs after the insert. If the insert throws, the Catch skips this step
                        ' and the station state is left unchanged.
                        cmd.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Clears the box after every Enter, whether the lookup matched, missed or raised
                ' an error.
                Matricula_EC01.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Power-on runs the command, then checks twice: Verificar_Encendido_EC01 first, then
    ''' Verificar_Estado_de_Red_EC01. The second check decides which picture is left on screen.
    ''' </summary>
    Private Sub Menu_Encender_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC01.Click
        Dim EncenderEC01 As String
        Dim IP_EC01 As String = My.Settings.Red_EC & "1"
        Dim opc As String
        EncenderEC01 = "wolcmd 1E:C1:DE:54:66:6E 192.168.11.1 255.255.255.0 1"
        ' The third argument is the dialog title. The Yes/No answer is stored and compared against
        ' MsgBoxResult.Yes.
        opc = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            ' Shell without the wait flag returns at once, so the checks below run while the
            ' command may still be working.
            Shell("cmd.exe /C" & EncenderEC01, AppWinStyle.MinimizedFocus)
            ' This ping follows the command straight away, and the check itself waits a further
            ' 500 ms.
            Verificar_Encendido_EC01(IP_EC01)
        Else
            Exit Sub
        End If
        ' Reached only after a Yes: reachable leaves the locked picture, no reply leaves the off
        ' picture.
        Verificar_Estado_de_Red_EC01(IP_EC01)
    End Sub

    ''' <summary>
    ''' Pings once and sleeps 500 ms. On a reply it sets the locked picture, otherwise the off
    ''' picture, and then its last line sets the powering-on picture.
    ''' </summary>
    Sub Verificar_Encendido_EC01(IP_EC01 As String)
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        ' When no network is available the dialog shows and the picture keeps its current image.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' If Ping throws, execution resumes at the next line with pbln_respuesta still False, so
        ' the station is shown as off.
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP_EC01)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC01.Image = PBECApagada.Image
        Else
            PBEC01.Image = PBECBloqueada.Image
        End If
        PBEC01.Image = PBECEncendiendo.Image
    End Sub

    ''' <summary>
    ''' Maps reachability to a picture: any reply shows the locked image, while no reply or a ping
    ''' error shows the off image. The Load, power-on and restart paths all rely on this check.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC01(IP As String)
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' A ping exception leaves pbln_respuesta at its default False, so the next branch chooses
        ' the off picture.
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC01.Image = PBECApagada.Image
        Else
            PBEC01.Image = PBECBloqueada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shows the shutting-down picture, pings once with a 500 ms timeout, reports the result, waits
    ''' 3 seconds and then always ends on the off picture.
    ''' </summary>
    Private Sub Menu_Apagar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC01.Click
        Dim ApagarEC01 As String
        ' Windows shutdown with -m \\host targets a remote machine, and -s asks it to power off.
        ' Here the host is given by name.
        ApagarEC01 = "shutdown -m \\" & "ec01" & " -s"
        Dim opc As String
        opc = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            ' Not waited on, so the ping just below can still get a reply from the station.
            Shell("cmd.exe /C" & ApagarEC01, AppWinStyle.MinimizedFocus)
            PBEC01.Image = PBECApagando1.Image
            ' A reply only produces the message. The off picture is still set after the 3-second
            ' sleep at the end.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "1", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC01.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' Reached only after Yes. It blocks the form for 3 seconds before the final picture
        ' change.
        System.Threading.Thread.Sleep(3000)
        PBEC01.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' After Yes, this handler launches the lock batch file on EC01 and blocks for 3 seconds, sets
    ''' the locked picture, then blocks 3 seconds more, which is 6 seconds in all.
    ''' </summary>
    Private Sub Menu_Bloquear_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC01.Click
        Dim BloquearEC01 As String
        BloquearEC01 = "psexec -accepteula -i 1 -s \\EC01 C:\Bloqueo.bat"
        Dim opc As String

        opc = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            ' The command line is written out in full here. The BloquearEC01 string built above is
            ' not passed to Shell.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC01 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC01.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' This second 3-second wait runs after the picture is set, so the form stays unresponsive
        ' for it.
        System.Threading.Thread.Sleep(3000)
    End Sub

    ''' <summary>
    ''' Restart: launch, wait 3 seconds, show the restarting picture, wait 3 seconds more, then a
    ''' ping check. That is at least 6.5 seconds before the final picture.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC01.Click
        Dim ReiniciarEC01 As String
        Dim IP_EC01 As String = My.Settings.Red_EC & "1"
        ' shutdown -r asks the remote host to restart instead of powering off.
        ReiniciarEC01 = "shutdown -m \\" & "ec01" & " -r"
        Dim opc As String
        opc = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C " & ReiniciarEC01, AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC01.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' The final picture comes from this ping. If the station answers while it is still going
        ' down, it shows as locked.
        Verificar_Estado_de_Red_EC01(IP_EC01)
    End Sub

    ''' <summary>
    ''' Installer push runs in two confirmed stages: copy the installer tree to the station, then
    ''' start its install batch remotely. Declining either prompt ends the handler.
    ''' </summary>
    Private Sub Menu_Instalar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC01.Click
        Dim copy As String
        Dim PsEXEC As String
        ' xcopy switches: /s and /e copy subfolders, including empty ones, /c continues past
        ' errors, /k keeps attributes, /y skips overwrite prompts and /d copies only files newer
        ' than the target.
        copy = "xcopy \\EC20\Instaladores \\EC01\Instaladores\ /s /e /c /k /y /d"
        ' Runs the batch from the station's own C:\Instaladores, the folder that the copy step
        ' above fills through the station's Instaladores share.
        PsEXEC = "C:\Windows\System32\PsExec.exe \\EC01 C:\Instaladores\Instalar.bat"
        Dim opc As String
        Dim opc1 As String
        opc = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & copy, AppWinStyle.MinimizedFocus, True)
            opc1 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If opc1 = MsgBoxResult.Yes Then
                ' Started without waiting, so the handler returns while the remote install is
                ' still running.
                Shell("cmd.exe /C " & PsEXEC, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Enrolment for station 02 follows the same steps as the EC01 handler, with id 02 in both the
    ''' pcs_lc UPDATE and the registros insert.
    ''' </summary>
    Private Sub Matricula_EC02_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC02.KeyDown
        Dim ConexionActualizacion As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=02"
        Dim cmd As New MySqlCommand(ConexionActualizacion, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Dim c As Byte
                Dim Sql As String
                Try
                    If Matricula_EC02.Text <> "" Then
                        Sql = _
                         "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        c = Datos.Tables("alumnos").Rows.Count
                    End If
                    If c <> 0 Then
                        Matricula_EC02.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & _
                            "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "02")

                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        'Funciones
                        Registra.ExecuteNonQuery()
                        cmd.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Matricula_EC02.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Power-on for station 02: the command, then the power-on check and the state check on the
    ''' address ending in 2.
    ''' </summary>
    Private Sub Menu_Encender_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC02.Click
        Dim EncenderEC02 As String
        Dim IP_EC02 As String = My.Settings.Red_EC & "2"
        Dim opc As String
        EncenderEC02 = "wolcmd A4:1F:72:87:C1:99 192.168.11.2 255.255.255.0 1"
        opc = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" & EncenderEC02, AppWinStyle.MinimizedFocus)
            Verificar_Encendido_EC02(IP_EC02)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC02(IP_EC02)
    End Sub

    ''' <summary>
    ''' Same ping, sleep and picture sequence as the EC01 power-on check, applied to PBEC02.
    ''' </summary>
    Sub Verificar_Encendido_EC02(IP_EC02 As String)
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP_EC02)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC02.Image = PBECApagada.Image
        Else
            PBEC02.Image = PBECBloqueada.Image
        End If
        PBEC02.Image = PBECEncendiendo.Image
    End Sub

    ''' <summary>
    ''' Reply shows PBEC02 as locked. No reply, or an error swallowed by Resume Next, shows it as
    ''' off.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC02(IP As String)
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC02.Image = PBECApagada.Image
        Else
            PBEC02.Image = PBECBloqueada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shutdown for station 02: shutting-down picture, a single 500 ms ping and its message, then
    ''' the off picture after 3 seconds.
    ''' </summary>
    Private Sub Menu_Apagar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC02.Click
        Dim ApagarEC02 As String
        ApagarEC02 = "shutdown -m \\" & "ec02" & " -s"
        Dim opc As String
        opc = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" & ApagarEC02, AppWinStyle.MinimizedFocus)
            PBEC02.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_EC & "2", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC02.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        PBEC02.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Lock for station 02 runs the lock batch on EC02, with 6 seconds of blocking in total around
    ''' the picture change.
    ''' </summary>
    Private Sub Menu_Bloquear_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC02.Click
        Dim BloquearEC02 As String
        BloquearEC02 = "psexec -accepteula -i 1 -s \\EC02 C:\Bloqueo.bat"
        Dim opc As String

        opc = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC02 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC02.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
    End Sub

    ''' <summary>
    ''' Restart for station 02: two 3-second waits, then the ping check on the address ending in 2
    ''' sets the final picture.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC02.Click
        Dim ReiniciarEC02 As String
        Dim IP_EC02 As String = My.Settings.Red_EC & "2"
        ReiniciarEC02 = "shutdown -m \\" & "ec02" & " -r"
        Dim opc As String
        opc = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C " & ReiniciarEC02, AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC02.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC02(IP_EC02)
    End Sub

    ''' <summary>
    ''' Installer push for station 02 copies from the same EC20 source into EC02's share, then runs
    ''' the batch on EC02.
    ''' </summary>
    Private Sub Menu_Instalar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC02.Click
        Dim copy As String
        Dim PsEXEC As String
        copy = "xcopy \\EC20\Instaladores \\EC02\Instaladores\ /s /e /c /k /y /d"
        PsEXEC = "C:\Windows\System32\PsExec.exe \\EC02 C:\Instaladores\Instalar.bat"
        Dim opc As String
        Dim opc1 As String
        opc = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            ' Waits for xcopy to finish before the install prompt appears.
            Shell("cmd.exe /C " & copy, AppWinStyle.MinimizedFocus, True)
            opc1 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If opc1 = MsgBoxResult.Yes Then
                Shell("cmd.exe /C " & PsEXEC, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
    '********************************************** EC03 *****************************************************
    Sub Verificar_Encendido_EC03(IP_EC03 As String)
        ' Station 03 power-on check: ping, 500 ms sleep, then the picture updates on PBEC03 in the
        ' same order as the other stations.
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP_EC03)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC03.Image = PBECApagada.Image
        Else
            PBEC03.Image = PBECBloqueada.Image
        End If
        PBEC03.Image = PBECEncendiendo.Image
    End Sub

    ''' <summary>
    ''' Station 03 state check: a reply shows locked, while no reply or a ping error shows off. Load
    ''' and the power-on handler call it.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC03(IP As String)
        Dim plng_tiempo As Integer = 500
        Dim pbln_respuesta As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next ' si ocurre un error no hacer nada
        pbln_respuesta = My.Computer.Network.Ping(IP)
        Threading.Thread.Sleep(plng_tiempo)
        If pbln_respuesta = False Then
            PBEC03.Image = PBECApagada.Image
        Else
            PBEC03.Image = PBECBloqueada.Image
        End If
    End Sub

    ''' <summary>
    ''' Enrolment for station 03, using id 03 in the UPDATE and in the insert. An empty box or no
    ''' match gives the not-found message.
    ''' </summary>
    Private Sub Matricula_EC03_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC03.KeyDown
        Dim ConexionActualizacion As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=03"
        Dim cmd As New MySqlCommand(ConexionActualizacion, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Dim c As Byte
                Dim Sql As String
                Try
                    If Matricula_EC03.Text <> "" Then
                        Sql = _
                         "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        c = Datos.Tables("alumnos").Rows.Count
                    End If
                    If c <> 0 Then
                        Matricula_EC03.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & _
                            "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "03")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        'Funciones
                        Registra.ExecuteNonQuery()
                        cmd.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Matricula_EC03.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Power-on for station 03 runs the command, then both checks on the address ending in 3.
    ''' </summary>
    Private Sub Menu_Encender_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC03.Click
        Dim EncenderEC03 As String
        Dim IP_EC03 As String = My.Settings.Red_EC & "3"
        Dim opc As String
        EncenderEC03 = "wolcmd A4:1F:72:87:BD:EE 192.168.11.3 255.255.255.0 1"
        opc = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" & EncenderEC03, AppWinStyle.MinimizedFocus)
            Verificar_Encendido_EC03(IP_EC03)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC03(IP_EC03)
    End Sub

    ''' <summary>
    ''' Shutdown for station 03 follows the same picture and ping sequence as stations 01 and 02.
    ''' </summary>
    Private Sub Menu_Apagar_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC03.Click
        Dim ApagarEC03 As String
        ' The shutdown target here is a literal address, while the ping below uses the Red_EC
        ' setting with "3" appended.
        ApagarEC03 = "shutdown -m \\" & "192.168.11.3" & " -s"
        Dim opc As String
        opc = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If opc = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" & ApagarEC03, AppWinStyle.MinimizedFocus)
            PBEC03.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_EC & "3", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC03.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' Blocks 3 seconds, then sets the off picture whatever the ping reported.
        System.Threading.Thread.Sleep(3000)
        PBEC03.Image = PBECApagada.Image
    End Sub


End Class
