' Gives an operator controls for a set of remote machines. Each action handler asks for a Yes/No
' confirmation and then passes a command line to cmd.exe through Shell: wolcmd to wake a machine,
' shutdown -m to power it off or restart it, or psexec to run C:\bloqueo.bat on it. Nothing waits
' for those commands to finish. Some handlers then give a machine's PictureBox the image of one of
' four status PictureBoxes, so the icon shows the action requested, not a checked state. Button1
' and Button2 switch to the EC_V1 and EC_V2 forms.
Imports System.Media.SystemSounds
Imports MySql.Data.MySqlClient
Partial Public Class EC_V21
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PBEC03 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC03 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBEC02 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC02 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PBEC01 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC01 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PBEC12 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC12 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMEC01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PBEC11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' PBECApagada, PBECEncendida, PBECIniciando and PBECApagando act as an image palette: handlers
    ''' assign their Image to a machine icon, so changing a picture here changes what later requests
    ''' display.
    ''' </summary>
    Friend WithEvents PBECApagada As System.Windows.Forms.PictureBox
    Friend WithEvents PBECEncendida As System.Windows.Forms.PictureBox
    Friend WithEvents PBECIniciando As System.Windows.Forms.PictureBox
    Friend WithEvents PBECApagando As System.Windows.Forms.PictureBox
    Friend WithEvents Tiempo As System.Windows.Forms.Timer

    Private Property respuesta As MsgBoxResult

#Region "V2"
    Private Sub EncenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncenderToolStripMenuItem.Click
        Dim Encender As String
        Dim mensaje As String

        ' The wolcmd arguments are the target's hardware address, IP address and subnet mask,
        ' followed by a final 1. Each wake handler below uses the same layout with a different
        ' address pair.
        Encender = "wolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1"
        ' MsgBox returns MsgBoxResult.Yes when the operator picks Yes. Stored in a String it
        ' becomes "6" and is compared back as a number with vbYes. "Si" is only the dialog's
        ' title.
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            ' Shell starts cmd.exe and returns without waiting for it, so the handler ends once
            ' the process is launched. An error that wolcmd hits inside that shell is not seen
            ' here.
            Shell("cmd.exe /C" +
                Encender)
        Else
            ' Choosing No runs nothing. This Exit Sub has the same effect as reaching End Sub.
            Exit Sub
        End If


    End Sub

    Private Sub ApagarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApagarToolStripMenuItem.Click
        Dim apagar As String
        Dim mensaje As String
        ' The -m switch names the remote computer as \\ec11 and -s asks it to power off. The
        ' restart handlers use -r instead of -s.
        apagar = "shutdown -m \\ec11 -s"
        mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                apagar)
            ' The icon switches to the powered-off image as soon as the command is launched,
            ' before ec11 has actually shut down. If the command fails, the icon stays on that
            ' image.
            PBEC11.Image = PBECApagada.Image
        Else
            Exit Sub
        End If
    End Sub

    Private Sub SuspenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuspenderToolStripMenuItem.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat"
        mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            ' The command runs from its own literal here, so the host name or script path must be
            ' changed on this line to change what runs. In psexec, -accepteula skips the licence
            ' prompt, -s runs as the System account and -i 1 runs in session 1.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat ")

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ReiniciarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReiniciarToolStripMenuItem.Click
        Dim apagar As String
        Dim mensaje As String
        ' The ec11 restart leaves PBEC11's image unchanged.
        apagar = "shutdown -m \\ec11 -r"
        mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C " +
                apagar)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "shutdown -m \\ec09 -s"
        mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                apagar)
            ' After a shutdown request, PBEC09 gets the shutting-down image, while the ec11 and
            ' ec10 shutdown handlers use the powered-off image.
            PBEC09.Image = PBECApagando.Image
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clicking the PBEC09 icon also runs this handler, so a plain click on that icon asks to wake
    ''' it.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMEC09.Click, PBEC09.Click
        Dim Encender As String
        Dim mensaje As String
        Encender = "wolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)
            ' The starting-up image is shown right after the wake command is launched. Because
            ' this handler also answers clicks on PBEC09 itself, that image can appear from either
            ' route.
            PBEC09.Image = PBECIniciando.Image
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat"
        mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            ' Same locking command as for ec11, aimed at \\ec09, and it leaves the icon unchanged.
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat ")

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "shutdown -m \\ec09 -r"
        mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C " +
                apagar)
            ' Restarting ec09 sets the powered-off image and does not switch it back later.
            PBEC09.Image = PBECApagada.Image
        Else
            Exit Sub
        End If

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim Encender As String
        Dim mensaje As String
        ' Wakes the machine at 192.168.11.10.
        Encender = "wolcmd A4:1F:72:88:BF:B1 192.168.11.10 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)
            ' The ec10 wake sets the powered-on image directly, not the starting-up image used for
            ' ec09 and ec01.
            PBEC10.Image = PBECEncendida.Image
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "shutdown -m \\ec10 -s"
        mensaje = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                apagar)
            PBEC10.Image = PBECApagada.Image
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Locks ec10 by running C:\bloqueo.bat on it through psexec, with the command again given as a
    ''' literal on the Shell line.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim apagar As String
        Dim mensaje As String
        apagar = "psexec -accepteula -i 1 -s \\ec10 C:\bloqueo.bat"
        mensaje = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec10 C:\bloqueo.bat ")

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim apagar As String
        Dim mensaje As String
        ' Restarting ec10 changes no icon.
        apagar = "shutdown -m \\ec10 -r"
        mensaje = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C " +
                apagar)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows EC_V1 through its default instance and hides this form instead of closing it, so
        ' the icon images set here are kept when the form is shown again.
        EC_V1.Show()
        Me.Hide()
    End Sub
#End Region

#Region "Iniciar EC Preguntar"

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same switch as Button1, but to EC_V2.
        EC_V2.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Dim Encender As String
        Dim mensaje As String
        ' Wakes the machine at 192.168.11.1. Its handler is the only one in this region that also
        ' updates an icon.
        Encender = "wolcmd B0:22:7A:2C:F0:80 192.168.11.1 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)
            PBEC01.Image = PBECIniciando.Image
        Else
            Exit Sub
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Clicks on the powered-on status image, PBEC04 and PictureBox4 run these three empty handlers
    ''' and have no effect.
    ''' </summary>
    Private Sub PBECEncender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBECEncendida.Click

    End Sub

    Private Sub PBEC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBEC04.Click

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

    End Sub

    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        Dim Encender As String
        Dim mensaje As String
        ' This address is written in lowercase with hyphens, and the next handler's in lowercase
        ' with colons; the other wake handlers use uppercase with colons.
        Encender = "wolcmd f0-92-1c-ef-9d-ef 192.168.11.17 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            ' No icon is updated after this wake request.
            Shell("cmd.exe /C" +
                Encender)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
        Dim Encender As String
        Dim mensaje As String
        Encender = "wolcmd f0:92:1c:f0:cb:04 192.168.11.18 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Dim Encender As String
        Dim mensaje As String
        Encender = "wolcmd B0:22:7A:2C:EF:E3 192.168.11.2 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        Dim Encender As String
        Dim mensaje As String
        Encender = "wolcmd B0:22:7A:2D:87:F6 192.168.11.3 255.255.255.0 1"
        mensaje = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")
        If mensaje = vbYes Then
            Shell("cmd.exe /C" +
                Encender)

        Else
            Exit Sub
        End If
    End Sub
End Class
