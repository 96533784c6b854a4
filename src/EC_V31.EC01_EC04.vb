' Registers students on four lab machines and, for machines 01 to 03, powers them on, shuts them
' down, locks, restarts and installs software on them. The handlers for each machine are copies of
' one another and differ only in the machine number inside their SQL, command lines and ping host.
' Each lookup writes over the shared Adaptador and Datos, so a handler reads only the results of
' its own Fill. Remote actions run as external command lines through Shell, and a short Ping then
' decides which status picture is shown for that machine.
Imports MySql.Data.MySqlClient
Partial Public Class EC_V31
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the four Matricula handlers and rebuilt on every lookup, so it never keeps a
    ''' parameter from an earlier search.
    ''' </summary>
    Dim Adaptador As MySqlDataAdapter
    ''' <summary>
    ''' Replaced with a new DataSet before each Fill, so its "alumnos" table holds only the rows of
    ''' the latest lookup.
    ''' </summary>
    Dim Datos As DataSet
    ''' <summary>
    ''' The one connection object that every lookup, insert and status update in this class runs
    ''' against.
    ''' </summary>
    Dim Conexion As New MySqlConnection
    ''' <summary>
    ''' Rebuilt for each successful registration. It is shared between handlers but only used within
    ''' one call.
    ''' </summary>
    Dim Registra As MySqlCommand

    ''' <summary>
    ''' On Enter, looks up the typed matricula in alumnos. If it is found, logs a row in
    ''' registros_ec for machine 01 and marks that machine in pcs_ec. The box is then cleared for
    ''' the next student.
    ''' </summary>
    Private Sub Matricula_EC01_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC01.KeyDown
        ' Built on every key press, but only run in the Enter branch after the insert succeeds. It
        ' sets state 2 for machine 01.
        Dim Cambia_Estado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=01" 'Manda el equipo a estar en reparto
        Dim instruccion_Estado As New MySqlCommand(Cambia_Estado, Conexion) 'Pasa la sentencia a la conexion para realizar el UPDATE
        ' KeyData includes modifier keys, so Shift+Enter or Ctrl+Enter do not match Keys.Enter and
        ' are ignored.
        Select Case e.KeyData
            Case Keys.Enter
                ' Starts at 0 on each Enter. If the box is empty, the query is skipped and the
                ' count stays 0, which leads to the "not found" message.
                Dim Coincidencias As Byte
                Try
                    If Matricula_EC01.Text <> "" Then
                        'Se crea a variable Sql donde concatena las instrucciones para que se pueda comparar las variables del textbox con la tabla alumnos
                        Dim Sql As String
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        'se crea un adaptador se necesita relacionar con la tabla con la conexion

                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        ' The typed text is bound as a parameter, not spliced into the SQL, so
                        ' quotes in the input cannot change the query.
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        Datos = New DataSet
                        'se agrega el adaptador a la tabla de datos que creamos
                        Adaptador.Fill(Datos, "alumnos")
                        'verificar que la matricula existe en la BD, las filas serviran para saber cuantas procedencias hay 
                        'lo convertimos a un entero con Byte 
                        Coincidencias = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' Rows.Count is an Integer narrowed to Byte. One or more matching rows counts
                    ' as found, and a count above 255 would raise an OverflowException, which the
                    ' Catch below reports.
                    If Coincidencias <> 0 Then
                        ' hay al menos una coincidencias porque la matricula existe imprimimos los datos en las cajas de texto
                        Matricula_EC01.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        ' vbCr only separates the two halves of the statement; MySQL treats it as
                        ' whitespace.
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC01.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        ' Entry and exit both get the current time at registration. The two
                        ' DateTime.Now calls can differ by a few ticks.
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' The machine id is passed as the text "01", while the UPDATE above
                        ' compares against the literal 01.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "01")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        ' The insert runs before the status update. If the insert throws, the
                        ' machine state is left as it was. If the update throws, the log row
                        ' already exists.
                        Registra.ExecuteNonQuery()
                        instruccion_Estado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " + Nombre.Text, vbInformation, "Aviso")

                    Else
                        'no hay coincidencias
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' Errors from Fill, the insert or the update all end here as a message with
                    ' the exception text. No retry is attempted.
                    MsgBox(ex.Message)
                End Try
                ' Runs after both success and failure, so every Enter leaves the box empty. Nombre
                ' keeps the last student's name.
                Matricula_EC01.Text = ""
        End Select
    End Sub

    '------------------------------------------------------------------------------
    Private Sub Menu_Encender_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC01.Click
        Dim Dir As String = "192.168.11.1"
        Dim Sql1 As String
        Sql1 = "wolcmd B0:22:7A:2C:F0:80 192.168.11.1 255.255.255.0 1"
        'Verificador de Botones
        Dim Encendido As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Encendido = MsgBoxResult.Yes Then
            ' Wait is False, so Shell returns as soon as cmd starts. The ping that follows may run
            ' before the packet is even sent.
            Shell("cmd.exe /C" + Sql1, AppWinStyle.MinimizedFocus, False, -1)
            Verificar_Encendido_EC01()
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC01()
    End Sub
    ''' <summary>
    ''' Pings the host made by appending "1" to the Red_EC setting, waiting up to 500 ms. A reply
    ''' shows PBECBloqueada, and a timeout shows PBECApagada.
    ''' </summary>
    Sub Verificar_Encendido_EC01()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "1", 500) Then
            PBEC01.Image = PBECBloqueada.Image
        Else
            PBEC01.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Same test and pictures as Verificar_Encendido_EC01. The Reiniciar handler also calls it.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC01()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "1", 500) Then
            PBEC01.Image = PBECBloqueada.Image
        Else
            PBEC01.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Sends a remote shutdown to machine 01, shows the shutting-down picture, and pings once to
    ''' report whether the machine still answers.
    ''' </summary>
    Private Sub Menu_Apagar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC01.Click
        Dim sql2 As String
        sql2 = "shutdown -m \\192.168.11.1 -s"
        Dim Apagar As String = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Apagar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" + sql2, AppWinStyle.MinimizedFocus, False, -1)
            PBEC01.Image = PBECApagando1.Image
            ' The ping happens straight after the shutdown command starts, so a running machine
            ' usually still answers here.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "1", 500) Then
                MsgBox("Responde al Ping.")

            Else
                MsgBox("No Responde al Ping.")
                PBEC01.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' After 3 s the off picture is set whatever the ping reported. The UI thread is blocked
        ' during the pause.
        Threading.Thread.Sleep(3000)
        PBEC01.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Runs C:\Bloqueo.bat on machine 01 through PsExec and then shows the locked picture. The
    ''' picture is set after a fixed pause, not after confirmation.
    ''' </summary>
    Private Sub Menu_Bloquear_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC01.Click
        Dim sql3 As String
        sql3 = "psexec -accepteula -i 1 -s \\192.168.11.1 C:\Bloqueo.bat"
        Dim Bloquear As String = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Bloquear = MsgBoxResult.Yes Then
            ' -accepteula skips PsExec's licence prompt, -i 1 runs the batch interactively in
            ' session 1, and -s runs it as the System account.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.1 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC01.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' A second 3 s pause before returning, so a confirmed lock holds the form for about 6 s in
        ' all.
        Threading.Thread.Sleep(3000)

    End Sub

    ''' <summary>
    ''' Sends a remote restart to machine 01, shows the restarting picture after 3 s, and re-pings
    ''' after another 3 s.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC01.Click
        Dim Dir As String = "192.168.11.1"
        Dim Sql4 As String
        Sql4 = "shutdown -m \\192.168.11.1 -r"
        Dim Reiniciar As String = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Reiniciar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C " + Sql4, AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC01.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' About 6 s after the command, a reply shows locked and a timeout shows off. A machine
        ' that has not yet gone down will still show locked.
        Verificar_Estado_de_Red_EC01()
    End Sub

    ''' <summary>
    ''' Two confirmed steps: first copy the installers share to machine 01, then start its
    ''' Instalar.bat remotely. Refusing either prompt ends the handler.
    ''' </summary>
    Private Sub Menu_Instalar_EC01_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC01.Click
        Dim Sql1 As String
        Dim Sql2 As String
        ' The xcopy switches copy subfolders including empty ones, continue past errors, keep
        ' attributes, overwrite without asking, and copy only files newer than those already at
        ' the target.
        Sql1 = "xcopy \\203.0.113.42\Instaladores \\192.168.11.1\Instaladores\ /s /e /c /k /y /d"
        Sql2 = "C:\Windows\System32\PsExec.exe \\192.168.11.1 C:\Instaladores\Instalar.bat"
        Dim Copiar As String = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Copiar = MsgBoxResult.Yes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " + Sql1, AppWinStyle.MinimizedFocus, True, -1)
            Dim Instalar As String = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Instalar = MsgBoxResult.Yes Then
                ' Not waited on, so the handler returns while the installer is still running on
                ' the remote machine.
                Shell("cmd.exe /C " + Sql2, AppWinStyle.MinimizedFocus, False, -1)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    '__________________________CODIGO PARA EL EQUIPO 02
    Private Sub Matricula_EC02_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC02.KeyDown
        ' Same flow as the machine 01 handler. The status update targets id_pc_ec 02.
        Dim Cambia_Estado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=02" 'Manda el equipo a estar en reparto
        Dim instruccion_Estado As New MySqlCommand(Cambia_Estado, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Dim Coincidencias As Byte
                Try
                    If Matricula_EC02.Text <> "" Then
                        'Se crea a variable Sql donde concatena las instrucciones para que se pueda comparar las variables del textbox con la tabla alumnos
                        Dim Sql As String
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        'se crea un adaptador se necesita relacionar con la tabla con la conexion

                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        Datos = New DataSet
                        'se agrega el adaptador a la tabla de datos que creamos
                        Adaptador.Fill(Datos, "alumnos")
                        'verificar que la matricula existe en la BD, las filas serviran para saber cuantas procedencias hay 
                        'lo convertimos a un entero con Byte 
                        Coincidencias = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' A count of 0 covers both an empty box and an unknown matricula.
                    If Coincidencias <> 0 Then
                        ' hay al menos una coincidencias porque la matricula existe imprimimos los datos en las cajas de texto
                        Matricula_EC02.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC02.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' The machine id "02" ties this log row to the second computer.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "02")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        ' Insert first, then the status update, as for machine 01. A failure stops
                        ' the later steps.
                        Registra.ExecuteNonQuery()
                        instruccion_Estado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " + Nombre.Text, vbInformation, "Aviso")

                    Else
                        'no hay coincidencias
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Cleared after every Enter, found or not.
                Matricula_EC02.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Wake-on-LAN for machine 02. Its hardware address is the only part of the command that
    ''' differs from machine 01.
    ''' </summary>
    Private Sub Menu_Encender_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC02.Click
        Dim Dir As String = "192.168.11.2"
        Dim Sql1 As String
        Sql1 = "wolcmd B0:22:7A:2C:EF:E3 192.168.11.2 255.255.255.0 1"
        'Verificador de Botones
        Dim Encendido As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Encendido = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" + Sql1, AppWinStyle.MinimizedFocus, False, -1)
            Verificar_Encendido_EC02()
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC02()
    End Sub
    ''' <summary>
    ''' Pings Red_EC followed by "2" with a 500 ms timeout and picks the locked or off picture for
    ''' PBEC02.
    ''' </summary>
    Sub Verificar_Encendido_EC02()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "2", 500) Then
            PBEC02.Image = PBECBloqueada.Image
        Else
            PBEC02.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Identical to Verificar_Encendido_EC02, so calling both runs two pings in a row.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC02()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "2", 500) Then
            PBEC02.Image = PBECBloqueada.Image
        Else
            PBEC02.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shutdown for machine 02. The ping result picks the message, and the picture always ends up
    ''' off after the 3 s pause.
    ''' </summary>
    Private Sub Menu_Apagar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC02.Click
        Dim sql2 As String
        sql2 = "shutdown -m \\192.168.11.2 -s"
        Dim Apagar As String = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Apagar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" + sql2, AppWinStyle.MinimizedFocus, False, -1)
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
        ' This pause is only reached after a Yes. A No returns at once.
        Threading.Thread.Sleep(3000)
        PBEC02.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Runs Bloqueo.bat on machine 02 under System in session 1, then shows the locked picture
    ''' after 3 s.
    ''' </summary>
    Private Sub Menu_Bloquear_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC02.Click
        Dim sql3 As String
        sql3 = "psexec -accepteula -i 1 -s \\192.168.11.2 C:\Bloqueo.bat"
        Dim Bloquear As String = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Bloquear = MsgBoxResult.Yes Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.2 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC02.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' The extra pause only delays the return. No state changes after it.
        Threading.Thread.Sleep(3000)

    End Sub

    ''' <summary>
    ''' Restart for machine 02, then a status ping about 6 s later.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC02.Click
        Dim Dir As String = "192.168.11.2"
        Dim Sql4 As String
        Sql4 = "shutdown -m \\192.168.11.2 -r"
        Dim Reiniciar As String = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Reiniciar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C " + Sql4, AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC02.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        ' The ping result decides the final picture, replacing the restarting picture.
        Verificar_Estado_de_Red_EC02()
    End Sub

    ''' <summary>
    ''' Copies the installers to machine 02 and then optionally runs its installer. Because the copy
    ''' is waited on, the second prompt appears only after xcopy ends.
    ''' </summary>
    Private Sub Menu_Instalar_EC02_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC02.Click
        Dim Sql1 As String
        Dim Sql2 As String
        Sql1 = "xcopy \\203.0.113.42\Instaladores \\192.168.11.2\Instaladores\ /s /e /c /k /y /d"
        Sql2 = "C:\Windows\System32\PsExec.exe \\192.168.11.2 C:\Instaladores\Instalar.bat"
        Dim Copiar As String = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Copiar = MsgBoxResult.Yes Then
            ' Wait is True with timeout -1, so this blocks the form until xcopy finishes, however
            ' long it takes.
            Shell("cmd.exe /C " + Sql1, AppWinStyle.MinimizedFocus, True, -1)
            Dim Instalar As String = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Instalar = MsgBoxResult.Yes Then
                Shell("cmd.exe /C " + Sql2, AppWinStyle.MinimizedFocus, False, -1)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    '_________________________________CODIGO PARA EQUIPO 3
    Private Sub Matricula_EC03_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC03.KeyDown
        ' Same as the other Matricula handlers, with id_pc_ec 03 in the status update.
        Dim Cambia_Estado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=03" 'Manda el equipo a estar en reparto
        Dim instruccion_Estado As New MySqlCommand(Cambia_Estado, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Dim Coincidencias As Byte
                Try
                    If Matricula_EC03.Text <> "" Then
                        'Se crea a variable Sql donde concatena las instrucciones para que se pueda comparar las variables del textbox con la tabla alumnos
                        Dim Sql As String
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        'se crea un adaptador se necesita relacionar con la tabla con la conexion

                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        ' The parameter name matches the @matricula placeholder in the SELECT.
                        ' Renaming one without the other breaks the lookup.
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Datos = New DataSet
                        'se agrega el adaptador a la tabla de datos que creamos
                        Adaptador.Fill(Datos, "alumnos")
                        'verificar que la matricula existe en la BD, las filas serviran para saber cuantas procedencias hay 
                        'lo convertimos a un entero con Byte 
                        Coincidencias = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' With one or more rows the registration goes ahead, and with 0 rows only the
                    ' "not found" message is shown.
                    If Coincidencias <> 0 Then
                        ' hay al menos una coincidencias porque la matricula existe imprimimos los datos en las cajas de texto
                        Matricula_EC03.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC03.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' "03" is stored as the machine id of this registration.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "03")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        ' Runs only after the insert succeeds, because an exception jumps straight
                        ' to the Catch.
                        instruccion_Estado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " + Nombre.Text, vbInformation, "Aviso")

                    Else
                        'no hay coincidencias
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Empties the box whether the registration succeeded or not.
                Matricula_EC03.Text = ""
        End Select
    End Sub
    ''' <summary>
    ''' Wake-on-LAN for machine 03. The picture check follows the same two-ping pattern as the other
    ''' machines.
    ''' </summary>
    Private Sub Menu_Encender_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC03.Click
        Dim Dir As String = "192.168.11.3"
        Dim Sql1 As String
        Sql1 = "wolcmd B0:22:7A:2D:87:F6 192.168.11.3 255.255.255.0 1"
        'Verificador de Botones
        Dim Encendido As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Encendido = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" + Sql1, AppWinStyle.MinimizedFocus, False, -1)
            Verificar_Encendido_EC03()
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC03()
    End Sub
    ''' <summary>
    ''' Host is Red_EC followed by "3". A reply within 500 ms shows locked on PBEC03, otherwise off.
    ''' </summary>
    Sub Verificar_Encendido_EC03()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "3", 500) Then
            PBEC03.Image = PBECBloqueada.Image
        Else
            PBEC03.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Same logic as Verificar_Encendido_EC03. It is also used after a restart.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC03()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "3", 500) Then
            PBEC03.Image = PBECBloqueada.Image
        Else
            PBEC03.Image = PBECApagada.Image
        End If
    End Sub

    ''' <summary>
    ''' Shutdown for machine 03, with one ping straight after the command and the off picture forced
    ''' after 3 s.
    ''' </summary>
    Private Sub Menu_Apagar_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC03.Click
        Dim sql2 As String
        sql2 = "shutdown -m \\192.168.11.3 -s"
        Dim Apagar As String = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Apagar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C" + sql2, AppWinStyle.MinimizedFocus, False, -1)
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
        Threading.Thread.Sleep(3000)
        ' Set unconditionally, so the picture shows off even if the ping still got a reply.
        PBEC03.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' Locks machine 03 by running Bloqueo.bat through PsExec. Each Yes blocks the form for two 3 s
    ''' pauses.
    ''' </summary>
    Private Sub Menu_Bloquear_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC03.Click
        Dim sql3 As String
        sql3 = "psexec -accepteula -i 1 -s \\192.168.11.3 C:\Bloqueo.bat"
        Dim Bloquear As String = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Bloquear = MsgBoxResult.Yes Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.3 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC03.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)

    End Sub

    ''' <summary>
    ''' Restart for machine 03, with the picture checked about 6 s after the command.
    ''' </summary>
    Private Sub Menu_Reiniciar_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC03.Click
        Dim Dir As String = "192.168.11.3"
        Dim Sql4 As String
        Sql4 = "shutdown -m \\192.168.11.3 -r"
        Dim Reiniciar As String = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Reiniciar = MsgBoxResult.Yes Then
            Shell("cmd.exe /C " + Sql4, AppWinStyle.MinimizedFocus, False, -1)
            Threading.Thread.Sleep(3000)
            PBEC03.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        ' Gives the machine time to start going down before the final ping.
        Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC03()
    End Sub

    ''' <summary>
    ''' Install flow for machine 03: a waited copy of the installers share, then an unwaited remote
    ''' run of Instalar.bat.
    ''' </summary>
    Private Sub Menu_Instalar_EC03_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC03.Click
        Dim Sql1 As String
        Dim Sql2 As String
        Sql1 = "xcopy \\203.0.113.42\Instaladores \\192.168.11.3\Instaladores\ /s /e /c /k /y /d"
        Sql2 = "C:\Windows\System32\PsExec.exe \\192.168.11.3 C:\Instaladores\Instalar.bat"
        Dim Copiar As String = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Copiar = MsgBoxResult.Yes Then
            ' The /d switch means a repeated copy transfers only files that changed since the last
            ' run.
            Shell("cmd.exe /C " + Sql1, AppWinStyle.MinimizedFocus, True, -1)
            Dim Instalar As String = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Instalar = MsgBoxResult.Yes Then
                Shell("cmd.exe /C " + Sql2, AppWinStyle.MinimizedFocus, False, -1)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub

    '_________________________CODIGO PARA EL EQUIPO 04
    Private Sub Matricula_EC04_KeyDown(sender As Object, e As KeyEventArgs) Handles Matricula_EC04.KeyDown
        ' Registration handler for machine 04. It marks id_pc_ec 04 in pcs_ec once the log row is
        ' written.
        Dim Cambia_Estado As String = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=04" 'Manda el equipo a estar en reparto
        Dim instruccion_Estado As New MySqlCommand(Cambia_Estado, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Dim Coincidencias As Byte
                Try
                    If Matricula_EC04.Text <> "" Then
                        'Se crea a variable Sql donde concatena las instrucciones para que se pueda comparar las variables del textbox con la tabla alumnos
                        Dim Sql As String
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        'se crea un adaptador se necesita relacionar con la tabla con la conexion

                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        ' Binds the text of Matricula_EC04 as the search value.
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        Datos = New DataSet
                        'se agrega el adaptador a la tabla de datos que creamos
                        Adaptador.Fill(Datos, "alumnos")
                        'verificar que la matricula existe en la BD, las filas serviran para saber cuantas procedencias hay 
                        'lo convertimos a un entero con Byte 
                        Coincidencias = Datos.Tables("alumnos").Rows.Count
                    End If
                    ' Found means at least one row. An empty box never queries and falls through
                    ' as not found.
                    If Coincidencias <> 0 Then
                        ' hay al menos una coincidencias porque la matricula existe imprimimos los datos en las cajas de texto
                        Matricula_EC04.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        ' "04" records which computer the student signed in at.
                        Registra.Parameters.AddWithValue("@id_pc_ec", "04")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        ' The insert and then the status update both run on the shared connection,
                        ' in this order.
                        Registra.ExecuteNonQuery()
                        instruccion_Estado.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " + Nombre.Text, vbInformation, "Aviso")

                    Else
                        'no hay coincidencias
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' Any database error from this handler is shown with its message.
                    MsgBox(ex.Message)
                End Try
                ' Resets the box so the next matricula can be typed straight away.
                Matricula_EC04.Text = ""
        End Select
    End Sub

End Class
