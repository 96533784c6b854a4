Imports MySql.Data.MySqlClient

Partial Public Class EC_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each CMSEC menu holds four items. The shown handlers use them as power on, shut down, lock
    ''' and restart for a single station, with that station's name or hardware address written into
    ''' the command.
    ''' </summary>
    Friend WithEvents CMSEC19 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC20 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC21 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC22 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC23 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC24 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBEC11.Click


    End Sub

    Private Sub EncenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncenderToolStripMenuItem.Click
        Dim Comando As String
        Dim Mensaje As String
        ' Waking a machine needs its hardware address, not its host name, so moving this station
        ' to new hardware means editing this string.
        Comando = "wolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1"
        ' The box offers Yes and No, with "Si" as its window title. Only a Yes answer runs the
        ' command; any other answer leaves without doing anything.
        Mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            ' Shell starts the command and returns at once without waiting, so the operator never
            ' learns whether the remote machine answered. The console runs minimized with focus.
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ApagarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApagarToolStripMenuItem.Click
        Dim Comando As String
        Dim Mensaje As String
        ' shutdown -m names the remote computer and -s asks it to power off. The account running
        ' this desk needs the right to shut that machine down.
        Comando = "shutdown -m \\ec11 -s"
        Mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub SuspenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuspenderToolStripMenuItem.Click
        Dim Comando As String
        Dim Mensaje As String
        ' psexec runs the batch file on the station under the System account (-s), interactively
        ' in session 1 (-i 1). The -accepteula switch keeps the licence prompt from blocking a run
        ' nobody sees. The path is resolved on the station, so the batch file must exist there at
        ' that location.
        Comando = "psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat"
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            ' The Shell call spells out the whole command itself, so a change of host or script
            ' for this station has to be made in this string.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat ", vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ReiniciarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReiniciarToolStripMenuItem.Click
        Dim Comando As String
        Dim Mensaje As String
        ' -r asks for a restart instead of a power-off; the rest matches the shutdown handler.
        Comando = "shutdown -m \\ec11 -r"
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click


    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click


    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click


    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click


    End Sub

    Private Sub CMSEC09_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMSEC09.Opening


    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim Comando As String
        Dim Mensaje As String
        ' This handler and the three after it repeat the ec11 set for station ec09. Each station
        ' has its own copy of the four handlers with its own host name.
        Comando = "shutdown -m \\ec09 -s"
        Mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMEC09.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "wolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"
        Mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click


    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click


    End Sub

    Private Sub ToolStripMenuItem79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click


    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat"
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat ", vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "shutdown -m \\ec09 -r"
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CMSEC10_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMSEC10.Opening

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "wolcmd A4:1F:72:88:BF:B1 192.168.11.10 255.255.255.0 1"
        Mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "shutdown -m \\ec10 -s"
        Mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C" & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "psexec -accepteula -i 1 -s \\ec10 C:\bloqueo.bat"
        Mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec10 C:\bloqueo.bat ", vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim Comando As String
        Dim Mensaje As String
        Comando = "shutdown -m \\ec10 -r"
        Mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If (Mensaje = vbYes) Then
            Shell("cmd.exe /C " & Comando, vbMinimizedFocus)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' EC_V1 is the default form instance, and this form is hidden rather than closed, so both
        ' screens keep their state while the operator switches between them.
        EC_V1.Show()
        Me.Hide()
    End Sub

    Private Sub EC_V2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        EC_V22.Show()
    End Sub
End Class
