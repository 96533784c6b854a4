' Manages lab workstations from a WinForms check-in form. For some stations, pressing Enter in a
' matricula box records a student's entry in MySQL. Context-menu handlers wake stations with
' wolcmd, shut them down or restart them with shutdown -m, and lock them or run an installer
' through psexec. Each menu action asks Yes/No, runs an external command through Shell, and then
' shows the expected state by copying an image from one of the PBEC template picture boxes into
' that station's picture box. Per-station ping methods choose between the off and locked images,
' and the power-on and restart handlers call them as their last step.
Imports System.Data.Odbc
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Runtime.InteropServices


Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form



    'SECCION EC11
    Private Sub Menu_Reinicar_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reinicar_EC11.Click
        Dim IP_EC11 As String
        Dim Reiniciar_EC11 As String
        Dim respuesta As String
        ' Red_EC from settings is a text prefix with the station number appended, so the setting
        ' must end exactly where the host number goes. The result is used only for the final
        ' status ping.
        IP_EC11 = My.Settings.Red_EC & "11"
        ' shutdown -m targets the remote machine by its network name; -r asks it to restart rather
        ' than power off.
        Reiniciar_EC11 = "shutdown -m \\ec11 -r"

        ' MsgBox returns a MsgBoxResult, which is kept in a String and compared with vbYes. Any
        ' answer other than Yes leaves the handler without running anything.
        respuesta = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' Shell returns as soon as cmd starts, so nothing here learns whether shutdown
            ' succeeded. The pause and the restarting picture happen regardless of the outcome.
            Shell("cmd.exe /C " & Reiniciar_EC11, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC11.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        ' With the earlier pause, the status check starts about 6 s after the command.
        ' Thread.Sleep blocks the UI thread, so the form does not repaint or respond meanwhile.
        System.Threading.Thread.Sleep(3000)
        ' Hands the composed address to the EC11 status check.
        Verificar_Estado_de_Red_EC11(IP_EC11)
    End Sub


    Private Sub Menu_Instalar_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC11.Click
        Dim Copia_de_Archivos_EC11 As String
        ' xcopy switches: /s /e copy subfolders, including empty ones; /c continues after errors;
        ' /k keeps attributes; /y overwrites without asking; /d copies only files newer than those
        ' already at the destination. The source share is on EC20.
        Copia_de_Archivos_EC11 = "xcopy \\EC20\Instaladores \\EC11\Instaladores\ /s /e /c /k /y /d"
        Dim Instalar_EC11 As String
        ' The batch path is resolved on EC11 itself, not on this computer.
        Instalar_EC11 = "C:\Windows\System32\PsExec.exe \\EC11 C:\Instaladores\Instalar.bat"

        Dim respuesta As String
        respuesta = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")

        If respuesta = vbYes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Copia_de_Archivos_EC11, AppWinStyle.MinimizedFocus, True)

            ' Declining here after a copy leaves the copied files in place without installing
            ' them.
            respuesta = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")

            If respuesta = vbYes Then
                ' Not waited on: the handler returns while PsExec may still be running, and its
                ' result is not read.
                Shell("cmd.exe /C " & Instalar_EC11, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If

        Else
            Exit Sub
        End If
    End Sub


    'SECCION EC12
    Private Sub Matricula_EC12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC12.KeyDown
        ' The command is built on every key press but runs only after a successful insert. It sets
        ' station 12's pcs_lc row to state 2. The same station number appears in the @id_pc_lc
        ' value below, and the two must agree.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=12"
        Dim COMANDO_ASIGNACION As New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        Dim Consultar As String
        Dim Total_Registros As Byte
        ' KeyData includes modifier keys, so only a plain Enter triggers the check-in. Shift+Enter
        ' or any other key does nothing.
        Select Case e.KeyData
            Case Keys.Enter

                Try
                    ' With an empty box the query is skipped and Total_Registros keeps its default
                    ' of 0, so the user sees the not-found message.
                    If Matricula_EC12.Text <> "" Then
                        Consultar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        ' The matricula is passed as a parameter, not concatenated into the SQL.
                        ' Adaptador and Datos belong to the form and are replaced on every lookup,
                        ' so afterwards they hold only the last search.
                        Adaptador = New MySqlDataAdapter(Consultar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC12.Text)
                        Datos = New DataSet
                        ' Fill opens Conexion itself if it is closed and restores its state
                        ' afterwards. ExecuteNonQuery below does not, so Conexion must already be
                        ' open.
                        Adaptador.Fill(Datos, "alumnos")
                        Total_Registros = Datos.Tables("alumnos").Rows.Count
                    End If

                    If Total_Registros <> 0 Then
                        ' The typed text is replaced with the value stored in alumnos, so
                        ' registros receives the database's form of the matricula. If several rows
                        ' match, only the first is used.
                        Matricula_EC12.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr _
                                                  & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC12.Text)
                        ' DateTime.Now is this computer's local clock, not the database server's
                        ' time.
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "12")

                        ' The name goes into the shared Nombre label before the writes, so it
                        ' stays shown even if the insert throws.
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")

                        ' The entry row is inserted first, and the station state changes only if
                        ' that insert did not throw. A failure in the update leaves the entry row
                        ' in place.
                        Registra.ExecuteNonQuery()
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    ' Any failure is reported only by its message; earlier writes are not undone.
                    MsgBox(ex.Message)
                End Try
                ' Runs after the Try on every Enter, whether or not it succeeded, so the box is
                ' empty for the next student.
                Matricula_EC12.Text = ""
        End Select
    End Sub

    Private Sub Menu_Encender_EC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC12.Click
        Dim IP_EC12 As String
        Dim Encender_EC12 As String
        Dim respuesta As String
        IP_EC12 = My.Settings.Red_EC & "12"
        ' wolcmd receives the station's MAC address, IP, subnet mask and port as fixed text. These
        ' are separate from the Red_EC setting used for the pings.
        Encender_EC12 = "wolcmd  A4:1F:72:87:B9:79 192.168.11.12 255.255.255.0 1"

        respuesta = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' Shell does not wait, so the checks below start right after the wake-up packet is
            ' sent.
            Shell("cmd.exe /C" & Encender_EC12, AppWinStyle.MinimizedFocus)
            ' Two checks follow. The first ends by showing the starting-up picture. The second
            ' pings again and sets off or locked. A station still booting a second or so later
            ' fails that second ping and is shown as off.
            Verificar_Encendido_EC12(IP_EC12)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC12(IP_EC12)
    End Sub

    ''' <summary>
    ''' Pings the station once and pauses 500 ms. If the local network is unavailable it only shows
    ''' a message and leaves the picture unchanged. Otherwise the last assignment leaves PBEC12
    ''' showing the starting-up picture, whatever the ping returned.
    ''' </summary>
    Public Sub Verificar_Encendido_EC12(ByVal IP_EC12 As String)
        Dim Conectado As Boolean
        Dim Sesion As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' From here on an exception from Ping, such as an unresolvable name, is ignored and
        ' Conectado keeps its default False.
        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP_EC12)
        System.Threading.Thread.Sleep(Sesion)

        If Conectado = False Then
            PBEC12.Image = PBECApagada.Image
        Else
            PBEC12.Image = PBECBloqueada.Image
        End If

        PBEC12.Image = PBECEncendiendo.Image
    End Sub

    ''' <summary>
    ''' Sets PBEC12 from a single ping: a reply shows the locked picture and no reply shows the off
    ''' picture.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC12(ByVal IP As String)
        Dim Conectado As Boolean
        Dim Sesion As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' A Ping error is skipped with Conectado still False, so an unreachable or unresolvable
        ' address is displayed as off.
        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP)
        ' Ping has already returned here; the pause only delays the picture change.
        System.Threading.Thread.Sleep(Sesion)
        If Conectado = False Then
            PBEC12.Image = PBECApagada.Image
        Else
            PBEC12.Image = PBECBloqueada.Image
        End If
    End Sub

    Private Sub Menu_Apagar_EC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC12.Click
        Dim Apagar_EC12 As String
        Dim respuesta As String

        Apagar_EC12 = "shutdown -m \\ec12 -s"
        respuesta = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C" & Apagar_EC12, AppWinStyle.MinimizedFocus)
            PBEC12.Image = PBECApagando1.Image
            ' Pings with a 500 ms timeout immediately after the shutdown command starts, so a
            ' machine that is still shutting down normally replies. A reply only produces a
            ' message.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "12", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC12.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' Whatever the ping said, after 3 s the picture becomes off with no further check.
        PBEC12.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC12.Click
        Dim Archivo_Bloqueo_EC12 As String
        Dim respuesta As String
        ' For psexec, -i 1 runs the batch interactively in session 1 of the remote machine, -s
        ' runs it as the local system account, and -accepteula skips the licence prompt.
        Archivo_Bloqueo_EC12 = "psexec -accepteula -i 1 -s \\EC12 C:\Bloqueo.bat"

        respuesta = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' The locked picture appears 3 s after launch whether or not the batch ran; PsExec's
            ' exit code is not read.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC12 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC12.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' This pause comes after the picture change and adds 3 s during which the form does not
        ' respond.
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub Menu_Reiniciar_EC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC12.Click
        Dim IP_EC12 As String
        Dim Reiniciar_EC12 As String
        Dim respuesta As String

        IP_EC12 = My.Settings.Red_EC & "12"
        Reiniciar_EC12 = "shutdown -m \\ec12 -r"
        respuesta = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' Same sequence as EC11: restarting picture after 3 s, then a ping check 3 s later
            ' that shows off or locked.
            Shell("cmd.exe /C " & Reiniciar_EC12, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC12.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC12(IP_EC12)
    End Sub

    Private Sub Menu_Instalar_EC12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC12.Click
        Dim Copia_de_Archivos_EC12 As String
        Copia_de_Archivos_EC12 = "xcopy \\EC20\Instaladores \\EC12\Instaladores\ /s /e /c /k /y /d"

        Dim Instalar_EC12 As String
        Instalar_EC12 = "C:\Windows\System32\PsExec.exe \\EC12 C:\Instaladores\Instalar.bat"

        Dim respuesta As String
        respuesta = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")

        If respuesta = vbYes Then
            ' The third Shell argument makes this call wait for xcopy, so the install question
            ' appears only after the copy ends.
            Shell("cmd.exe /C " & Copia_de_Archivos_EC12, AppWinStyle.MinimizedFocus, True)
            respuesta = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")

            If respuesta = vbYes Then
                Shell("cmd.exe /C " & Instalar_EC12, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If

        Else
            Exit Sub
        End If
    End Sub


    'SECCION EC17
    Private Sub Matricula_EC17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC17.KeyDown
        ' Same check-in flow as station 12. The number 17 appears in both the pcs_lc update and
        ' the @id_pc_lc value.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=17"
        Dim COMANDO_ASIGNACION As New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        Dim Consultar As String
        Dim Total_Registros As Byte

        Select Case e.KeyData
            Case Keys.Enter

                Try
                    ' An empty box skips the lookup. Total_Registros then stays 0 and the user
                    ' sees the not-found message.
                    If Matricula_EC17.Text <> "" Then
                        Consultar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Consultar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC17.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Total_Registros = Datos.Tables("alumnos").Rows.Count
                    End If

                    If Total_Registros <> 0 Then
                        ' Overwrites the typed text with the stored matricula from the first
                        ' matching row before it is inserted.
                        Matricula_EC17.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr _
                                                  & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC17.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "17")

                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")

                        ' Needs Conexion open. If this insert throws, the state update on the next
                        ' line does not run.
                        Registra.ExecuteNonQuery()
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' Cleared after both success and failure, ready for the next entry.
                Matricula_EC17.Text = ""
        End Select

    End Sub

    Private Sub Menu_Encender_EC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC17.Click
        Dim IP_EC17 As String
        Dim Encender_EC17 As String
        Dim respuesta As String

        IP_EC17 = My.Settings.Red_EC & "17"
        ' Station 17's wake-up parameters are literal text, independent of Red_EC. Moving the lab
        ' to another subnet means editing both.
        Encender_EC17 = "wolcmd f0-92-1c-ef-9d-ef 192.168.11.17 255.255.255.0 1"

        respuesta = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C" & Encender_EC17, AppWinStyle.MinimizedFocus)
            ' The starting-up picture set by this call is replaced moments later by the status
            ' check below.
            Verificar_Encendido_EC17(IP_EC17)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC17(IP_EC17)
    End Sub

    ''' <summary>
    ''' One ping plus a 500 ms pause. The final picture is always the starting-up one unless the
    ''' network is unavailable, in which case the picture is left as it was.
    ''' </summary>
    Public Sub Verificar_Encendido_EC17(ByVal IP_EC17 As String)
        Dim Conectado As Boolean
        Dim Sesion As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP_EC17)
        System.Threading.Thread.Sleep(Sesion)
        If Conectado = False Then
            PBEC17.Image = PBECApagada.Image
        Else
            PBEC17.Image = PBECBloqueada.Image
        End If
        PBEC17.Image = PBECEncendiendo.Image
    End Sub
    ''' <summary>
    ''' Reply means the locked picture; no reply or a Ping error means the off picture.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC17(ByVal IP As String)
        Dim Conectado As Boolean
        Dim Sesion As Integer = 500
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP)
        System.Threading.Thread.Sleep(Sesion)
        If Conectado = False Then
            PBEC17.Image = PBECApagada.Image
        Else
            PBEC17.Image = PBECBloqueada.Image
        End If
    End Sub

    Private Sub Menu_Apagar_EC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC17.Click
        Dim Apagar_EC17 As String
        Dim respuesta As String


        Apagar_EC17 = "shutdown -m \\ec17 -s"
        respuesta = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C" & Apagar_EC17, AppWinStyle.MinimizedFocus)
            PBEC17.Image = PBECApagando1.Image
            ' Uses the Red_EC prefix, not the address given to wolcmd, so both must point to the
            ' same machine.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "17", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC17.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' Ends on the off picture in every Yes path, even when the ping replied.
        PBEC17.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC17.Click
        Dim Archivo_Bloqueo_EC17 As String
        Dim respuesta As String
        Archivo_Bloqueo_EC17 = "psexec -accepteula -i 1 -s \\EC17 C:\Bloqueo.bat"


        respuesta = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' Runs C:\Bloqueo.bat on EC17 as the system account in session 1. The picture is
            ' updated on a timer, not on a result.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC17 C:\Bloqueo.bat", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC17.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub Menu_Reiniciar_EC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC17.Click
        Dim IP_EC17 As String
        Dim Reiniciar_EC17 As String
        Dim respuesta As String
        IP_EC17 = My.Settings.Red_EC & "17"
        ' The -r flag restarts EC17. The status check at the end uses the Red_EC prefix plus 17.
        Reiniciar_EC17 = "shutdown -m \\ec17 -r"

        respuesta = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C " & Reiniciar_EC17, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC17.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' About 6 s after the command, this ping decides between off and locked. A machine that is
        ' still rebooting therefore usually shows as off.
        Verificar_Estado_de_Red_EC17(IP_EC17)
    End Sub

    Private Sub Menu_Instalar_EC17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Instalar_EC17.Click
        Dim Copia_de_Archivos_EC17 As String
        Copia_de_Archivos_EC17 = "xcopy \\EC20\Instaladores \\EC17\Instaladores\ /s /e /c /k /y /d"

        Dim Instalar_EC17 As String
        Instalar_EC17 = "C:\Windows\System32\PsExec.exe \\EC17 C:\Instaladores\Instalar.bat"


        Dim respuesta As String
        respuesta = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")

        If respuesta = vbYes Then
            ' Blocks the form until xcopy finishes; a long copy freezes the window for its whole
            ' duration.
            Shell("cmd.exe /C " & Copia_de_Archivos_EC17, AppWinStyle.MinimizedFocus, True)
            respuesta = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")

            If respuesta = vbYes Then
                Shell("cmd.exe /C " & Instalar_EC17, AppWinStyle.MinimizedFocus)
            Else
                Exit Sub
            End If

        Else
            Exit Sub
        End If
    End Sub


    'SECCION EC18
    Private Sub Matricula_EC18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC18.KeyDown
        ' Check-in for station 18. The id 18 is hard-coded in this update and in the @id_pc_lc
        ' parameter.
        Dim CONSULTA_ASIGNACION As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=18"
        Dim COMANDO_ASIGNACION As New MySqlCommand(CONSULTA_ASIGNACION, Conexion)

        Dim Consultar As String
        Dim Total_Registros As Byte

        Select Case e.KeyData
            Case Keys.Enter

                Try
                    ' Lookup runs only for non-empty input; otherwise the count stays 0.
                    If Matricula_EC18.Text <> "" Then
                        Consultar = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(Consultar, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC18.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        Total_Registros = Datos.Tables("alumnos").Rows.Count
                    End If

                    ' Any matching row counts as a valid student. Only row 0 supplies the
                    ' matricula and the name.
                    If Total_Registros <> 0 Then
                        Matricula_EC18.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr _
                                                  & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC18.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "18")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")

                        ' Insert first, then mark the station. An exception at either step goes to
                        ' the Catch, which only shows the message.
                        Registra.ExecuteNonQuery()
                        COMANDO_ASIGNACION.ExecuteNonQuery()
                        MsgBox("Matricula Registrada  " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' The box is emptied even when registration failed, so the user must retype the
                ' matricula to retry.
                Matricula_EC18.Text = ""
        End Select


    End Sub

    Private Sub Menu_Encender_EC18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Encender_EC18.Click
        Dim IP_EC18 As String
        Dim Encender_EC18 As String
        Dim respuesta As String
        IP_EC18 = My.Settings.Red_EC & "18"
        ' Fixed wake-up parameters for station 18, passed to wolcmd as written.
        Encender_EC18 = "wolcmd f0:92:1c:f0:cb:04 192.168.11.18 255.255.255.0 1"

        respuesta = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C" & Encender_EC18, AppWinStyle.MinimizedFocus)
            ' Shows the starting-up picture. The status ping that follows replaces it with off or
            ' locked.
            Verificar_Encendido_EC18(IP_EC18)
        Else
            Exit Sub
        End If
        Verificar_Estado_de_Red_EC18(IP_EC18)
    End Sub
    ''' <summary>
    ''' Gives up with a message if no network is available. Otherwise it pings, waits 500 ms and
    ''' leaves PBEC18 showing the starting-up picture.
    ''' </summary>
    Public Sub Verificar_Encendido_EC18(ByVal IP_EC18 As String)
        Dim Conectado As Boolean
        Dim Sesion As Integer = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP_EC18)
        System.Threading.Thread.Sleep(Sesion)
        If Conectado = False Then
            PBEC18.Image = PBECApagada.Image
        Else
            PBEC18.Image = PBECBloqueada.Image
        End If
        PBEC18.Image = PBECEncendiendo.Image

    End Sub
    ''' <summary>
    ''' Decides PBEC18 from one ping. A Ping exception is ignored under On Error Resume Next and
    ''' counts as no reply.
    ''' </summary>
    Public Sub Verificar_Estado_de_Red_EC18(ByVal IP As String)
        Dim Sesion As Integer = 500
        Dim Conectado As Boolean
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If
        On Error Resume Next
        Conectado = My.Computer.Network.Ping(IP)
        System.Threading.Thread.Sleep(Sesion)
        If Conectado = False Then
            PBEC18.Image = PBECApagada.Image
        Else
            PBEC18.Image = PBECBloqueada.Image
        End If
    End Sub

    Private Sub Menu_Apagar_EC18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Apagar_EC18.Click
        Dim Apagar_EC18 As String
        Dim respuesta As String

        Apagar_EC18 = "shutdown -m \\ec18 -s"
        respuesta = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C" & Apagar_EC18, AppWinStyle.MinimizedFocus)
            PBEC18.Image = PBECApagando1.Image
            ' The 500 ms timeout keeps this check short. Failure shows the off picture at once,
            ' success only shows a message.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "18", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC18.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' Shown as off after 3 s in every Yes path, whatever the ping returned.
        PBEC18.Image = PBECApagada.Image

    End Sub

    Private Sub Menu_Bloquear_EC18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Bloquear_EC18.Click
        Dim Archivo_Bloqueo_EC18 As String
        Dim respuesta As String

        Archivo_Bloqueo_EC18 = "psexec -accepteula -i 1 -s \\EC18 C:\Bloqueo.bat"
        respuesta = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            ' The lock batch runs remotely as the system account in session 1. The locked picture
            ' follows 3 s later without checking PsExec's result.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC18 C:\Bloqueo.bat ", AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC18.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If
        ' This extra pause only lengthens the time the form stays unresponsive; the picture is
        ' already set.
        System.Threading.Thread.Sleep(3000)

    End Sub

    Private Sub Menu_Reiniciar_EC18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Reiniciar_EC18.Click
        Dim IP_EC18 As String
        Dim Reiniciar_EC18 As String
        Dim respuesta As String
        ' The address for the final check is Red_EC with 18 appended.
        IP_EC18 = My.Settings.Red_EC & "18"
        Reiniciar_EC18 = "shutdown -m \\ec18 -r"
        respuesta = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If respuesta = vbYes Then
            Shell("cmd.exe /C " & Reiniciar_EC18, AppWinStyle.MinimizedFocus)
            System.Threading.Thread.Sleep(3000)
            PBEC18.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If
        System.Threading.Thread.Sleep(3000)
        ' Runs about 6 s after shutdown -r starts. The picture then shows locked if the station
        ' replies and off otherwise.
        Verificar_Estado_de_Red_EC18(IP_EC18)
    End Sub

End Class
