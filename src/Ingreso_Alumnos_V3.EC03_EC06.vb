' Runs a lab of networked PCs from one form. For each machine there is a section that can lock it,
' restart it, power it on or off, or push an installer to it, by shelling out to cmd.exe with
' psexec, shutdown, wolcmd or xcopy. The same section registers a student's entry at that machine.
' Every action first asks a Yes/No question, then sets that machine's PictureBox (PBEC03 to
' PBEC06) to the image of one of the shared state pictures, such as PBECBloqueada or PBECApagada.
' Machine state is read back through per-machine Verificar_ methods that use
' My.Computer.Network.Ping. Student entry writes registros and pcs_lc rows through the form's
' MySQL connection Conexion.
Imports MySql.Data.MySqlClient
Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    '************************************ Secciones Equipos****************************************************
    'EC03
    Private Sub Menu_Bloquear_EC03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC03.Click
        Dim Comando = "psexec -accepteula -i 1 -s \\192.168.11.3 C:\Bloqueo.bat"
        Dim Forma As String
        ' Any answer but Yes leaves the handler without running a command or changing the picture.
        Forma = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            ' psexec runs the batch file on the remote machine under the SYSTEM account (-s) in
            ' interactive session 1 (-i 1), and -accepteula skips its licence prompt. Shell does
            ' not wait, so the remote command may still be running when the next line starts.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\192.168.11.3 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            ' The picture turns Bloqueada after the 3 s pause whatever the batch did, since no
            ' exit status is read.
            PBEC03.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' This second pause holds the handler, and with it the form, so a Yes answer keeps the
        ' form busy for about six seconds in all.
        System.Threading.Thread.Sleep(3000)
    End Sub
    Private Sub Menu_Reiniciar_EC03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC03.Click
        ' The ping address is the Red_EC setting with the machine digit appended. It is used only
        ' for the check at the end, while the restart target is written into Comando.
        Dim IP_EC03 = My.Settings.Red_EC & "3"
        Dim Comando = "shutdown -m \\192.168.11.3 -r"
        Dim Forma As String
        Forma = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            ' shutdown -m names the remote machine and -r asks for a restart. Shell returns at
            ' once, without waiting for the command.
            Shell("cmd.exe /C " & Comando, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC03.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        ' After both 3 s pauses the ping sets the final picture: no reply gives Apagada, a reply
        ' gives Bloqueada.
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC03(IP_EC03)
    End Sub
    Private Sub Menu_Instalar_EC03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC03.Click
        ' The xcopy switches work as follows: /s and /e copy subfolders, including empty ones. /c
        ' goes on past errors. /k keeps attributes. /y overwrites without asking. /d copies only
        ' files newer than those already on the target.
        Dim Comando_1 = "xcopy \\EC20\Instaladores \\192.168.11.3\Instaladores\ /s /e /c /k /y /d"
        ' The batch path in this command is resolved on the target machine, because psexec runs it
        ' there.
        Dim Comando_2 = "C:\Windows\System32\PsExec.exe \\192.168.11.3 C:\Instaladores\Instalar.bat"
        Dim Forma_1 As String
        Dim Forma_2 As String
        Forma_1 = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Forma_1 = vbYes Then
            Shell("cmd.exe /C " & Comando_1, AppWinStyle.MinimizedFocus, True)
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Forma_2 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Forma_2 = vbYes Then
                ' Shell does not wait for this call, so the handler returns while the install may
                ' still be running.
                Shell("cmd.exe /C " & Comando_2, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
    'Ec04
    Private Sub Matricula_EC04_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC04.KeyDown
        Dim Sql As String
        Dim SCA As String
        Dim BD As MySqlCommand
        ' The state update is built before the key is checked, but it runs only after the
        ' registros insert succeeds.
        SCA = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=04"
        BD = New MySqlCommand(SCA, Conexion)
        Dim Ent As Byte
        ' Only Enter does anything; any other key falls through the Select with no database work
        ' and leaves the box untouched.
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' With an empty box the lookup is skipped and Ent keeps its default 0, so the
                    ' user sees "Matricula no encontrada".
                    If Matricula_EC04.Text <> "" Then
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        ' Adaptador and Datos are form members, not locals. Every lookup replaces
                        ' them, so afterwards they hold the last student found from any machine's
                        ' box.
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Ent = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If Ent <> 0 Then
                        ' The box is set to the ID as stored in alumnos, and that stored value,
                        ' not the typed text, goes into the registros row.
                        Matricula_EC04.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        ' vbCr only puts whitespace between the column list and VALUES.
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC04.Text)
                        ' hora_entrada is the clock of the computer running this form at the
                        ' moment the row is built.
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "04")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        ' The insert runs before the state update. If the insert throws, the catch
                        ' shows the error text and pcs_lc is left unchanged.
                        Registra.ExecuteNonQuery()
                        BD.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch errores As Exception
                    MsgBox(errores.Message)
                End Try
                ' The box is cleared after every Enter, whether the student was found, not found,
                ' or an error occurred.
                Matricula_EC04.Text = ""
        End Select
    End Sub
    Private Sub Menu_Encender_EC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC04.Click
        Dim IP_EC04 = My.Settings.Red_EC & "4"
        ' wolcmd sends a Wake-on-LAN packet to the machine's hardware address. Shell returns at
        ' once, so the pings below run while the machine may still be starting.
        Dim Comando = "wolcmd A4:1F:72:87:BC:9B 192.168.11.4 255.255.255.0 1"
        Dim Forma As String
        Forma = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            ' Verificar_Encendido ends with the Encendiendo picture, and Verificar_Estado_de_Red
            ' right after replaces it with the ping result. The final picture is therefore Apagada
            ' or Bloqueada.
            Verificar_Encendido_EC04(IP_EC04)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC04(IP_EC04)
    End Sub

    Public Sub Verificar_Encendido_EC04(ByVal IP_EC04 As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        ' When no network is available, the critical message replaces the check and the picture
        ' keeps its current image.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' If Ping throws, execution resumes with Estado still False, which selects Apagada.
        On Error Resume Next
        Estado = My.Computer.Network.Ping(IP_EC04)
        ' The 500 ms sleep runs after the ping and is not its timeout; the one-argument Ping uses
        ' its own default timeout.
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC04.Image = PBECApagada.Image
        Else
            PBEC04.Image = PBECBloqueada.Image
        End If
        ' Whatever the ping branch chose, this line leaves the picture as Encendiendo.
        Me.PBEC04.Image = PBECEncendiendo.Image
    End Sub
    ''' <summary>
    ''' This is the same check as Verificar_Encendido_EC04, but here the ping result is the final
    ''' picture: no reply or a thrown ping gives Apagada, a reply gives Bloqueada.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC04(ByVal IP As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next
        Estado = My.Computer.Network.Ping(IP)
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC04.Image = PBECApagada.Image
        Else
            PBEC04.Image = PBECBloqueada.Image
        End If
    End Sub
    Private Sub Menu_Apagar_EC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC04.Click
        ' The shutdown targets the machine by name, while the ping below uses the Red_EC address.
        Dim Comando = "shutdown -m \\ec04 -s"
        Dim Forma As String
        Forma = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            PBEC04.Image = PBECApagando1.Image
            ' The ping uses a 500 ms timeout right after Shell returns. A machine that is still up
            ' answers and only a message is shown; no reply switches the picture to Apagada at
            ' once.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "4", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC04.Image = PBECApagada.Image
            End If

        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' After 3 more seconds the picture is Apagada on every Yes path, whether the ping answered
        ' or not.
        PBEC04.Image = PBECApagada.Image
    End Sub
    Private Sub Menu_Bloquear_EC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC04.Click
        Dim Comando = "psexec -accepteula -i 1 -s \\EC04 C:\Bloqueo.bat"
        Dim Forma As String
        Forma = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            ' This is the same lock flow as EC03, with the machine addressed by name: the picture
            ' turns Bloqueada after 3 s, then a further 3 s pause follows.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC04 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC04.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
    End Sub
    Private Sub Menu_Reiniciar_EC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC04.Click
        Dim IP_EC04 = My.Settings.Red_EC & "4"
        ' This is the same restart flow as EC03, by machine name: about six seconds of pauses,
        ' then the ping check sets Apagada or Bloqueada.
        Dim Comando = "shutdown -m \\ec04 -r"
        Dim Forma As String
        Forma = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C " & Comando, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC04.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC04(IP_EC04)

    End Sub
    Private Sub Menu_Instalar_EC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC04.Click
        Dim Comando_1 = "xcopy \\EC20\Instaladores \\EC04\Instaladores\ /s /e /c /k /y /d"
        Dim Comando_2 = "C:\Windows\System32\PsExec.exe \\EC04 C:\Instaladores\Instalar.bat"
        Dim Forma_1 As String
        Dim Forma_2 As String
        Forma_1 = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Forma_1 = vbYes Then
            ' The exit code of xcopy is not read, so the install prompt appears after the copy
            ' ends even if some files failed under /c.
            Shell("cmd.exe /C " & Comando_1, AppWinStyle.MinimizedFocus, True)
            Forma_2 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Forma_2 = vbYes Then
                Shell("cmd.exe /C " & Comando_2, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
    'EC05
    Private Sub Matricula_EC05_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC05.KeyDown
        Dim Sql As String
        Dim SCA As String
        Dim BD As MySqlCommand
        ' The WHERE clause uses this box's machine number as a literal, while the insert below
        ' passes the same number as the text "05".
        SCA = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=05"
        BD = New MySqlCommand(SCA, Conexion)
        Dim Ent As Byte
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' An empty box skips the lookup, so Ent stays 0 and the not-found message is
                    ' shown.
                    If Matricula_EC05.Text <> "" Then
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC05.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Ent = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If Ent <> 0 Then
                        ' The ID stored in alumnos replaces the typed text and is what the
                        ' registros row receives.
                        Matricula_EC05.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC05.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "05")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        ' Insert first, then the pcs_lc state change; an error in either goes to
                        ' the catch.
                        Registra.ExecuteNonQuery()
                        BD.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch errores As Exception
                    MsgBox(errores.Message)
                End Try
                ' The box is cleared after every Enter, found or not.
                Matricula_EC05.Text = ""
        End Select
    End Sub
    Private Sub Menu_Encender_EC05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC05.Click
        Dim IP_EC05 = My.Settings.Red_EC & "5"
        ' Shell returns once the Wake-on-LAN packet command is launched; it does not wait for the
        ' machine to come up.
        Dim Comando = "wolcmd A4:1F:72:88:CF:8F 192.168.11.5 255.255.255.0 1"
        Dim Forma As String
        Forma = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            ' The Encendiendo picture set here is replaced straight away by the ping result from
            ' Verificar_Estado_de_Red_EC05.
            Verificar_Encendido_EC05(IP_EC05)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC05(IP_EC05)
    End Sub
    Public Sub Verificar_Encendido_EC05(ByVal IP_EC05 As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' A thrown ping leaves Estado False, so the branch below shows Apagada.
        On Error Resume Next
        Estado = My.Computer.Network.Ping(IP_EC05)
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC05.Image = PBECApagada.Image
        Else
            PBEC05.Image = PBECBloqueada.Image
        End If
        ' Both branches above are overwritten here, so this call always ends on Encendiendo.
        Me.PBEC05.Image = PBECEncendiendo.Image
    End Sub
    Public Sub Verificar_Estado_de_Red_EC05(ByVal IP As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' With errors resumed, a failed ping counts as no reply, which gives the Apagada picture.
        On Error Resume Next
        Estado = My.Computer.Network.Ping(IP)
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC05.Image = PBECApagada.Image
        Else
            PBEC05.Image = PBECBloqueada.Image
        End If
    End Sub
    Private Sub Menu_Apagar_EC05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC05.Click
        Dim Comando = "shutdown -m \\ec05 -s"
        Dim Forma As String
        Forma = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            PBEC05.Image = PBECApagando1.Image
            ' The ping uses a 500 ms timeout: a reply only shows a message, while no reply
            ' switches the picture to Apagada at once.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "05", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC05.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' After 3 s the picture becomes Apagada on every Yes path.
        PBEC05.Image = PBECApagada.Image
    End Sub
    Private Sub Menu_Bloquear_EC05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC05.Click
        Dim Comando = "psexec -accepteula -i 1 -s \\EC05 C:\Bloqueo.bat"
        Dim Forma As String
        Forma = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            ' psexec runs the lock batch as SYSTEM in session 1. The picture changes after 3 s
            ' without any check of the result.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC05 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC05.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
    End Sub
    Private Sub Menu_Reiniciar_EC05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC05.Click
        Dim IP_EC05 = My.Settings.Red_EC & "5"
        Dim Comando = "shutdown -m \\ec05 -r"
        Dim Forma As String
        Forma = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C " & Comando, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            ' Reiniciando is shown between the two 3 s pauses; then Verificar_Estado_de_Red_EC05
            ' replaces it with Apagada or Bloqueada.
            PBEC05.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC05(IP_EC05)
    End Sub
    Private Sub Menu_Instalar_EC05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC05.Click
        Dim Comando_1 = "xcopy \\EC20\Instaladores \\EC05\Instaladores\ /s /e /c /k /y /d"
        Dim Comando_2 = "C:\Windows\System32\PsExec.exe \\EC05 C:\Instaladores\Instalar.bat"
        Dim Forma_1 As String
        Dim Forma_2 As String
        Forma_1 = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")
        If Forma_1 = vbYes Then
            ' This Shell call waits for xcopy; declining the next prompt leaves the copied files
            ' in place without installing.
            Shell("cmd.exe /C " & Comando_1, AppWinStyle.MinimizedFocus, True)
            Forma_2 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Forma_2 = vbYes Then
                Shell("cmd.exe /C " & Comando_2, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
    'EC06
    Private Sub Matricula_EC06_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC06.KeyDown
        Dim Sql As String
        Dim SCA As String
        Dim BD As MySqlCommand
        ' The machine number is a literal in this UPDATE and again in the insert below, so a new
        ' section must change both.
        SCA = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=06"
        BD = New MySqlCommand(SCA, Conexion)
        Dim Ent As Byte
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' If the box is empty, Ent stays 0 and the user sees the not-found message.
                    If Matricula_EC06.Text <> "" Then
                        Sql = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Sql, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC06.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Ent = Datos.Tables("alumnos").Rows.Count()
                    End If

                    If Ent <> 0 Then
                        Matricula_EC06.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC06.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        ' The id_pc_lc value stored with the entry names this machine, and it must
                        ' match the WHERE clause of the UPDATE above.
                        Registra.Parameters.AddWithValue("@id_pc_lc", "06")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        Registra.ExecuteNonQuery()
                        ' The state update runs only after the insert has succeeded; a failed
                        ' insert skips it through the catch.
                        BD.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch errores As Exception
                    MsgBox(errores.Message)
                End Try
                ' The box is cleared after every Enter, including after an error.
                Matricula_EC06.Text = ""
        End Select
    End Sub
    Private Sub Menu_Encender_EC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC06.Click
        Dim IP_EC06 = My.Settings.Red_EC & "6"
        ' wolcmd sends the Wake-on-LAN packet; nothing here waits for the machine to start before
        ' the pings.
        Dim Comando = "wolcmd A4:1F:72:88:C8:06 192.168.11.6 255.255.255.0 1"
        Dim Forma As String
        Forma = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            ' The picture passes through Encendiendo and then takes the ping result from
            ' Verificar_Estado_de_Red_EC06.
            Verificar_Encendido_EC06(IP_EC06)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC06(IP_EC06)
    End Sub
    Public Sub Verificar_Encendido_EC06(ByVal IP_EC06 As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next
        ' With On Error Resume Next a ping exception leaves Estado False, which selects Apagada.
        Estado = My.Computer.Network.Ping(IP_EC06)
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC06.Image = PBECApagada.Image
        Else
            PBEC06.Image = PBECBloqueada.Image
        End If
        ' This final assignment leaves the picture as Encendiendo whichever branch ran.
        Me.PBEC06.Image = PBECEncendiendo.Image
    End Sub
    Public Sub Verificar_Estado_de_Red_EC06(ByVal IP As String)
        Dim Estado As Boolean
        Dim Tiempo As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next
        ' No reply or a thrown ping shows Apagada; a reply shows Bloqueada.
        Estado = My.Computer.Network.Ping(IP)
        System.Threading.Thread.Sleep(Tiempo)
        If Estado = False Then
            PBEC06.Image = PBECApagada.Image
        Else
            PBEC06.Image = PBECBloqueada.Image
        End If
    End Sub
    Private Sub Menu_Apagar_EC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC06.Click
        Dim Comando = "shutdown -m \\ec06 -s"
        Dim Forma As String
        Forma = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Forma = vbYes Then
            Shell("cmd.exe /C" & Comando, AppWinStyle.MinimizedFocus)
            PBEC06.Image = PBECApagando1.Image
            ' The ping uses a 500 ms timeout right after the shutdown is launched, so a machine
            ' still shutting down can answer and only a message is shown.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "6", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC06.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' After 3 s the picture is Apagada whatever the ping said.
        PBEC06.Image = PBECApagada.Image
    End Sub
End Class
