' Lab-control handlers for remote machines EC06, EC09, EC10 and EC11: locking, restarting,
' installing, and for EC09–EC11 also waking, shutting down and logging a student's entry. Each
' menu action asks a yes/no question, starts a command-line tool through cmd.exe with Shell, and
' swaps the machine's PictureBox image for a copy of one of the shared status pictures
' (PBECBloqueada, PBECApagada and the rest). Status checks ping an address built from
' My.Settings.Red_EC plus the machine number, and pick the picture from the reply. The KeyDown
' handlers share the form's Conexion, Adaptador, Datos, Registra and Nombre members to look up the
' typed enrollment number, insert a row in registros and mark that PC in pcs_lc.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports

Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    '                                                                       Codigo para Bloquear la EC06
    Private Sub Menu_Bloquear_EC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC06.Click

        Dim Comando As String
        Dim Respuesta As String

        ' -accepteula skips psexec's licence prompt, -s runs the batch as the System account and
        ' -i 1 shows it in session 1 of the remote machine.
        Comando = "psexec -accepteula -i 1 -s \\EC06 C:\Bloqueo.bat"
        Respuesta = (MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Shell returns as soon as cmd.exe starts and does not wait for the batch, so the
            ' locked picture below does not confirm that the lock worked.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC06 C:\Bloqueo.bat ", vbMinimizedFocus)
            ' Sleep blocks the UI thread, so the form stays unresponsive for these three seconds.
            Threading.Thread.Sleep(3000)
            PBEC06.Image = PBECBloqueada.Image
        Else
            ' Answering No leaves the picture as it was and skips the final wait.
            Return
        End If

        ' This second pause runs only on the Yes path, so a confirmed lock holds the form for
        ' about six seconds in all.
        System.Threading.Thread.Sleep(3000)
    End Sub
    '                                                                       Codigo para Reiniciar la EC06
    Private Sub Menu_Reiniciar_EC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC06.Click

        Dim Comando As String
        Dim Respuesta As String
        Dim IP_EC06 As String

        ' The machine number is appended as text to the Red_EC setting, so the setting must hold
        ' the whole address up to that number.
        IP_EC06 = My.Settings.Red_EC & "6"
        ' -m names the remote computer and -r asks it to restart instead of shutting down.
        Comando = "shutdown -m \\ec06 -r"

        Respuesta = (MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC06.Image = PBECReiniciando.Image
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        ' The network check runs about six seconds after the restart command, with the address
        ' built above.
        Verificar_Estado_de_Red_EC06(IP_EC06)
    End Sub

    Private Sub Menu_Instalar_EC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC06.Click
        Dim Comando1 As String
        Dim Comando2 As String
        Dim Respuesta As String

        ' xcopy copies subfolders including empty ones (/s /e), continues on errors (/c), keeps
        ' attributes (/k), overwrites without asking (/y) and copies only files newer than the
        ' target's (/d), so a repeat run sends only changed files.
        Comando1 = "xcopy \\EC20\Instaladores \\EC06\Instaladores\ /s /e /c /k /y /d"
        ' psexec runs the batch on EC06 itself, so this C: path is read on that machine, not on
        ' this one.
        Comando2 = "C:\Windows\System32\PsExec.exe \\EC06 C:\Instaladores\Instalar.bat"

        Respuesta = (MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Comando1, vbMinimizedFocus, True)
            Respuesta = (MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si"))
            If Respuesta = vbYes Then

                ' This Shell does not wait, so the handler ends while the installation may still
                ' be running on EC06.
                Shell("cmd.exe /C " & Comando2, vbMinimizedFocus)
            Else : Return
            End If
        Else
            ' Declining the copy also skips the installation question.
            Return
        End If
    End Sub

    '                                                                       Codigo para EC09
    Private Sub Matricula_EC09_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC09.KeyDown
        Dim COMANDO_ASIGNACION As MySqlCommand
        ' The UPDATE marks PC 09 in pcs_lc with state 2; it is built on every key press but only
        ' runs after a student is found.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=09"
        Dim Comando As String
        Dim Auxiliar As Byte

        COMANDO_ASIGNACION = New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        ' KeyData includes modifier keys, so only a plain Enter matches; Shift+Enter and every
        ' other key do nothing.
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' With an empty box the lookup is skipped and Auxiliar keeps its default 0, so
                    ' the flow falls to "Matricula no encontrada".
                    If Matricula_EC09.Text <> "" Then
                        Comando = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        ' Adaptador and Datos are form members, so each lookup replaces the
                        ' previous adapter and DataSet; Fill opens Conexion itself if it is
                        ' closed.
                        Adaptador = New MySqlDataAdapter(Comando, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC09.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        ' Only zero versus non-zero matters below; the first row is the one used.
                        Auxiliar = Datos.Tables("alumnos").Rows.Count
                    End If
                    If Auxiliar <> 0 Then
                        ' The box is overwritten with the stored value, so the inserted row uses
                        ' the database's form of the enrollment number.
                        Matricula_EC09.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr &
                                                     "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC09.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        ' The PC id is passed as the text "09", while the UPDATE above writes the
                        ' number 09 for the same machine.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "09")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        ' ExecuteNonQuery needs Conexion already open, unlike Fill; if it is
                        ' closed the exception goes to the Catch and nothing is written.
                        Registra.ExecuteNonQuery()
                        ' The two writes are separate statements, so a failure in the UPDATE
                        ' leaves the registros row already inserted.
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' Any database or conversion error is shown as its message only; the box is
                    ' still cleared below.
                    MsgBox(ex.Message)
                End Try
                ' Clearing happens after every Enter, found or not, so the box is ready for the
                ' next student.
                Matricula_EC09.Text = ""
        End Select
    End Sub

    Private Sub Menu_Encender_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC09.Click
        Dim Comando As String
        Dim IP_EC09 As String
        Dim Respuesta As String


        ' The hardware address, address and mask in this string are fixed, not taken from Red_EC,
        ' so changing the setting does not move where the wake packet goes.
        Comando = "wolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"
        IP_EC09 = My.Settings.Red_EC & "9"
        Respuesta = (MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Shell returns at once, so the pings that follow may run before the machine has
            ' woken.
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            ' Two checks run in a row; the picture left when the handler ends is the one
            ' Verificar_Estado_de_Red_EC09 picks.
            Verificar_Encendido_EC09(IP_EC09)
        Else
            Return
        End If
        Verificar_Estado_de_Red_EC09(IP_EC09)
    End Sub

    ''' <summary>
    ''' Pings the given address once and sets PBEC09 from the reply, then sets the starting-up
    ''' picture over whichever one the ping chose.
    ''' </summary>
    Public Sub Verificar_Encendido_EC09(ByVal IP_EC09 As String)
        Dim Estado_EC09 As Boolean
        Dim Tardanza1 As Integer = 500

        ' Without any network connection it warns and returns, leaving PBEC09 unchanged.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' With Resume Next, a Ping that throws leaves Estado_EC09 False, so an unresolvable or
        ' unreachable host is shown as off.
        On Error Resume Next
        Estado_EC09 = My.Computer.Network.Ping(IP_EC09)
        ' The half-second sleep comes after the ping, so it only delays the picture update and
        ' does not change the result.
        Threading.Thread.Sleep(Tardanza1)
        If Estado_EC09 = False Then
            PBEC09.Image = PBECApagada.Image
        Else
            PBEC09.Image = PBECBloqueada.Image
        End If
        PBEC09.Image = PBECEncendiendo.Image

    End Sub

    ''' <summary>
    ''' Same check as Verificar_Encendido_EC09, but the picture keeps what the ping chose.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC09(ByVal IP As String)

        Dim Estado_EC09 As Boolean
        Dim Tardanza1 As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        ' For example, a machine still booting that does not answer yet gets the off picture, and
        ' one that answers gets the locked picture.
        Estado_EC09 = My.Computer.Network.Ping(IP)
        Threading.Thread.Sleep(Tardanza1)

        If Estado_EC09 = False Then
            PBEC09.Image = PBECApagada.Image
        Else
            PBEC09.Image = PBECBloqueada.Image
        End If
    End Sub

    Private Sub Menu_Apagar_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC09.Click
        Dim Comando As String
        Dim Respuesta As String

        ' -s asks the remote machine to shut down.
        Comando = "shutdown -m \\ec09 -s"

        Respuesta = (MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            PBEC09.Image = PBECApagando1.Image
            ' The ping runs right after Shell starts the shutdown, with a 500 ms timeout; if the
            ' machine answers, the shutting-down picture stays until the last line, and if not,
            ' the off picture is set at once.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "9", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC09.Image = PBECApagada.Image
            End If
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        ' Whatever the ping said, the picture ends as off after three more seconds, with no
        ' further check.
        PBEC09.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC09.Click

        Dim Comando As String
        Dim Respuesta As String
        Comando = "psexec -accepteula -i 1 -s \\EC09 C:\Bloqueo.bat"
        Respuesta = (MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Same lock as the EC06 handler, aimed at EC09; it shares the same roughly six-second
            ' wait on Yes.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC09 C:\Bloqueo.bat ", vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC09.Image = PBECBloqueada.Image
        Else
            Return
        End If

        System.Threading.Thread.Sleep(3000)
    End Sub

    Private Sub Menu_Reiniciar_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC09.Click
        Dim Comando As String
        Dim Respuesta As String
        Dim IP_EC09 As String

        IP_EC09 = My.Settings.Red_EC & "9"
        Comando = "shutdown -m \\ec09 -r"

        Respuesta = (MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            ' The restarting picture is set here and replaced three seconds later by the ping
            ' check below.
            PBEC09.Image = PBECReiniciando.Image
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC09(IP_EC09)
    End Sub

    Private Sub Menu_Instalar_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC09.Click
        Dim Comando1 As String
        Dim Comando2 As String
        Dim Respuesta As String

        Comando1 = "xcopy \\EC20\Instaladores \\EC09\Instaladores\ /s /e /c /k /y /d"
        Comando2 = "C:\Windows\System32\PsExec.exe \\EC09 C:\Instaladores\Instalar.bat"

        Respuesta = (MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Waits for xcopy, as in the EC06 installer, so the install question follows the
            ' finished copy.
            Shell("cmd.exe /C " & Comando1, vbMinimizedFocus, True)
            Respuesta = (MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si"))
            If Respuesta = vbYes Then

                Shell("cmd.exe /C " & Comando2, vbMinimizedFocus)
            Else : Return
            End If
        Else
            Return
        End If
    End Sub

    '                                                                       Codigo para EC10
    Private Sub Matricula_EC10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC10.KeyDown
        Dim COMANDO_ASIGNACION As MySqlCommand
        ' Same enrollment flow as EC09, with PC id 10 in both the UPDATE here and the INSERT
        ' below.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=10"
        Dim Comando As String
        Dim Auxiliar As Byte

        COMANDO_ASIGNACION = New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        Select Case e.KeyData
            Case Keys.Enter
                Try
                    If Matricula_EC10.Text <> "" Then
                        Comando = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Comando, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC10.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Auxiliar = Datos.Tables("alumnos").Rows.Count
                    End If
                    If Auxiliar <> 0 Then
                        Matricula_EC10.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr &
                                                     "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC10.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        ' Like EC09, the id goes in as the text "10" while the UPDATE uses the
                        ' number.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "10")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The box is cleared after every Enter, whether or not the student was found.
                Matricula_EC10.Text = ""
        End Select
    End Sub

    Private Sub Menu_Encender_EC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC10.Click
        Dim Comando As String
        Dim IP_EC10 As String
        Dim Respuesta As String


        ' The wake target is fixed in this string, independent of Red_EC and the address pinged
        ' below.
        Comando = "wolcmd A4:1F:72:88:BF:B1 192.168.11.10 255.255.255.0 1"
        IP_EC10 = My.Settings.Red_EC & "10"
        Respuesta = (MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            ' The picture left at the end is the one Verificar_Estado_de_Red_EC10 picks, not the
            ' starting-up one set here.
            Verificar_Encendido_EC10(IP_EC10)
        Else
            Return
        End If
        Verificar_Estado_de_Red_EC10(IP_EC10)
    End Sub

    ''' <summary>
    ''' Same single ping as Verificar_Estado_de_Red_EC10, but it always ends by setting the
    ''' starting-up picture.
    ''' </summary>
    Public Sub Verificar_Encendido_EC10(ByVal IP_EC10 As String)
        Dim Estado_EC10 As Boolean
        Dim Tardanza2 As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        ' A Ping that throws is skipped by Resume Next, so Estado_EC10 stays False and the off
        ' picture is chosen.
        Estado_EC10 = My.Computer.Network.Ping(IP_EC10)
        Threading.Thread.Sleep(Tardanza2)
        If Estado_EC10 = False Then
            PBEC10.Image = PBECApagada.Image
        Else
            PBEC10.Image = PBECBloqueada.Image
        End If
        PBEC10.Image = PBECEncendiendo.Image

    End Sub

    Public Sub Verificar_Estado_de_Red_EC10(ByVal IP As String)
        Dim Estado_EC10 As Boolean
        Dim Tardanza2 As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        ' Answer means the locked picture, no answer or an error means the off picture.
        Estado_EC10 = My.Computer.Network.Ping(IP)
        Threading.Thread.Sleep(Tardanza2)

        If Estado_EC10 = False Then
            PBEC10.Image = PBECApagada.Image
        Else
            PBEC10.Image = PBECBloqueada.Image
        End If
    End Sub

    Private Sub Menu_Apagar_EC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC10.Click
        Dim Comando As String
        Dim Respuesta As String


        Comando = "shutdown -m \\ec10 -s"

        Respuesta = (MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            PBEC10.Image = PBECApagando1.Image
            ' If EC10 still answers within 500 ms, the shutting-down picture stays until the last
            ' line sets it to off.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "10", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC10.Image = PBECApagada.Image
            End If
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        PBEC10.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC10.Click
        Dim Comando As String
        Dim Respuesta As String

        Comando = "psexec -accepteula -i 1 -s \\EC10 C:\Bloqueo.bat"
        Respuesta = (MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Runs C:\Bloqueo.bat on EC10 as System in session 1; the picture changes after three
            ' seconds whether or not the batch succeeded.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC10 C:\Bloqueo.bat ", vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC10.Image = PBECBloqueada.Image
        Else
            Return
        End If

        System.Threading.Thread.Sleep(3000)
    End Sub

    Private Sub Menu_Reiniciar_EC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC10.Click

        Dim Comando As String
        Dim Respuesta As String
        Dim IP_EC10 As String

        IP_EC10 = My.Settings.Red_EC & "10"
        Comando = "shutdown -m \\ec10 -r"

        Respuesta = (MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC10.Image = PBECReiniciando.Image
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        ' About six seconds after the restart command, the ping decides between the off and locked
        ' pictures.
        Verificar_Estado_de_Red_EC10(IP_EC10)
    End Sub

    Private Sub Menu_Instalar_EC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC10.Click
        Dim Comando1 As String
        Dim Comando2 As String
        Dim Respuesta As String

        Comando1 = "xcopy \\EC20\Instaladores \\EC10\Instaladores\ /s /e /c /k /y /d"
        Comando2 = "C:\Windows\System32\PsExec.exe \\EC10 C:\Instaladores\Instalar.bat"

        Respuesta = (MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' Waits for the copy to finish before asking about the installation.
            Shell("cmd.exe /C " & Comando1, vbMinimizedFocus, True)
            Respuesta = (MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si"))
            If Respuesta = vbYes Then

                ' Runs the batch on EC10 without waiting for it to finish.
                Shell("cmd.exe /C " & Comando2, vbMinimizedFocus)
            Else : Return
            End If
        Else
            Return
        End If
    End Sub

    '                                                                       Codigo para EC11
    Private Sub Matricula_EC11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC11.KeyDown
        Dim COMANDO_ASIGNACION As MySqlCommand
        ' Marks PC 11 with state 2 once a student is found and the INSERT has run.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=11"
        Dim Comando As String
        Dim Auxiliar As Byte

        COMANDO_ASIGNACION = New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        Select Case e.KeyData
            Case Keys.Enter
                Try
                    If Matricula_EC11.Text <> "" Then
                        Comando = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Comando, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC11.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Auxiliar = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' Auxiliar is still 0 for an empty box or a number with no match, and both
                    ' cases show "Matricula no encontrada".
                    If Auxiliar <> 0 Then
                        Matricula_EC11.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr &
                                                     "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC11.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        ' The id goes in as the text "11", matching the EC09 and EC10 handlers.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "11")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Matricula_EC11.Text = ""
        End Select
    End Sub

    Private Sub Menu_Encender_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC11.Click
        Dim Comando As String
        Dim IP_EC11 As String
        Dim Respuesta As String

        Comando = "wolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1"
        IP_EC11 = My.Settings.Red_EC & "11"

        Respuesta = (MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            ' The wake packet goes to the address fixed in the string above; the checks below ping
            ' the address built from Red_EC.
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            Verificar_Encendido_EC11(IP_EC11)
        Else
            Return
        End If
        Verificar_Estado_de_Red_EC11(IP_EC11)
    End Sub

    ''' <summary>
    ''' Pings the given address once and sets PBEC11 to the locked picture on a reply, or to the off
    ''' picture on no reply or an error.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC11(ByVal IP_EC11 As String)

        Dim Estado_EC11 As Boolean
        Dim Tardanza4 As Integer = 500

        ' With no network at all it only warns, leaving PBEC11 as it was.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        Estado_EC11 = My.Computer.Network.Ping(IP_EC11)
        Threading.Thread.Sleep(Tardanza4)

        If Estado_EC11 = False Then
            PBEC11.Image = PBECApagada.Image
        Else
            PBEC11.Image = PBECBloqueada.Image
        End If
    End Sub

    ''' <summary>
    ''' Same ping as Verificar_Estado_de_Red_EC11, after which the starting-up picture always
    ''' replaces the chosen one.
    ''' </summary>
    Public Sub Verificar_Encendido_EC11(ByVal IP_EC11 As String)
        Dim Estado_EC11 As Boolean
        Dim Tardanza4 As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        Estado_EC11 = My.Computer.Network.Ping(IP_EC11)
        Threading.Thread.Sleep(Tardanza4)
        If Estado_EC11 = False Then
            PBEC11.Image = PBECApagada.Image
        Else
            PBEC11.Image = PBECBloqueada.Image
        End If
        ' This assignment comes after the If, so the starting-up picture wins whatever the ping
        ' returned.
        PBEC11.Image = PBECEncendiendo.Image
    End Sub

    Private Sub Menu_Apagar_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC11.Click
        Dim Comando As String
        Dim Respuesta As String

        Comando = "shutdown -m \\ec11 -s"

        Respuesta = (MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
            PBEC11.Image = PBECApagando1.Image

            ' If EC11 still answers within 500 ms, the shutting-down picture stays until the final
            ' line sets the off picture.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "11", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC11.Image = PBECApagada.Image
            End If
        Else
            Return
        End If
        System.Threading.Thread.Sleep(3000)
        PBEC11.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC11.Click
        Dim Comando As String
        Dim Respuesta As String
        ' Windows paths are not case-sensitive, so the lowercase batch name reaches the same file
        ' name as the other lock handlers.
        Comando = "psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat"
        Respuesta = (MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si"))
        If Respuesta = vbYes Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat ", vbMinimizedFocus)
            Threading.Thread.Sleep(3000)
            ' The locked picture is set after three seconds, without checking the batch's result.
            PBEC11.Image = PBECBloqueada.Image
        Else
            Return
        End If

        System.Threading.Thread.Sleep(3000)
    End Sub


End Class
