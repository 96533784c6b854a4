' Shows whether numbered remote stations answer a ping by copying images into picture boxes, and
' lets the user power on, shut down, lock or restart station 11, or power on station 9, from
' context menus. Each action asks a Yes/No question, starts an external command line through
' cmd.exe with Shell, then waits with Task.Delay and pings the station again to choose the final
' image. State is shown by copying the Image of a reference box such as PBECApagada,
' PBECBloqueada, PBECEncendiendo or PBECReiniciando into the station's box, so those reference
' boxes are the state every method reads. Host names are the Red_EC setting with the station
' number appended. Pings run on the UI thread, so the form stops responding while a ping waits;
' only the Task.Delay waits leave it responsive.
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Threading
Imports MySql.Data.MySqlClient


Partial Public Class EC_V22
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CMSEC11_ As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EncenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuspenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReiniciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Station 11's status box, the target of every station 11 context-menu action below.
    ''' </summary>
    Friend WithEvents PBEC11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Reference boxes like this one are read only for their Image, which is copied into a station
    ''' box to show a state.
    ''' </summary>
    Friend WithEvents PBECEncendiendo As System.Windows.Forms.PictureBox
    Friend WithEvents PBECApagando2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBECReiniciando As System.Windows.Forms.PictureBox
    Friend WithEvents PBECBloqueada As System.Windows.Forms.PictureBox
    Friend WithEvents LBEC As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Its items Encender_EC11, Apagar_EC11, Bloquear_EC11 and Reinicar_EC11 are wired by Handles
    ''' clauses to the station 11 handlers below.
    ''' </summary>
    Friend WithEvents CMSEC11 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Encender_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Apagar_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bloquear_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Reinicar_EC11 As System.Windows.Forms.ToolStripMenuItem

    Private Property Respuesta As MsgBoxResult


#Region "Conectar Opcion 1"

    ''' <summary>
    ''' Pings stations 1 to 24 in turn, each with a 100 ms timeout: a reply copies PBECBloqueada's
    ''' image into the box, no reply copies PBECApagada's. The number is appended unpadded, so
    ''' station 7 pings Red_EC &amp; "7" while its box is PBEC07. If every station is down, the
    ''' calls run back to back for roughly 24 × 100 ms = 2.4 s. Nothing is returned; only the image
    ''' changes matter.
    ''' </summary>
    Function Verificar_Estado_de_Red_EC()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "1", 100) Then
            PBEC01.Image = PBECBloqueada.Image
        Else
            PBEC01.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "2", 100) Then
            PBEC02.Image = PBECBloqueada.Image
        Else
            PBEC02.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "3", 100) Then
            PBEC03.Image = PBECBloqueada.Image
        Else
            PBEC03.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "4", 100) Then
            PBEC04.Image = PBECBloqueada.Image
        Else
            PBEC04.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "5", 100) Then
            PBEC05.Image = PBECBloqueada.Image
        Else
            PBEC05.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "6", 100) Then
            PBEC06.Image = PBECBloqueada.Image
        Else
            PBEC06.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "7", 100) Then
            PBEC07.Image = PBECBloqueada.Image
        Else
            PBEC07.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "8", 100) Then
            PBEC08.Image = PBECBloqueada.Image
        Else
            PBEC08.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "9", 100) Then
            PBEC09.Image = PBECBloqueada.Image
        Else
            PBEC09.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "10", 100) Then
            PBEC10.Image = PBECBloqueada.Image
        Else
            PBEC10.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "11", 100) Then
            PBEC11.Image = PBECBloqueada.Image
        Else
            PBEC11.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "12", 100) Then
            PBEC12.Image = PBECBloqueada.Image
        Else
            PBEC12.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "13", 100) Then
            PBEC13.Image = PBECBloqueada.Image
        Else
            PBEC13.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "14", 100) Then
            PBEC14.Image = PBECBloqueada.Image
        Else
            PBEC14.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "15", 100) Then
            PBEC15.Image = PBECBloqueada.Image
        Else
            PBEC15.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "16", 100) Then
            PBEC16.Image = PBECBloqueada.Image
        Else
            PBEC16.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "17", 100) Then
            PBEC17.Image = PBECBloqueada.Image
        Else
            PBEC17.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "18", 100) Then
            PBEC18.Image = PBECBloqueada.Image
        Else
            PBEC18.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "19", 100) Then
            PBEC19.Image = PBECBloqueada.Image
        Else
            PBEC19.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "20", 100) Then
            PBEC20.Image = PBECBloqueada.Image
        Else
            PBEC20.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "21", 100) Then
            PBEC21.Image = PBECBloqueada.Image
        Else
            PBEC21.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "22", 100) Then
            PBEC22.Image = PBECBloqueada.Image
        Else
            PBEC22.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "23", 100) Then
            PBEC23.Image = PBECBloqueada.Image
        Else
            PBEC23.Image = PBECApagada.Image
        End If

        If My.Computer.Network.Ping(My.Settings.Red_EC & "24", 100) Then
            PBEC24.Image = PBECBloqueada.Image
        Else
            PBEC24.Image = PBECApagada.Image
        End If
    End Function

    ''' <summary>
    ''' Single-station form of the check above, with the same 100 ms timeout and image mapping; the
    ''' restart handler calls this parameterless overload.
    ''' </summary>
    Function Verificar_Estado_de_Red_EC11()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "11", 100) Then
            PBEC11.Image = PBECBloqueada.Image
        Else
            PBEC11.Image = PBECApagada.Image
        End If

    End Function
    ''' <summary>
    ''' Settles station 9's final image at the end of its power-on sequence.
    ''' </summary>
    Function Verificar_Estado_de_Red_EC09()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "9", 100) Then
            PBEC09.Image = PBECBloqueada.Image
        Else
            PBEC09.Image = PBECApagada.Image
        End If

    End Function


    Function Verificar_Estado_de_Red_EC10()
        If My.Computer.Network.Ping(My.Settings.Red_EC & "10", 100) Then
            PBEC10.Image = PBECBloqueada.Image
        Else
            PBEC10.Image = PBECApagada.Image
        End If

    End Function

    ''' <summary>
    ''' With no network it shows an error and returns, leaving the box untouched. Otherwise it pings
    ''' once; under On Error Resume Next, a Ping that throws leaves Estado False. Whatever the ping
    ''' gave, the last line then sets PBECEncendiendo, so on this path the box always ends on that
    ''' image.
    ''' </summary>
    Sub Verificar_Encendido_EC11(ByVal IP As String)
        Dim Estado As Boolean

        Dim counter As Integer = 3000
        If My.Computer.Network.IsAvailable = False Then


            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub

        Else
            On Error Resume Next

            Estado = My.Computer.Network.Ping(IP)
            If Estado Then

                PBEC11.Image = PBECApagada.Image

            Else
                PBEC11.Image = PBECBloqueada.Image

            End If
        End If

        PBEC11.Image = PBECEncendiendo.Image
    End Sub

    ''' <summary>
    ''' Overload taking the address: one ping, then no reply gives PBECApagada and a reply gives
    ''' PBECBloqueada, the same mapping as the parameterless version. A ping that throws leaves
    ''' Estado False, so the station shows as off. With no network the image is left as it was.
    ''' </summary>
    Sub Verificar_Estado_de_Red_EC11(ByVal IP As String)
        Dim Estado As Boolean
        Dim counter As Integer = 50000
        If My.Computer.Network.IsAvailable = False Then


            MsgBox("No hay conexión a la red", MsgBoxStyle.Critical)
            Exit Sub

        Else
            On Error Resume Next

            Estado = My.Computer.Network.Ping(IP)
            If Not Estado Then

                PBEC11.Image = PBECApagada.Image

            Else
                PBEC11.Image = PBECBloqueada.Image

            End If
        End If

    End Sub


    Private Sub EC_V22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' The navigation buttons show another panel's default form instance and only hide this one.
    ''' This form keeps its images, and any pending Task.Delay continuation still runs and can
    ''' change PBEC11 while the form is hidden.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        EC_V1.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        EC_V2.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        EC_V21.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Power-on for station 11. Shell starts the wake command without waiting for it, so both
    ''' checks run at once. Verificar_Encendido_EC11 leaves the starting image, then the overload
    ''' pings and replaces it. The box therefore ends on PBECBloqueada if the station already
    ''' answers and on PBECApagada otherwise. On No nothing changes.
    ''' </summary>
    Private Sub Encender_TSMI_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Encender_EC11.Click

        Dim IP As String = My.Settings.Red_EC & "11"

        Dim MAC As String = "wolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1"
        Dim Eleccion As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Eleccion = vbYes Then

            Shell("cmd.exe /C" & MAC, AppWinStyle.MinimizedFocus)

            Verificar_Encendido_EC11(IP)
        Else

            Exit Sub
        End If

        Verificar_Estado_de_Red_EC11(IP)
    End Sub

    ''' <summary>
    ''' Shutdown of station 11 by host name. Shell returns at once, so the ping that follows can
    ''' still get a reply from a station that has not gone down yet. In that case the box keeps
    ''' PBECApagando1 until the delay ends.
    ''' </summary>
    Private Async Sub Apagar_TSMI_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apagar_EC11.Click
        Dim Apagar As String = "shutdown -m \\ec11 -s"
        Dim Eleccion As String = MsgBox("Deseas Apagar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Eleccion = vbYes Then

            Shell("cmd.exe /C" & Apagar, AppWinStyle.MinimizedFocus)

            PBEC11.Image = PBECApagando1.Image

            ' This ping blocks the UI thread for up to 20 s when no reply comes.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "11", 20000) = True Then
                MsgBox("Responde al Ping.") 'the user's computer was found
            Else
                MsgBox("No Responde al Ping.") 'the user's computer was not found
                PBEC11.Image = PBECApagada.Image
            End If

        Else
            Exit Sub
        End If
        ' The panel goes on taking input during these 40 s.
        ' After Yes, the box always ends on PBECApagada, whatever the ping returned.
        Await Tasks.Task.Delay(40000)

        PBEC11.Image = PBECApagada.Image


    End Sub

    ''' <summary>
    ''' Lock for station 11: psexec runs a batch file on the station in interactive session 1 under
    ''' the system account. The locked image is set after a fixed wait, not from any result of the
    ''' command, because Shell returns a process ID without waiting for psexec to finish.
    ''' </summary>
    Private Async Sub Bloquear_TSMI_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bloquear_EC11.Click

        Dim Bloquear As String = "psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat"

        Dim Eleccion As String = MsgBox("Deseas Bloquear el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Eleccion = vbYes Then

            Shell("cmd.exe /c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat ", AppWinStyle.MinimizedFocus)

            ' Together with the wait below, 80 s pass after Yes, while the panel goes on taking input.
            Await Tasks.Task.Delay(40000)

            PBEC11.Image = PBECBloqueada.Image

        Else

            Exit Sub
        End If
        ' The trailing wait changes nothing on screen; the handler just finishes 40 s later.
        Await Tasks.Task.Delay(40000)


    End Sub

    ''' <summary>
    ''' Restart of station 11 by host name. After the waits, the parameterless check pings with 100
    ''' ms and picks PBECBloqueada or PBECApagada, so a station that is still booting by then is
    ''' shown as off.
    ''' </summary>
    Private Async Sub Reinicar_TSMI_EC11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reinicar_EC11.Click

        Dim reinicar As String = "shutdown -m \\ec11 -r"

        Dim Eleccion As String = MsgBox("Deseas Reiniciar el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Eleccion = vbYes Then

            Shell("cmd.exe /C " & reinicar, AppWinStyle.MinimizedFocus)
            ' The box turns to PBECReiniciando only after 30 s. A further 60 s pass before the
            ' ping check, so about 90 s in all, while the form goes on taking input.
            Await Tasks.Task.Delay(30000)
            PBEC11.Image = PBECReiniciando.Image

        Else
            Exit Sub
        End If

        Await Tasks.Task.Delay(60000)
        Verificar_Estado_de_Red_EC11()
    End Sub

    ''' <summary>
    ''' Power-on for station 9, triggered by the TSMEC09 menu item. On no reply the box turns off at
    ''' once; on a reply the message only appears after 60 s. Either way, the final
    ''' Verificar_Estado_de_Red_EC09 call replaces the image using a fresh 100 ms ping.
    ''' </summary>
    Private Async Sub Encender_TSMEC09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMEC09.Click

        Dim MAC As String = "wolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"
        Dim Eleccion As String = MsgBox("Deseas Encender el Equipo?", MsgBoxStyle.YesNo, "Si")

        If Eleccion = vbYes Then


            Shell("cmd.exe /C" & MAC, AppWinStyle.MinimizedFocus)
            PBEC09.Image = PBECEncendiendo.Image

            ' Waits up to 40 s for the station to answer after the wake packet. Counting the 60 s
            ' wait on success and the 40 s wait below, about 140 s pass before the final check; the
            ' panel goes on taking input during those two waits.
            If My.Computer.Network.Ping(My.Settings.Red_EC & "9", 40000) = True Then
                Await Tasks.Task.Delay(60000)
                MsgBox("Responde al Ping.") 'the user's computer was found
            Else
                MsgBox("No Responde al Ping.") 'the user's computer was not found
                PBEC09.Image = PBECApagada.Image
            End If

        Else
            Exit Sub
        End If

        Await Tasks.Task.Delay(40000)

        Verificar_Estado_de_Red_EC09()

    End Sub


#End Region

End Class

#Region "Conectar Opcion 2"

#End Region
