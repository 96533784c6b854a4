' Menu handlers on the EC_V31 form send shell commands to the machines at hosts ending in 23 and
' 24. They copy and launch installers, power a machine on, shut it down, restart it or lock it,
' and record student logins in MySQL. Each remote action goes through Shell with cmd.exe, and only
' the installer copy waits for its command to finish. The PBEC24 picture is refreshed by pinging
' the Red_EC setting with "24" appended. The Sleep calls block the form while they wait, and the
' login handler uses the form's Conexion, Adaptador, Datos and Registra members.
Imports MySql.Data.MySqlClient

Partial Public Class EC_V31
    Inherits System.Windows.Forms.Form

#Region "Menu Instalar Configurar EC_V31"

    Private Sub Menu_Instalar_EC23_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC23.Click

        Dim Copiar_instalacion As String : Dim Comando_Instalacion As String

        ' The xcopy switches do the following: /s /e copy subfolders, empty ones included; /c
        ' continues after errors; /k keeps attributes; /y overwrites without asking; /d copies
        ' only files newer than those at the target.
        Copiar_instalacion = "xcopy \\203.0.113.42\Instaladores \\192.168.11.23\Instaladores\ /s /e /c /k /y /d"
        ' The batch path is resolved on the remote machine, so the install step expects the copied
        ' files to be at C:\Instaladores on that machine.
        Comando_Instalacion = "C:\Windows\System32\PsExec.exe \\192.168.11.23 C:\Instaladores\Instalar.bat"

        Dim Copiar As String
        ' MsgBox returns a MsgBoxResult that is held in a String and compared with vbYes. The
        ' third argument is only the dialog title.
        Copiar = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Copiar = vbYes Then
            ''------------------------------Realiza la Copia los Archivos-------------------------------------
            Shell("cmd.exe /C " & Copiar_instalacion, AppWinStyle.MinimizedFocus, True)
            ''------------------------------------------------------------------------------------------------
            Dim Instalar As String
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Instalar = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Instalar = vbYes Then
                ''---------------------------Realiza la Instalacion de la Aplicaciones-----------------------------
                Shell("cmd.exe /C " & Comando_Instalacion, AppWinStyle.MinimizedFocus)
                ''------------------------------------------------------------------------------------------------
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub

#End Region

#Region "Menu Leer EC_V31"

    ''' <summary>
    ''' Only Enter is handled. Each Enter looks up the typed matricula. On a match it writes one
    ''' registros_ec row for machine 24 and sets that machine's id_estado_pc to 2. The box is
    ''' cleared afterwards whether the lookup matched, missed or threw.
    ''' </summary>
    Private Sub Matricula_EC24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC24.KeyDown
        Dim Ingreso As String
        Dim Ocupado As String

        ' The command is prepared before the key is checked but runs only after the login row has
        ' been inserted, so a failed insert leaves the machine's state unchanged.
        Ocupado = "UPDATE pcs_ec SET id_estado_pc=2 WHERE id_pc_ec=24"
        Dim comando As New MySqlCommand(Ocupado, Conexion)
        ' Contador starts at 0, so an empty box skips the query and falls through to the not-found
        ' message. As a Byte it overflows past 255 rows, and the Catch reports that as an error.
        Dim Contador As Byte
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    If Matricula_EC24.Text <> "" Then
                        Ingreso = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        ' The adapter opens Conexion for the fill if it is closed and then closes
                        ' it again. The ExecuteNonQuery calls below do not do this and need
                        ' Conexion already open.
                        Adaptador = New MySqlDataAdapter(Ingreso, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC24.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Contador = Datos.Tables("alumnos").Rows.Count
                    End If
                    If Contador <> 0 Then
                        ' Replaces the typed text with the value stored in alumnos, and that
                        ' stored value is what the insert records.
                        Matricula_EC24.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")

                        ''-----------------Registra ---Entrada---Salida----24-----En la Base de Datos------------------------------------------------
                        Registra = New MySqlCommand("INSERT INTO registros_ec(matricula,hora_entrada,hora_salida,id_pc_ec)" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc_ec)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC24.Text)
                        ' Entry and exit both get the current time. Nothing in this handler sets a
                        ' later exit time.
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_ec", "24")

                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                        Registra.ExecuteNonQuery()
                        comando.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, vbInformation, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Matricula_EC24.Text = ""
        End Select
    End Sub

#End Region

#Region "Menu Navegacion EC_V31"

    ''' <summary>
    ''' Sends a wake-on-LAN packet through wolcmd, passing the MAC, the host, the mask and a
    ''' trailing argument. It then pings to set the picture.
    ''' </summary>
    Private Sub Menu_Encender_EC24_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC24.Click

        Dim Comando_wol As String
        Dim Host_EC24 As String = "192.168.11.24"
        Comando_wol = "wolcmd A4:1F:72:88:C8:06 192.168.11.24 255.255.255.0 1"
        Dim Encender As String
        Encender = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Encender = vbYes Then
            ''---------------------------Enciende el  la Maquina Virtual-----------------------------
            Shell("cmd.exe /C" & Comando_wol, AppWinStyle.MinimizedFocus)
            ''--------------------------------------------------------------------------------------------
            Verificar_Encendido_EC24()
        Else
            Exit Sub
        End If
        ' Runs only after Yes and repeats the same check as Verificar_Encendido_EC24. Because
        ' Shell did not wait, both pings happen as soon as wolcmd is launched, not after the
        ' machine has booted.
        Verificar_Estado_de_Red_EC24()
    End Sub

    ''' <summary>
    ''' A host that answers within 500 ms shows the locked picture, and a silent one shows off. The
    ''' address is the Red_EC setting with "24" appended, so the setting must hold everything before
    ''' that last part.
    ''' </summary>
    Public Sub Verificar_Encendido_EC24()

        If My.Computer.Network.Ping(My.Settings.Red_EC & "24", 500) = True Then
            PBEC24.Image = PBECBloqueada.Image
        Else
            PBEC24.Image = PBECApagada.Image
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the same ping-and-picture logic as Verificar_Encendido_EC24. The restart and power-on
    ''' handlers call this one last.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC24()
        ''Realiza la Verificacion si Responde al Ping
        If My.Computer.Network.Ping(My.Settings.Red_EC & "24", 500) = True Then
            PBEC24.Image = PBECBloqueada.Image
        Else
            PBEC24.Image = PBECApagada.Image
            Exit Sub
        End If
    End Sub

    Private Sub Menu_Apagar_EC24_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC24.Click

        Dim Comando_OFF As String
        ' -s requests a shutdown. No /t is given, so the default countdown of shutdown applies.
        Comando_OFF = "shutdown -m \\192.168.11.24 -s"
        Dim Apagar As String

        Apagar = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Apagar = vbYes Then
            ''---------------------------Apaga el  la Maquina Virtual-----------------------------
            Shell("cmd.exe /C" & Comando_OFF, AppWinStyle.MinimizedFocus)
            PBEC24.Image = PBECApagando1.Image
            ''--------------------------------------------------------------------------------------------
            If My.Computer.Network.Ping(My.Settings.Red_EC & "24", 500) = True Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC24.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        ' Reached only after Yes. Sleep blocks the form for three seconds, and then the off
        ' picture is set whatever the ping reported.
        Threading.Thread.Sleep(3000)
        PBEC24.Image = PBECApagada.Image
    End Sub

    ''' <summary>
    ''' PsExec runs C:\Bloqueo.bat on the remote machine. -accepteula skips the licence prompt, -i 1
    ''' makes it interactive in session 1, and -s runs it as SYSTEM. The Shell call repeats the text
    ''' of Bloqueo literally.
    ''' </summary>
    Private Sub Menu_Bloquear_EC24_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC24.Click

        Dim Bloqueo As String
        Bloqueo = "psexec -accepteula -i 1 -s \\192.168.11.24 C:\Bloqueo.bat"
        Dim Bloquear As String

        Bloquear = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Bloquear = vbYes Then
            ''---------------------------Bloquea el  la Maquina Virtual-----------------------------
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.24 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            ' The locked picture is set after a fixed wait, not after checking the machine. With
            ' the second Sleep at the end, the form stays blocked for six seconds in total.
            Threading.Thread.Sleep(3000)
            PBEC24.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
    End Sub

    Private Sub Menu_Reiniciar_EC24_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC24.Click
        Dim Comando_reiniciar As String
        Dim Host_EC24 As String = "192.168.11.24"
        ' -r requests a restart, with the default countdown.
        Comando_reiniciar = "shutdown -m \\192.168.11.24 -r"

        Dim Reiniciar As String
        Reiniciar = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Reiniciar = vbYes Then
            ''---------------------------Reinicia el  la Maquina Virtual-----------------------------
            Shell("cmd.exe /C " & Comando_reiniciar, AppWinStyle.MinimizedFocus)

            ' The restarting picture appears after three seconds and is replaced by the ping
            ' result three seconds later. A machine still booting then shows as off, and one that
            ' answers shows as locked.
            Threading.Thread.Sleep(3000)
            PBEC24.Image = PBECReiniciando.Image
            ''--------------------------------------------------------------------------------------------

        Else
            Exit Sub
        End If
        Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC24()
    End Sub

#End Region

#Region "Menu Instalar Configurar EC_V31"

    ''' <summary>
    ''' Runs the same copy-then-install sequence as Menu_Instalar_EC23_Click, aimed at host 24.
    ''' </summary>
    Private Sub Menu_Instalar_EC24_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC24.Click

        Dim Copiar_instalacion As String : Dim Comando_Instalacion As String

        Copiar_instalacion = "xcopy \\203.0.113.42\Instaladores \\192.168.11.24\Instaladores\ /s /e /c /k /y /d"
        Comando_Instalacion = "C:\Windows\System32\PsExec.exe \\192.168.11.24 C:\Instaladores\Instalar.bat"

        Dim Copiar As String
        Copiar = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Copiar = vbYes Then
            ''------------------------------Realiza la Copia los Archivos-------------------------------------
            Shell("cmd.exe /C " & Copiar_instalacion, AppWinStyle.MinimizedFocus, True)
            ''------------------------------------------------------------------------------------------------
            Dim Instalar As String
            Instalar = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Instalar = vbYes Then
                ''---------------------------Realiza la Instalacion de la Aplicaciones-----------------------------
                Shell("cmd.exe /C " & Comando_Instalacion, AppWinStyle.MinimizedFocus)
                ''------------------------------------------------------------------------------------------------
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If


    End Sub

#End Region

End Class
