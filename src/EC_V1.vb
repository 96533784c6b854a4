''' <summary>
''' Windows form whose buttons each ask a Yes/No question and, only on Yes, launch a command through
''' cmd.exe against one remote machine: power off, restart, run a batch file there, or send a wake
''' packet. Shell returns at once, so the form never learns whether a command succeeded. Closing the
''' form brings EC_V22 back into view.
''' </summary>
Public Class EC_V1
    Private Const EWX_LogOff As Long = 0
    Private Declare Function ExitWindowsEx Lib "user32" (ByVal dwOptions As Long, ByVal dwReserved As Long) As Long
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apagar.Click
        Dim sCmd As String
        Dim Btn As String
        sCmd = "shutdown -m \\ec11 -s"
        ' The MsgBoxResult is stored as text and compared back to vbYes, so only the Yes button
        ' runs the command.
        Btn = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Btn = vbYes Then
            ' -m names the remote machine and -s powers it off; the console window opens
            ' minimized.
            Shell("cmd.exe /C" & sCmd, AppWinStyle.MinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reiniciar.Click
        Dim sCmd As String
        Dim Btn As String
        ' -r restarts the remote machine instead of powering it off.
        sCmd = "shutdown -m \\ec11 -r"
        Btn = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Btn = vbYes Then
            Shell("cmd.exe /C " & sCmd, AppWinStyle.MinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cerrar_Sesion.Click
        Dim sCmd As String
        Dim Btn As String
        sCmd = "psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat"
        Btn = MsgBox("Deseas Cerrar Sesion el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Btn = vbYes Then
            ' Runs the batch file on the remote machine in interactive session 1 under the system
            ' account; -accepteula keeps the tool's license prompt from blocking the call.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat ", AppWinStyle.MinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Encender.Click
        Dim sCmd As String
        Dim Btn As String
        ' The wake tool receives the target's hardware address, followed by the network settings
        ' it sends the packet over.
        sCmd = "wolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1"
        Btn = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If Btn = vbYes Then
            Shell("cmd.exe /C" & sCmd, AppWinStyle.MinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub V1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Showing EC_V22 on close returns the user to that form.
        EC_V22.Show()
    End Sub
End Class
