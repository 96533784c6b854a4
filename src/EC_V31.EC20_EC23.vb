' Remote-manages lab stations EC20 to EC23 from this form and records which student sits at each
' one. Menu handlers ask for Yes/No confirmation, then launch shutdown, psexec, xcopy or wolcmd
' through cmd.exe. They copy a state picture from template boxes such as PBECBloqueada or
' PBECApagada into that station's box. Station state is judged by a 500 ms ping to
' My.Settings.Red_EC with the station number appended. The Matricula key handlers look up the
' typed matricula in alumnos, insert a registros_ec row for the station and set its pcs_ec row to
' state 2, all through the form-level Conexion, Adaptador, Datos and Registra, which each handler
' overwrites.
Imports MySql.Data.MySqlClient

Partial Public Class EC_V31
    Inherits System.Windows.Forms.Form

    'Equipo EC20
    Private Sub Menu_Bloquear_EC20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC20.Click
        Dim Bloqueo As String
        Bloqueo = "psexec -accepteula -i 1 -s \\192.168.11.20 C:\Bloqueo.bat"
        'Bloquear Windows
        Dim Bloquear As String
        ' MsgBox returns a MsgBoxResult that is stored as its numeric text, "6" for Yes, and
        ' converted back for the compare with vbYes. The third argument is only the dialog title.
        Bloquear = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        ' Any answer other than Yes exits without touching the machine.
        If Bloquear = vbYes Then
            ' Shell starts cmd minimized and returns at once without waiting for psexec,
            ' so the image below records the request, not a confirmed lock. -i 1 -s runs the batch
            ' as System in session 1, the interactive desktop. -accepteula keeps the licence
            ' prompt from stalling the hidden window.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.20 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            ' The station picture changes only after this three-second pause. The pause runs on
            ' the UI thread, so the form does not respond meanwhile.
            Threading.Thread.Sleep(3000)
            PBEC20.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' Reached only on the Yes path, so a lock holds the form for about six seconds in all.
        Threading.Thread.Sleep(3000)
    End Sub

    'Reiniciar Equipo 
    Private Sub Menu_Reiniciar_EC20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC20.Click
        Dim Comando_reiniciar, Host As String
        Host = "192.168.11.2"
        ' shutdown -m names the remote machine and -r asks it to restart rather than power off.
        Comando_reiniciar = "shutdown -m \\192.168.11.20 -r"
        Dim Reiniciar As String
        Reiniciar = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If Reiniciar = vbYes Then
            ' Shell does not wait here, so the restart picture below is set whether or not
            ' shutdown succeeded.
            Shell("cmd.exe /C " & Comando_reiniciar, AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)

            PBEC20.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' The ping check runs after both pauses, about six seconds after the command was launched.
        ' If the station still answers, the picture goes back from restarting to the reached
        ' state.
        Verificar_Estado_de_Red_EC20()
    End Sub

    'Instalación de Software
    Private Sub Menu_Instalar_EC20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC20.Click
        Dim Comando_Instalacion, Copiar_instalacion As String
        ' xcopy copies subfolders including empty ones (/s /e), goes on past errors (/c), keeps
        ' attributes (/k), overwrites without asking (/y) and copies only files newer than the
        ' target's (/d).
        Copiar_instalacion = "xcopy \\203.0.113.10\Instaladores \\192.168.11.20\Instaladores\ /s /e /c /k /y /d"
        ' The batch path is local to the target machine, so Instalar.bat must already exist on its
        ' C: drive when psexec starts it.
        Comando_Instalacion = "C:\Windows\System32\PsExec.exe \\192.168.11.20 C:\Instaladores\Instalar.bat"
        Dim Copiar, Instalar As String
        Copiar = MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si")
        If Copiar = vbYes Then
            Shell("cmd.exe /C " & Copiar_instalacion, AppWinStyle.MinimizedFocus, True)
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Instalar = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If Instalar = vbYes Then
                ' This launch is not waited on, so the handler returns while the remote install is
                ' still running.
                Shell("cmd.exe /C " & Comando_Instalacion, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    'Registro de Matricula
    Private Sub Matricula_EC21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC21.KeyDown
        ' The status command is built on every key press but only runs after a matched matricula
        ' has been logged.
        Dim Ocupado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=21"
        Dim Numerodeestado As New MySqlCommand(Ocupado, Conexion)
        Dim Estado As System.Byte
        ' KeyData includes modifier keys, so only a plain Enter matches. Shift+Enter or Ctrl+Enter
        ' does nothing.
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' With an empty box the query is skipped and Estado keeps its default of 0, so
                    ' the user gets the not-found message.
                    If Matricula_EC21.Text <> "" Then
                        Dim Buscar As String
                        Buscar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        ' Adaptador and Datos are form fields shared by all stations' handlers.
                        ' Each lookup replaces them, so they only ever hold the latest search.
                        Adaptador = New MySqlDataAdapter(Buscar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC21.Text)
                        Datos = New DataSet
                        ' Fill opens Conexion if it is closed and restores its prior state
                        ' afterwards. The ExecuteNonQuery calls below do not do this, so Conexion
                        ' must already be open for the insert and update.
                        Adaptador.Fill(Datos, "alumnos")
                        Estado = Datos.Tables("alumnos").Rows.Count
                    End If
                    If Estado <> 0 Then
                        ' The box is refilled with the matricula as stored in alumnos, and that
                        ' stored value is what gets logged. Only the first matching row is used.
                        Matricula_EC21.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr &
                                                    "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)

                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC21.Text)
                        ' Entry and exit time both take the current moment, from two separate Now
                        ' calls, so a new record starts with equal times.
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_ec", "21")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        ' The insert runs before the status update. If the insert throws, the
                        ' station is not marked busy. If the update throws, the log row already
                        ' exists.
                        Registra.ExecuteNonQuery()
                        Numerodeestado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' Any database or conversion error is shown as its message text and the
                    ' handler carries on to clear the box.
                    MsgBox(ex.Message)
                End Try
                ' Runs after every Enter, matched or not, so the box is always ready for the next
                ' matricula.
                Matricula_EC21.Text = ""
        End Select
    End Sub

    'Encendido Remoto
    Private Sub Menu_Encender_EC21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC21.Click
        Dim Host, Comando_wol As String
        Host = "192.168.11.21"
        ' The station's hardware address, IP, mask and port are passed to wolcmd on one command
        ' line.
        Comando_wol = "wolcmd A4:1F:72:87:B9:7F 192.168.11.21 255.255.255.0 1"
        Dim Encender As String

        Encender = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If Encender = vbYes Then
            Shell("cmd.exe /C" & Comando_wol, AppWinStyle.MinimizedFocus)
            ' The first ping runs as soon as Shell returns, without waiting for the machine to
            ' boot.
            Verificar_Encendido_EC21()
        Else
            Exit Sub
        End If
        ' A second ping follows straight after, and this last result decides the picture.
        Verificar_Estado_de_Red_EC21()
    End Sub

    Public Sub Verificar_Encendido_EC21()
        ' The host is built by joining text, so Red_EC must end exactly where the station number
        ' begins. A reply within 500 ms shows the locked picture; no reply or a timeout shows the
        ' powered-off one.
        If My.Computer.Network.Ping(My.Settings.Red_EC & "21", 500) Then
            PBEC21.Image = PBECBloqueada.Image
        Else
            PBEC21.Image = PBECApagada.Image
        End If
    End Sub

    Public Sub Verificar_Estado_de_Red_EC21()
        ' Same test and outcome as Verificar_Encendido_EC21. Menu handlers call this one after
        ' restart or power-on.
        If My.Computer.Network.Ping(My.Settings.Red_EC & "21", 500) Then
            PBEC21.Image = PBECBloqueada.Image
        Else
            PBEC21.Image = PBECApagada.Image
        End If
    End Sub

    'Apagado Remoto 
    Private Sub Menu_Apagar_EC21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC21.Click
        Dim Comando_OFF As String
        ' -s requests a full power-off of the named remote machine.
        Comando_OFF = "shutdown -m \\192.168.11.21 -s"
        Dim shutdown As String
        shutdown = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If shutdown = vbYes Then
            Shell("cmd.exe /C" & Comando_OFF, AppWinStyle.MinimizedFocus)

            PBEC21.Image = PBECApagando1.Image
            ' The ping comes right after launching shutdown, so a reply usually only means the
            ' machine has not gone down yet.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "21", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC21.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' After the modal ping message and a three-second pause, every Yes path ends with the
        ' powered-off picture, whatever the ping said.
        Threading.Thread.Sleep(3000)
        PBEC21.Image = PBECApagada.Image
    End Sub

    'Bloqueo de Equipo
    Private Sub Menu_Bloquear_EC21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC21.Click
        Dim Bloqueo As String
        Bloqueo = "psexec -accepteula -i 1 -s \\192.168.11.21 C:\Bloqueo.bat"
        'Bloquear Windows
        Dim Bloquear As String
        Bloquear = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If Bloquear = vbYes Then
            ' Only the command text in this Shell call is run. It starts the batch on the
            ' station's session 1 desktop as System.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.21 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC21.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
    End Sub

    'Reiniciar Equipo 
    Private Sub Menu_Reiniciar_EC21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC21.Click
        Dim Comando_reiniciar, Host As String
        Host = "192.168.11.21"
        ' Unlike the EC20 handler, Host here matches the station being restarted, but only
        ' Comando_reiniciar is passed to Shell.
        Comando_reiniciar = "shutdown -m \\192.168.11.21 -r"
        Dim Reiniciar As String
        Reiniciar = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If Reiniciar = vbYes Then
            Shell("cmd.exe /C " & Comando_reiniciar, AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)

            PBEC21.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' About six seconds after the restart request, the picture is set from a fresh ping.
        Verificar_Estado_de_Red_EC21()
    End Sub

    'Instalación de Software
    Private Sub Menu_Instalar_EC21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC21.Click
        Dim Comando_Instalacion, Copiar_instalacion As String
        Copiar_instalacion = "xcopy \\203.0.113.10\Instaladores \\192.168.11.21\Instaladores\ /s /e /c /k /y /d"
        Comando_Instalacion = "C:\Windows\System32\PsExec.exe \\192.168.11.21 C:\Instaladores\Instalar.bat"
        Dim Copiar, Instalar As String
        Copiar = MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si")
        If Copiar = vbYes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Copiar_instalacion, AppWinStyle.MinimizedFocus, True)
            Instalar = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If Instalar = vbYes Then
                ' As with the other stations, the copy is waited on but this install is not.
                Shell("cmd.exe /C " & Comando_Instalacion, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    'Registro de Matricula 
    Private Sub Matricula_EC22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC22.KeyDown
        ' Same flow as EC21, with 22 used both in this status update and in the logged id_pc_ec.
        Dim Ocupado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=22"
        Dim Numerodeestado As New MySqlCommand(Ocupado, Conexion)
        Dim Estado As System.Byte
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    If Matricula_EC22.Text <> "" Then
                        Dim Buscar As String
                        Buscar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Buscar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC22.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Estado = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' Estado is the number of alumnos rows found. Zero sends the flow to the
                    ' not-found message.
                    If Estado <> 0 Then
                        Matricula_EC22.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        ' The two SQL parts are joined with a carriage return, which MySQL treats
                        ' as whitespace.
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr &
                                                    "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)

                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC22.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' The station id is bound as text, so the server converts it to the
                        ' id_pc_ec column's type.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "22")
                        ' Nombre is one label shared by all stations, so it shows the last student
                        ' registered at any station.
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        Numerodeestado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Matricula_EC22.Text = ""
        End Select
    End Sub

    'Encendido Remoto
    Private Sub Menu_Encender_EC22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC22.Click
        Dim Host, Comando_wol As String
        Host = "192.168.11.22"
        ' Each station's wolcmd line carries its own IP, while the rest of the handler matches the
        ' other stations.
        Comando_wol = "wolcmd A4:1F:72:88:C8:06 192.168.11.22 255.255.255.0 1"
        Dim Encender As String

        Encender = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If Encender = vbYes Then
            Shell("cmd.exe /C" & Comando_wol, AppWinStyle.MinimizedFocus)
            ' Two pings run back to back here and below, so the form can wait up to a second
            ' before the picture settles.
            Verificar_Encendido_EC22()
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC22()
    End Sub

    Public Sub Verificar_Encendido_EC22()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "22", 500) Then
            PBEC22.Image = PBECBloqueada.Image
        Else
            PBEC22.Image = PBECApagada.Image
        End If
    End Sub

    Public Sub Verificar_Estado_de_Red_EC22()
        ' Pinging the Red_EC prefix plus "22" sets PBEC22 to locked on a reply, or powered off
        ' otherwise.
        If My.Computer.Network.Ping(My.Settings.Red_EC & "22", 500) Then
            PBEC22.Image = PBECBloqueada.Image
        Else
            PBEC22.Image = PBECApagada.Image
        End If
    End Sub

    'Apagado Remoto 
    Private Sub Menu_Apagar_EC22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC22.Click
        Dim Comando_OFF As String
        Comando_OFF = "shutdown -m \\192.168.11.22 -s"
        Dim shutdown As String
        shutdown = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If shutdown = vbYes Then
            Shell("cmd.exe /C" & Comando_OFF, AppWinStyle.MinimizedFocus)

            ' The powering-off picture appears before the ping, and the ping's message box shows
            ' while it is in place.
            PBEC22.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_EC & "22", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC22.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' The handler waits three seconds before the picture becomes powered off, even when the
        ' station still answered the ping.
        Threading.Thread.Sleep(3000)
        PBEC22.Image = PBECApagada.Image
    End Sub

    'Bloqueo de Equipo
    Private Sub Menu_Bloquear_EC22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC22.Click
        Dim Bloqueo As String
        Bloqueo = "psexec -accepteula -i 1 -s \\192.168.11.22 C:\Bloqueo.bat"
        'Bloquear Windows
        Dim Bloquear As String
        Bloquear = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If Bloquear = vbYes Then
            ' The second pause after this runs only when the user confirmed, adding three more
            ' seconds before the form responds.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.22 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC22.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
    End Sub

    'Reiniciar Equipo 
    Private Sub Menu_Reiniciar_EC22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC22.Click
        Dim Comando_reiniciar, Host As String
        Host = "192.168.11.22"
        Comando_reiniciar = "shutdown -m \\192.168.11.22 -r"
        Dim Reiniciar As String
        Reiniciar = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If Reiniciar = vbYes Then
            ' The restarting picture is set after the first pause and the ping check after the
            ' second.
            Shell("cmd.exe /C " & Comando_reiniciar, AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)

            PBEC22.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC22()
    End Sub

    'Instalación de Software
    Private Sub Menu_Instalar_EC22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC22.Click
        Dim Comando_Instalacion, Copiar_instalacion As String
        ' The /d flag means files already current on the station are skipped, so repeat copies
        ' only move newer installer files.
        Copiar_instalacion = "xcopy \\203.0.113.10\Instaladores \\192.168.11.22\Instaladores\ /s /e /c /k /y /d"
        Comando_Instalacion = "C:\Windows\System32\PsExec.exe \\192.168.11.22 C:\Instaladores\Instalar.bat"
        Dim Copiar, Instalar As String
        Copiar = MsgBox("Deseas Realizar la Copia los Archivos?", vbYesNo, "Si")
        If Copiar = vbYes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Copiar_instalacion, AppWinStyle.MinimizedFocus, True)
            Instalar = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If Instalar = vbYes Then
                ' PsExec is started by its full System32 path on the machine running this form,
                ' not through the search path.
                Shell("cmd.exe /C " & Comando_Instalacion, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    'Registro de Matricula 
    Private Sub Matricula_EC23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC23.KeyDown
        ' Marks station 23 as state 2 in pcs_ec, and only after its registros_ec row has been
        ' written.
        Dim Ocupado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=23"
        Dim Numerodeestado As New MySqlCommand(Ocupado, Conexion)

        Dim Estado As System.Byte
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' Only a non-empty box triggers the parameterised lookup. The typed text is
                    ' bound as @matricula, not joined into the SQL.
                    If Matricula_EC23.Text <> "" Then
                        Dim Buscar As String
                        Buscar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Buscar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC23.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Estado = Datos.Tables("alumnos").Rows.Count
                    End If
                    If Estado <> 0 Then
                        ' Reading row 0 relies on the earlier count check, which ensures at least
                        ' one row exists.
                        Matricula_EC23.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr &
                                                    "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)

                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC23.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' The station number appears both here and in the status update above.
                        ' Moving this box to another station means changing both.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "23")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        Numerodeestado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The box is cleared even after an error message, so the student has to type the
                ' matricula again.
                Matricula_EC23.Text = ""
        End Select
    End Sub

    'Encendido Remoto
    Private Sub Menu_Encender_EC23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC23.Click
        Dim Host, Comando_wol As String
        Host = "192.168.11.23"
        ' The wolcmd command is launched by the Shell call below only when the user confirms.
        Comando_wol = "wolcmd A4:1F:72:88:C8:06 192.168.11.23 255.255.255.0 1"
        Dim Encender As String

        Encender = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If Encender = vbYes Then
            Shell("cmd.exe /C" & Comando_wol, AppWinStyle.MinimizedFocus)
            ' This immediate check and the one after the If both ping the station.
            Verificar_Encendido_EC23()
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC23()
    End Sub

    Public Sub Verificar_Encendido_EC23()
        ' A 500 ms timeout keeps the wait short on the UI thread when the station is off.
        If My.Computer.Network.Ping(My.Settings.Red_EC & "23", 500) Then
            PBEC23.Image = PBECBloqueada.Image
        Else
            PBEC23.Image = PBECApagada.Image
        End If
    End Sub


    Public Sub Verificar_Estado_de_Red_EC23()
        ' The reply-or-not outcome is the only state this check can tell apart, so any answering
        ' station shows as locked.
        If My.Computer.Network.Ping(My.Settings.Red_EC & "23", 500) Then
            PBEC23.Image = PBECBloqueada.Image
        Else
            PBEC23.Image = PBECApagada.Image
        End If
    End Sub

    'Apagado Remoto 
    Private Sub Menu_Apagar_EC23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC23.Click
        Dim Comando_OFF As String
        Comando_OFF = "shutdown -m \\192.168.11.23 -s"
        Dim shutdown As String
        shutdown = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If shutdown = vbYes Then
            ' Shell returns at once, so the ping below tests the station while shutdown may still
            ' be in progress.
            Shell("cmd.exe /C" & Comando_OFF, AppWinStyle.MinimizedFocus)

            PBEC23.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_EC & "23", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC23.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' Every confirmed power-off ends here with the powered-off picture, about three seconds
        ' after the message box is closed.
        PBEC23.Image = PBECApagada.Image
    End Sub

    'Bloqueo de Equipo
    Private Sub Menu_Bloquear_EC23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC23.Click
        Dim Bloqueo As String
        Bloqueo = "psexec -accepteula -i 1 -s \\192.168.11.23 C:\Bloqueo.bat"
        'Bloquear Windows
        Dim Bloquear As String
        Bloquear = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If Bloquear = vbYes Then
            ' Shell only starts cmd minimized, so the locked picture set after the pause confirms
            ' the request, not the lock.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.23 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            Threading.Thread.Sleep(3000)
            PBEC23.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
    End Sub

    'Reiniciar Equipo 
    Private Sub Menu_Reiniciar_EC23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC23.Click
        Dim Comando_reiniciar, Host As String
        Host = "192.168.11.23"
        Comando_reiniciar = "shutdown -m \\192.168.11.23 -r"
        Dim Reiniciar As String
        Reiniciar = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If Reiniciar = vbYes Then
            Shell("cmd.exe /C " & Comando_reiniciar, AppWinStyle.MinimizedFocus)
            ' Both pauses block the form, so the restarting picture is not drawn before the
            ' handler returns.
            Threading.Thread.Sleep(3000)

            PBEC23.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' The station picture is taken from this final ping, which shows locked if the station
        ' answers and powered off if not.
        Verificar_Estado_de_Red_EC23()
    End Sub

End Class
