' Handles context-menu and text-box events for two lab stations, EC18 and EC19. It runs xcopy,
' PsExec, shutdown and wolcmd against them through cmd.exe and swaps the station PictureBox images
' to show their state. Each menu action first asks for Yes/No confirmation and stops on No. A
' login at EC19 reads alumnos, inserts a registros row and marks the station in pcs_lc through the
' form-level connection shared with the rest of the class. The power-on and restart handlers
' finish by pinging the station and picking the off or locked image from the reply.
Imports MySql.Data.MySqlClient
Imports System
Imports System.Net.NetworkInformation
Imports System.Windows.Forms

Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    Private Sub Menu_Instalar_EC18_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC18.Click
        Dim Instalar As String
        Dim Instalar1 As String
        Dim Respuesta1 As String
        Dim Respuesta2 As String

        Instalar = "xcopy \\EC20\Instaladores \\EC18\Instaladores\ /s /e /c /k /y /d"
        Instalar1 = "C:\Windows\System32\PsExec.exe \\EC18 C:\Instaladores\Instalar.bat"

        ' MsgBox returns a MsgBoxResult, held here in a String. Comparing it with DialogResult.Yes
        ' still works because both enums give Yes the value 6.
        Respuesta1 = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")

        If Respuesta1 = DialogResult.Yes Then
            ' Shell waits for xcopy to end, so the install prompt comes after the copy.
            Shell("cmd.exe /C " & Instalar, AppWinStyle.MinimizedFocus, True)
            Respuesta2 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Respuesta2 = DialogResult.Yes Then
                ' Without the wait flag, Shell returns at once, so the handler ends while PsExec
                ' is still running the batch on EC18.
                Shell("cmd.exe /C " & Instalar1)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub
    Private Sub Matricula_EC19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Matricula_EC19.KeyDown
        Dim query As String
        Dim registros As Byte
        ' The command is built before the key check but runs only after a successful insert,
        ' setting station 19 to state 2 in pcs_lc.
        Dim Bloquea As String = "UPDATE pcs_lc SET id_estado_pc=2 WHERE id_pc_lc=19"
        Dim Bloquea_EC19 As New MySqlCommand(Bloquea, Conexion)
        Select Case e.KeyData
            Case Keys.Enter
                Try
                    ' With an empty box, registros keeps its default 0, so control falls to the
                    ' not-found message without querying.
                    If Matricula_EC19.Text <> "" Then
                        query = "SELECT * FROM alumnos WHERE matricula=@matricula"
                        Adaptador = New MySqlDataAdapter(query, Conexion)
                        Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Matricula_EC19.Text)
                        Datos = New DataSet
                        Adaptador.Fill(Datos, "alumnos")
                        registros = Datos.Tables("alumnos").Rows.Count
                    End If

                    If registros <> 0 Then
                        ' The matricula stored in the first matching row replaces the typed text,
                        ' so the insert uses the database value.
                        Matricula_EC19.Text = Datos.Tables("alumnos").Rows(0)("matricula")
                        Registra = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada,id_pc_lc)" & vbCr & "VALUES(@matricula,@hora_entrada,@id_pc_lc)", Conexion)
                        Registra.Parameters.AddWithValue("@matricula", Matricula_EC19.Text)
                        Registra.Parameters.AddWithValue("@hora_entrada", Date.Now)
                        Registra.Parameters.AddWithValue("@id_pc_lc", "19")
                        Nombre.Text = Datos.Tables("alumnos").Rows(0)("nombres")
                        ' ExecuteNonQuery needs Conexion already open, while Fill opens and closes
                        ' a closed connection itself. An error here jumps to the Catch and skips
                        ' the station update on the next line.
                        Registra.ExecuteNonQuery()
                        Bloquea_EC19.ExecuteNonQuery()
                        MsgBox("Matricula Registrada " & " " & Nombre.Text, MsgBoxStyle.Information, "Aviso")
                    Else
                        MsgBox("Matricula no encontrada")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Runs after success, not-found or error alike, clearing the box for the next
                ' student.
                Matricula_EC19.Text = ""
        End Select
    End Sub

    Private Sub Menu_Encender_EC19_Click(sender As Object, e As EventArgs) Handles Menu_Encender_EC19.Click
        Dim Comando_EC19_2 As String
        Dim IP As String
        Dim Respuesta5 As String

        ' Station IPs are the Red_EC setting prefix followed by the station number.
        IP = My.Settings.Red_EC & "19"
        Comando_EC19_2 = "wolcmd F0:92:1C:EC:7F:6F 192.168.11.19 255.255.255.0 1"

        Respuesta5 = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Respuesta5 = DialogResult.Yes Then
            ' Shell does not wait here, so the ping below starts right after the wake command is
            ' launched.
            Shell("cmd.exe /C" & Comando_EC19_2)
            Verificar_Encendido_EC19(IP)
        Else
            Exit Sub
        End If

        ' Reached only after Yes, since No exits. It pings again and replaces the powering-on
        ' image with the off or locked image.
        Verificar_Estado_de_Red_EC19(IP)

    End Sub
    ''' <summary>
    ''' Whatever the ping result, the last assignment leaves the powering-on image showing. Only an
    ''' unavailable network exits before it.
    ''' </summary>
    Sub Verificar_Encendido_EC19(IP_EC19 As String)
        ' Any error, such as a ping exception, resumes at the next statement, so Resultado_EC19
        ' stays False.
        On Error Resume Next

        Dim Resultado_EC19 As Boolean
        Dim Sec_EC19 As Integer
        Sec_EC19 = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Resultado_EC19 = My.Computer.Network.Ping(IP_EC19)

        ' Sleeps 500 ms on the UI thread, freezing the form for that time.
        Threading.Thread.Sleep(Sec_EC19)

        If Resultado_EC19 = False Then
            PBEC19.Image = PBECApagada.Image
        Else
            PBEC19.Image = PBECBloqueada.Image
        End If
        PBEC19.Image = PBECEncendiendo.Image
    End Sub
    ''' <summary>
    ''' Maps one ping to an image. No reply or a ping error gives the off image, and a reply gives
    ''' the locked image.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC19(IP As String)
        On Error Resume Next

        Dim Resultado_EC19 As Boolean
        Dim Sec_EC19 As Integer
        Sec_EC19 = 500

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Resultado_EC19 = My.Computer.Network.Ping(IP)

        Threading.Thread.Sleep(Sec_EC19)

        If Resultado_EC19 = False Then
            PBEC19.Image = PBECApagada.Image
        Else
            PBEC19.Image = PBECBloqueada.Image
        End If



    End Sub
    Private Sub Menu_Apagar_EC19_Click(sender As Object, e As EventArgs) Handles Menu_Apagar_EC19.Click
        Dim Comando_EC19 As String
        Dim Respuesta23 As String

        Comando_EC19 = "shutdown -m \\ec19 -s"

        Respuesta23 = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Respuesta23 = DialogResult.Yes Then
            Shell("cmd.exe /C" & Comando_EC19)
            PBEC19.Image = PBECApagando1.Image

            ' Pinged with a 500 ms timeout right after shutdown -s is sent, so the message
            ' reflects the station at that moment.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "19", 500) Then
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC19.Image = PBECApagada.Image
            End If
        Else
            Exit Sub
        End If

        ' Whichever ping branch ran, the off image is set after 3 more seconds.
        System.Threading.Thread.Sleep(3000)
        PBEC19.Image = PBECApagada.Image
    End Sub

    Private Sub Menu_Bloquear_EC19_Click(sender As Object, e As EventArgs) Handles Menu_Bloquear_EC19.Click
        Dim Comando_EC19 As String
        Dim Respuesta24 As String

        Comando_EC19 = "psexec -accepteula -i 1 -s \\EC19 C:\Bloqueo.bat"

        Respuesta24 = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Respuesta24 = DialogResult.Yes Then
            ' PsExec -s runs the batch as SYSTEM, -i 1 puts it in session 1, and -accepteula skips
            ' the licence prompt. The 3 s sleep comes before the locked image is shown.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\EC19 C:\Bloqueo.bat ")
            System.Threading.Thread.Sleep(3000)
            PBEC19.Image = PBECBloqueada.Image
        Else
            Exit Sub
        End If

        System.Threading.Thread.Sleep(3000)
    End Sub
    Private Sub Menu_Reiniciar_EC19_Click(sender As Object, e As EventArgs) Handles Menu_Reiniciar_EC19.Click
        Dim Comando_EC19 As String
        Dim Respuesta5 As String
        Dim IP As String

        IP = My.Settings.Red_EC & "19"
        Comando_EC19 = "shutdown -m \\ec19 -r"

        Respuesta5 = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Respuesta5 = DialogResult.Yes Then
            ' About 6 s of UI-blocking sleep passes before the ping, which then shows off or
            ' locked depending on whether the station answers again.
            Shell("cmd.exe /C " & Comando_EC19)
            System.Threading.Thread.Sleep(3000)
            PBEC19.Image = PBECReiniciando.Image
        Else
            Exit Sub
        End If

        System.Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red_EC19(IP)
    End Sub


    Private Sub Menu_Instalar_EC19_Click(sender As Object, e As EventArgs) Handles Menu_Instalar_EC19.Click
        Dim Instalar As String
        Dim Instalar1 As String
        Dim Respuesta1 As String
        Dim Respuesta2 As String

        ' /d copies only source files newer than the target, /y overwrites without asking, and /c
        ' keeps going after errors, so repeat runs refresh only changed installers.
        Instalar = "xcopy \\EC20\Instaladores \\EC19\Instaladores\ /s /e /c /k /y /d"
        Instalar1 = "C:\Windows\System32\PsExec.exe \\EC19 C:\Instaladores\Instalar.bat"

        Respuesta1 = MsgBox("Deseas Realizar la Copia los Archivos?", MsgBoxStyle.YesNo, "Si")

        If Respuesta1 = DialogResult.Yes Then
            ' Same sequence as the EC18 handler, using the EC19 share and host.
            Shell("cmd.exe /C " & Instalar, AppWinStyle.MinimizedFocus, True)
            Respuesta2 = MsgBox("Deseas Realizar la Instalacion?", MsgBoxStyle.YesNo, "Si")
            If Respuesta2 = DialogResult.Yes Then
                Shell("cmd.exe /C " & Instalar1)
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

    End Sub

End Class
