' Drives two networked machines from this form: a click handler shuts one down remotely and
' another wakes a second one. Each handler asks for confirmation, runs a command through cmd.exe,
' shows a transitional image in that machine's picture box, pings the host formed from the Red_EC
' setting plus a suffix, then sets the final image after awaited delays. The two closing methods
' each show EC_V31.
Imports System.IO.File
Partial Public Class EC_V22
    Inherits System.Windows.Forms.Form

    Friend WithEvents PBEC10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC09 As System.Windows.Forms.PictureBox

    Private Async Sub Apagar_EC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apagar_EC09.Click
        Dim strShrCmd, resp1A As String

        ' The host name is fixed in the string; -m targets the remote machine and -s requests
        ' shutdown.
        strShrCmd = "shutdown -m \\" & "ec09 " & "-s" ' Comando para Apagar
        resp1A = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If resp1A = vbYes Then

            ' Shell does not wait for the command, so the ping below may run before shutdown
            ' starts.
            Shell("cmd.exe /C" + strShrCmd, vbMinimizedFocus) 'Aqui hacemos que se ejecute el Comando(strShrCmd)
            PBEC09.Image = PBECApagando1.Image

            ' Ping blocks the UI for up to 20 seconds; the address is the setting with "9"
            ' appended.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "9", 20000) Then
                Await System.Threading.Tasks.Task.Delay(20000) ' PAUSAMOS LA EJECUCIÓN POR 20 SEG
                MsgBox("Responde al Ping.")
            Else
                MsgBox("No Responde al Ping.")
                PBEC09.Image = PBECApagada.Image
            End If

        Else
            Exit Sub
        End If

        ' Both ping branches reach here, so the off image is shown after 40 seconds whatever the
        ' ping returned.
        Await System.Threading.Tasks.Task.Delay(40000) ' PAUSAMOS LA EJECUCIÓN POR 40 SEG
        PBEC09.Image = PBECApagada.Image

    End Sub

    Private Async Sub Encender_TSMEC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Encender_EC10.Click
        Dim strShrCmd, resp1C As String

        ' The wake-up arguments are fixed in the string rather than read from settings.
        strShrCmd = "wolcmd A4:1F:72:88:BF:B1 192.168.11.10 255.255.255.0 1" ' Comando para Encender
        resp1C = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")

        If resp1C = vbYes Then
            Shell("cmd.exe /C" + strShrCmd, vbMinimizedFocus) 'Aqui hacemos que se ejecute el Comando(strShrCmd)
            PBEC10.Image = PBECEncendiendo.Image

            ' The timeout is 40 seconds, and a reply adds another 60-second wait.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "10", 40000) Then
                Await System.Threading.Tasks.Task.Delay(60000) ' PAUSAMOS LA EJECUCIÓN POR 60 SEG
                MsgBox("Responde al Ping.")

            Else
                MsgBox("No Responde al Ping.")
                PBEC10.Image = PBECApagada.Image
            End If

        Else
            Exit Sub
        End If

        Await System.Threading.Tasks.Task.Delay(40000) ' PAUSAMOS LA EJECUCIÓN POR 40 SEG
        ' Unlike EC09, the final image comes from a network status check rather than being set
        ' directly.
        Verificar_Estado_de_Red_EC10()
    End Sub

    ''' <summary>
    ''' Show on an already visible form has no further effect, so calling it twice is harmless.
    ''' </summary>
    Private Sub EC_V22_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        EC_V31.Show()
    End Sub

    Private Sub EC_V22_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        EC_V31.Show()
    End Sub

    Private Sub CMSEC11_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMSEC11.Opening

    End Sub

End Class
