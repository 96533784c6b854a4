' Runs a computer lab from one form. For each station it can wake the machine, shut it down,
' restart it, lock it, or copy and run installers on it, each by launching a command-line tool
' through cmd.exe. Afterwards it copies one of several reference images (PBECBloqueada,
' PBECApagada, PBECApagando1, PBECReiniciando) into that station's picture box, mostly based on a
' ping. Each station also has a text box where pressing Enter looks a student up in alumnos,
' inserts a row into registros_lc for that station and updates the station's row in pcs_lc. The
' MySQL adapter, dataset, connection and insert command are form fields shared by every station's
' handlers, so each lookup replaces the previous one's objects.
Partial Public Class LC_V31
    Inherits System.Windows.Forms.Form

#Region "Reiniciar, Apagar, Encender, Instalar, Bloquear EC01"
  
#End Region
    ''' <summary>
    ''' Rebuilt on every Enter in a matricula box and holds only the SELECT for the latest lookup.
    ''' </summary>
    Dim Adaptador As MySql.Data.MySqlClient.MySqlDataAdapter
    ''' <summary>
    ''' Receives the "alumnos" table from the latest lookup; the KeyDown handlers read its rows
    ''' right after filling, so nothing depends on it between calls.
    ''' </summary>
    Dim Datos As DataSet
    ''' <summary>
    ''' Shared by every query and command on the form. DataAdapter.Fill opens and closes a closed
    ''' connection by itself, but ExecuteNonQuery on the INSERT and UPDATE needs the connection
    ''' already open, or it throws and the Catch shows the message.
    ''' </summary>
    Dim Conexion As New MySql.Data.MySqlClient.MySqlConnection

    ''' <summary>
    ''' Holds the INSERT for the latest registration and is replaced on each one.
    ''' </summary>
    Dim Registra As MySql.Data.MySqlClient.MySqlCommand

    ''' <summary>
    ''' Two-step remote install on EC01, each step behind its own Yes/No prompt. Answering No to the
    ''' first skips both steps; answering No to the second leaves the copied files in place without
    ''' running them.
    ''' </summary>
    Private Sub Menu_Instalar_EC01_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Instalar_EC01.Click
        ' The xcopy flags work as follows: /s and /e copy subfolders including empty ones, /c
        ' continues after errors, /k keeps attributes, /y overwrites without asking, and /d copies
        ' only files newer than those already there, so a repeated copy transfers just what
        ' changed.
        Dim Copiar_Instaladores_a_EC01 = "xcopy \\203.0.113.10\Instaladores \\192.168.10.1\Instaladores\ /s /e /c /k /y /d"
        ' The C:\Instaladores path is resolved on the remote machine, not on the one running this
        ' form.
        Dim Instalar_en_EC01 = "PsExec.exe \\192.168.10.1 C:\Instaladores\Instalar.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Realizar la Copia de los Archivos?", vbYesNo, "Si")
        Dim Respuesta As String
        If (Mensaje = vbYes) Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " + Copiar_Instaladores_a_EC01, AppWinStyle.MinimizedFocus, True)
            Respuesta = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If (Respuesta = vbYes) Then
                ' Started without waiting, so the handler returns while the install may still be
                ' running, and no exit result is checked.
                Shell("cmd.exe /C " + Instalar_en_EC01)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Registers a student at station 02 when Enter is pressed in its box; every other key falls
    ''' through the empty Case Else with no effect.
    ''' </summary>
    Private Sub Matricula_EC02_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC02.KeyDown
        ' Sets state 2 for station 2 in pcs_lc. The command is built up front but runs only after
        ' the log row has been inserted.
        Dim actualiza = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=02"
        Dim act = New MySql.Data.MySqlClient.MySqlCommand(actualiza, Conexion)


        Select Case e.KeyData
            Case Keys.Enter
                ' Starts at 0, so an empty box skips the query and ends at "Matricula no
                ' encontrada". Because it is a Byte, a row count above 255 would overflow on
                ' assignment and land in the Catch.
                Dim result1 As Byte

                Try
                    If Matricula_EC02.Text <> "" Then
                        Dim queryEstudiante = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySql.Data.MySqlClient.MySqlDataAdapter(queryEstudiante, Conexion)
                        ' Parameterised, so the typed text is sent as a value rather than spliced
                        ' into the SQL.
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        Datos = New DataSet()
                        Adaptador.Fill(Datos, "alumnos")
                        result1 = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If result1 <> 0 Then
                        ' Replaces the typed text with the stored matricula of the first matching
                        ' row; that stored value is what the INSERT records.
                        Matricula_EC02.Text = Datos.Tables("alumnos").Rows(0)("matricula")

                        Registra = New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO registros_lc(matricula,hora_entrada,hora_salida,id_pc_lc)" & vbCr &
                                                          "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        ' Entry and exit both get the current time, so the new row starts with a
                        ' zero duration.
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", Date.Now)
                        ' The station number is sent as the text "02".
                        Registra.Parameters.AddWithValue("@id_pc_lc", "02")


                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")

                        ' The INSERT runs before the UPDATE. If it throws, the Catch skips both
                        ' the UPDATE and the success message, so the station state changes only
                        ' once the log row has been written.
                        Registra.ExecuteNonQuery()
                        act.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")

                    Else
                        MsgBox("Matricula no encontrada")
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Runs after success, after "not found" and after a caught exception, leaving the
                ' box empty for the next student.
                Matricula_EC02.Text = ""
            Case Else

        End Select
    End Sub

#Region "Reiniciar, Apagar, Encender, Instalar, Bloquear EC02"
    ''' <summary>
    ''' Sends a wake-on-LAN packet to EC02, then runs two ping checks to refresh its picture.
    ''' </summary>
    Private Sub Menu_Encender_EC02_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Encender_EC02.Click
        ' Passes the station's MAC address, IP address and subnet mask to wolcmd.
        Dim Encender_EC02 = "wolcmd b0:22:7a:2d:89:40 192.168.10.2 255.255.255.0 1"
        Dim Servidor As String = "192.168.10.2"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            ' Shell is called without waiting, so the ping that follows runs as soon as the
            ' command is launched, not after the machine has booted.
            Shell("cmd.exe /C" + Encender_EC02)
            Call Verificar_Encendido_EC02()
        Else
            Exit Sub
        End If
        ' Reached only on Yes, because No exits earlier. It repeats the same ping-and-image test
        ' as Verificar_Encendido_EC02.
        Call Verificar_Estado_de_Red_EC02()
    End Sub


    ''' <summary>
    ''' Pings the address formed by appending "2" to the Red_LC setting, waiting up to 500 ms. A
    ''' reply shows the locked image and anything else shows the off image, so a reply is taken to
    ''' mean the station is up and locked.
    ''' </summary>
    Public Sub Verificar_Encendido_EC02()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "2", 500) Then
            PBEC02.Image = PBECBloqueada.Image
        Else
            PBEC02.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Same test and images as Verificar_Encendido_EC02; the restart handler calls this one after
    ''' its pauses.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC02()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "2", 500) Then
            PBEC02.Image = PBECBloqueada.Image
        Else
            PBEC02.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Sends a remote shutdown, then sets the picture. An immediate ping decides which message box
    ''' appears, but after a 3 s pause the off image is shown either way.
    ''' </summary>
    Private Sub Menu_Apagar_EC02_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Apagar_EC02.Click
        Dim Apagar_EC02 = "shutdown -m \\192.168.10.2 -s"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" + Apagar_EC02)
            PBEC02.Image = PBECApagando1.Image
            ' Runs just after the shutdown command is launched, so a reply here only means the
            ' station had not yet stopped answering.
            If My.Computer.Network.Ping(My.Settings.Red_LC & "2", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC02.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' Blocks the UI thread for 3000 ms, during which the form neither repaints nor responds.
        System.Threading.Thread.Sleep(3000)
        ' Set regardless of the ping result above.
        PBEC02.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Locks EC02 by running C:\Bloqueo.bat on it through psexec. The -accepteula option skips the
    ''' licence prompt, -s runs the batch file as the System account, and -i 1 shows it in session 1
    ''' on that machine.
    ''' </summary>
    Private Sub Menu_Bloquear_EC02_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Bloquear_EC02.Click
        Dim Bloquear_EC02 = "psexec -accepteula -i 1 -s \\192.168.10.2 C:\Bloqueo.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            ' Not waited for. The locked image appears after 3 s without any check that the batch
            ' file ran.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.10.2 C:\Bloqueo.bat ")
            System.Threading.Thread.Sleep(3000)
            PBEC02.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' A second 3000 ms pause on the UI thread after the image is set, so on Yes the handler
        ' takes about 6 s in total.
        System.Threading.Thread.Sleep(3000)
    End Sub
    ''' <summary>
    ''' Restarts EC02 with shutdown -r, then pings after two 3 s pauses to choose the final image.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC02_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Reiniciar_EC02.Click
        Dim Reiniciar_EC02 = "shutdown -m \\192.168.10.2 -r"
        Dim Servidor As String = "192.168.10.2"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " + Reiniciar_EC02)
            System.Threading.Thread.Sleep(3000)
            ' Shown only after the first pause, so the form keeps the old image and stays
            ' unresponsive for those 3 s.
            PBEC02.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' About 6 s after the command, the station may still be going down or coming up; whatever
        ' the ping finds decides between the locked and off images.
        Call Verificar_Estado_de_Red_EC02()
    End Sub
    ''' <summary>
    ''' Same two-step copy and install as for EC01, aimed at EC02.
    ''' </summary>
    Private Sub Menu_Instalar_EC02_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Instalar_EC02.Click
        Dim Copiar_Instaladores_a_EC02 = "xcopy \\203.0.113.10\Instaladores \\192.168.10.2\Instaladores\ /s /e /c /k /y /d"
        Dim Instalar_en_EC02 = "PsExec.exe \\192.168.10.2 C:\Instaladores\Instalar.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Realizar la Copia de los Archivos?", vbYesNo, "Si")
        Dim Respuesta As String
        If (Mensaje = vbYes) Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " + Copiar_Instaladores_a_EC02, AppWinStyle.MinimizedFocus, True)
            Respuesta = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If (Respuesta = vbYes) Then
                ' Not waited for; the handler returns as soon as PsExec starts.
                Shell("cmd.exe /C " + Instalar_en_EC02)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Same registration flow as for station 02, with station number 03 in both the UPDATE and the
    ''' INSERT.
    ''' </summary>
    Private Sub Matricula_EC03_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC03.KeyDown
        Dim actualiza = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=03"
        Dim act = New MySql.Data.MySqlClient.MySqlCommand(actualiza, Conexion)


        Select Case e.KeyData
            Case Keys.Enter
                Dim result1 As Byte

                Try
                    If Matricula_EC03.Text <> "" Then
                        Dim queryEstudiante = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySql.Data.MySqlClient.MySqlDataAdapter(queryEstudiante, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Datos = New DataSet()
                        ' Fill opens the connection itself if it is closed. The rows land in a
                        ' fresh DataSet that replaces the shared Datos.
                        Adaptador.Fill(Datos, "alumnos")
                        result1 = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If result1 <> 0 Then
                        Matricula_EC03.Text = Datos.Tables("alumnos").Rows(0)("matricula")

                        Registra = New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO registros_lc(matricula,hora_entrada,hora_salida,id_pc_lc)" & vbCr &
                                                          "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", Date.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "03")


                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")

                        ' As for station 02, the UPDATE runs only if this INSERT succeeds.
                        Registra.ExecuteNonQuery()
                        act.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")

                    Else
                        MsgBox("Matricula no encontrada")
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Cleared whether the lookup succeeded, found nothing or threw.
                Matricula_EC03.Text = ""
            Case Else

        End Select
    End Sub

#Region "Reiniciar, Apagar, Encender, Instalar, Bloquear EC03"
    ''' <summary>
    ''' Wake-on-LAN for EC03 using that station's MAC address and IP address, followed by the same
    ''' two ping checks as for EC02.
    ''' </summary>
    Private Sub Menu_Encender_EC03_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Encender_EC03.Click
        Dim Encender_EC03 = "wolcmd b0:22:7a:2d:89:17 192.168.10.3 255.255.255.0 1"
        Dim Servidor As String = "192.168.10.3"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" + Encender_EC03)
            Call Verificar_Encendido_EC03()
        Else
            Exit Sub
        End If
        Call Verificar_Estado_de_Red_EC03()
    End Sub


    ''' <summary>
    ''' The ping target is the Red_LC setting with "3" appended, with a 500 ms timeout.
    ''' </summary>
    Public Sub Verificar_Encendido_EC03()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "3", 500) Then
            PBEC03.Image = PBECBloqueada.Image
        Else
            PBEC03.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Identical check, used by the EC03 restart handler.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC03()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "3", 500) Then
            PBEC03.Image = PBECBloqueada.Image
        Else
            PBEC03.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shutdown for EC03; it ends on the off image after 3 s whatever the ping showed.
    ''' </summary>
    Private Sub Menu_Apagar_EC03_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Apagar_EC03.Click
        Dim Apagar_EC03 = "shutdown -m \\192.168.10.3 -s"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" + Apagar_EC03)
            PBEC03.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_LC & "3", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC03.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        PBEC03.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Lock for EC03 through psexec, with the same options as for EC02.
    ''' </summary>
    Private Sub Menu_Bloquear_EC03_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Bloquear_EC03.Click
        Dim Bloquear_EC03 = "psexec -accepteula -i 1 -s \\192.168.10.3 C:\Bloqueo.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.10.3 C:\Bloqueo.bat ")
            System.Threading.Thread.Sleep(3000)
            PBEC03.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
    End Sub
    ''' <summary>
    ''' Restart for EC03, with about 6 s of blocked UI before the final ping check.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC03_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Reiniciar_EC03.Click
        Dim Reiniciar_EC03 = "shutdown -m \\192.168.10.3 -r"
        Dim Servidor As String = "192.168.10.3"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " + Reiniciar_EC03)
            System.Threading.Thread.Sleep(3000)
            PBEC03.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Call Verificar_Estado_de_Red_EC03()
    End Sub
    ''' <summary>
    ''' Copy and install for EC03, with the same flags and prompts as for EC01.
    ''' </summary>
    Private Sub Menu_Instalar_EC03_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Instalar_EC03.Click
        Dim Copiar_Instaladores_a_EC03 = "xcopy \\203.0.113.10\Instaladores \\192.168.10.3\Instaladores\ /s /e /c /k /y /d"
        Dim Instalar_en_EC03 = "PsExec.exe \\192.168.10.3 C:\Instaladores\Instalar.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Realizar la Copia de los Archivos?", vbYesNo, "Si")
        Dim Respuesta As String
        If (Mensaje = vbYes) Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " + Copiar_Instaladores_a_EC03, AppWinStyle.MinimizedFocus, True)
            Respuesta = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If (Respuesta = vbYes) Then
                Shell("cmd.exe /C " + Instalar_en_EC03)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
#End Region
    ''' <summary>
    ''' Registration for station 04, reusing the shared adapter, dataset and command fields. Because
    ''' handlers run one at a time on the UI thread, one lookup never replaces another's objects
    ''' while they are in use.
    ''' </summary>
    Private Sub Matricula_EC04_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC04.KeyDown
        Dim actualiza = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=04"
        Dim act = New MySql.Data.MySqlClient.MySqlCommand(actualiza, Conexion)


        Select Case e.KeyData
            Case Keys.Enter
                ' As at the other stations, this stays 0 for an empty box, and the Byte type
                ' limits the count to 255.
                Dim result1 As Byte

                Try
                    If Matricula_EC04.Text <> "" Then
                        Dim queryEstudiante = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySql.Data.MySqlClient.MySqlDataAdapter(queryEstudiante, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        Datos = New DataSet()
                        Adaptador.Fill(Datos, "alumnos")
                        result1 = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If result1 <> 0 Then
                        Matricula_EC04.Text = Datos.Tables("alumnos").Rows(0)("matricula")

                        Registra = New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO registros_lc(matricula,hora_entrada,hora_salida,id_pc_lc)" & vbCr &
                                                          "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", Date.Now)
                        ' Sent as the text "04", while the UPDATE above compares id_pc_lc with the
                        ' numeric literal 04.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "04")


                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")

                        Registra.ExecuteNonQuery()
                        act.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")

                    Else
                        MsgBox("Matricula no encontrada")
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Cleared in every outcome.
                Matricula_EC04.Text = ""
            Case Else

        End Select
    End Sub

#Region "Reiniciar, Apagar, Encender, Instalar, Bloquear EC04"
    ''' <summary>
    ''' Wake-on-LAN for EC04, followed by the ping checks with "4" appended to Red_LC.
    ''' </summary>
    Private Sub Menu_Encender_EC04_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Encender_EC04.Click
        Dim Encender_EC04 = "wolcmd b0:22:7a:2d:88:4f 192.168.10.4 255.255.255.0 1"
        Dim Servidor As String = "192.168.10.4"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Encender el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" + Encender_EC04)
            Call Verificar_Encendido_EC04()
        Else
            Exit Sub
        End If
        Call Verificar_Estado_de_Red_EC04()
    End Sub


    ''' <summary>
    ''' Shows the locked image on a reply within 500 ms and the off image otherwise.
    ''' </summary>
    Public Sub Verificar_Encendido_EC04()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "4", 500) Then
            PBEC04.Image = PBECBloqueada.Image
        Else
            PBEC04.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Same check; called last by both the EC04 wake and restart handlers.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC04()
        If My.Computer.Network.Ping(My.Settings.Red_LC & "4", 500) Then
            PBEC04.Image = PBECBloqueada.Image
        Else
            PBEC04.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shutdown for EC04; the off image is forced after the 3 s pause.
    ''' </summary>
    Private Sub Menu_Apagar_EC04_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Apagar_EC04.Click
        Dim Apagar_EC04 = "shutdown -m \\192.168.10.4 -s"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Apagar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" + Apagar_EC04)
            PBEC04.Image = PBECApagando1.Image
            If My.Computer.Network.Ping(My.Settings.Red_LC & "4", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC04.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        PBEC04.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Lock for EC04; the locked image is set after 3 s without confirming the lock.
    ''' </summary>
    Private Sub Menu_Bloquear_EC04_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Bloquear_EC04.Click
        Dim Bloquear_EC04 = "psexec -accepteula -i 1 -s \\192.168.10.4 C:\Bloqueo.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.10.4 C:\Bloqueo.bat ")
            System.Threading.Thread.Sleep(3000)
            PBEC04.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
    End Sub
    ''' <summary>
    ''' Restart for EC04, with the same two 3 s pauses before the final check.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC04_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Reiniciar_EC04.Click
        Dim Reiniciar_EC04 = "shutdown -m \\192.168.10.4 -r"
        Dim Servidor As String = "192.168.10.4"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", vbYesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " + Reiniciar_EC04)
            System.Threading.Thread.Sleep(3000)
            PBEC04.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Call Verificar_Estado_de_Red_EC04()
    End Sub
    ''' <summary>
    ''' Copy and install for EC04. The copy waits for xcopy to finish, but the install does not wait
    ''' for PsExec.
    ''' </summary>
    Private Sub Menu_Instalar_EC04_Click(sender As System.Object, e As System.EventArgs) Handles Menu_Instalar_EC04.Click
        Dim Copiar_Instaladores_a_EC04 = "xcopy \\203.0.113.10\Instaladores \\192.168.10.4\Instaladores\ /s /e /c /k /y /d"
        Dim Instalar_en_EC04 = "PsExec.exe \\192.168.10.4 C:\Instaladores\Instalar.bat"
        Dim Mensaje As String
        Mensaje = MsgBox("Deseas Realizar la Copia de los Archivos?", vbYesNo, "Si")
        Dim Respuesta As String
        If (Mensaje = vbYes) Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " + Copiar_Instaladores_a_EC04, AppWinStyle.MinimizedFocus, True)
            Respuesta = MsgBox("Deseas Realizar la Instalacion?", vbYesNo, "Si")
            If (Respuesta = vbYes) Then
                Shell("cmd.exe /C " + Instalar_en_EC04)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
#End Region

End Class
