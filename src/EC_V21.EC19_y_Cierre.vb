' Windows form whose one active menu item, after a Yes/No prompt, launches a wolcmd command line
' through cmd.exe to switch a machine on. Closing the form shows the EC_V22 form.
Partial Public Class EC_V21
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        Dim wol As String = "wolcmd F0:92:1C:EC:7F:6F 192.168.11.19 255.255.255.0 1"
        Dim mensaje As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        ' The result is stored as a string and converted back for this comparison with vbYes, so
        ' any other answer just returns.
        If mensaje = vbYes Then
            ' Shell with Wait set to False returns at once without waiting for the command, so the
            ' -1 timeout has no effect.
            Shell("cmd.exe /C" & wol, AppWinStyle.MinimizedFocus, False, -1)
        Else
            Return
        End If

    End Sub

    Private Sub PBECApagada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBECApagada.Click

    End Sub

    Private Sub EC_V21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PBEC01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBEC01.Click

    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

    End Sub

    Private Sub V21_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' My.Forms gives EC_V22's default instance, creating it if needed.
        My.Forms.EC_V22.Show()
    End Sub

    ''' <summary>
    ''' Nothing here cancels the close, so FormClosed always follows.
    ''' </summary>
    Private Sub EC_V21_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
