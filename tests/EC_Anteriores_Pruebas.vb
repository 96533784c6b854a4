''' <summary>EC_V22 and the earlier screens that its buttons open: EC_V1, EC_V2 and EC_V21.</summary>
Public Class EC_Anteriores_Pruebas
    Implements IDisposable

    ''' <summary>
    ''' Runs after each test, since xUnit disposes the test class instance. Closing the first open
    ''' form ten times shuts up to ten forms a test left open, so the next test starts with none.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        For Vuelta = 1 To 10
            If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
        Next
    End Sub

    <Fact>
    Sub Cada_boton_abre_su_pantalla_y_cerrarla_vuelve_a_EC_V22()
        ' Pantallas gives the program's default instances, so the form the buttons return to is
        ' this same object.
        Dim Principal = Pantallas.EC_V22
        Principal.Show()
        For Each Paso In {New With {.Boton = Principal.Button1, .Pantalla = "EC_V1"},
                          New With {.Boton = Principal.Button2, .Pantalla = "EC_V2"},
                          New With {.Boton = Principal.Button3, .Pantalla = "EC_V21"}}
            Paso.Boton.PerformClick()
            ' OpenForms is indexed by form name, which finds the screen the click just opened.
            Dim Version = Application.OpenForms(Paso.Pantalla)
            Assert.True(Version.Visible)
            Assert.False(Principal.Visible)
            Version.Close()
            Assert.True(Principal.Visible)
        Next
    End Sub

    <Fact>
    Sub EC_V2_y_EC_V21_abren_las_versiones_anteriores()
        For Each Paso In {New With {.Desde = "EC_V2", .Boton = "Button1", .Pantalla = "EC_V1"},
                          New With {.Desde = "EC_V21", .Boton = "Button1", .Pantalla = "EC_V1"},
                          New With {.Desde = "EC_V21", .Boton = "Button2", .Pantalla = "EC_V2"}}
            ' Campo reads the default form and then its button by property name, because the steps
            ' hold names as text.
            Dim Desde As Form = Campo(Pantallas, Paso.Desde)
            Desde.Show()
            Campo(Desde, Paso.Boton).PerformClick()
            Assert.True(Application.OpenForms(Paso.Pantalla).Visible)
            Assert.False(Desde.Visible)
        Next
    End Sub

    <Fact>
    Sub EC_V22_muestra_apagado_el_EC11_que_no_responde()
        ' Nothing is passed as the sender. The test expects the off picture, so station 11 must
        ' not answer the ping where the tests run.
        Pantallas.EC_V22.Verificar_Estado_de_Red_EC11(Nothing)
        Assert.Same(Pantallas.EC_V22.PBECApagada.Image, Pantallas.EC_V22.PBEC11.Image)
    End Sub

    <Fact>
    Sub Reiniciar_EC11_en_EC_V22_deja_la_pantalla_atender()
        Pantallas.EC_V22.Show()
        ' The stopwatch spans both the click and the wait for the log, so staying under 20 s shows
        ' the handler does not block for long.
        Dim Reloj = Diagnostics.Stopwatch.StartNew()
        Assert.Equal({"/C shutdown -m \\ec11 -r"}, Pulsar(Pantallas.EC_V22.Reinicar_EC11, "Yes"))
        Assert.True(Reloj.Elapsed.TotalSeconds < 20)
    End Sub

    <Fact>
    Sub Pulsar_el_icono_de_EC09_en_EC_V21_lo_despierta()
        Pantallas.EC_V21.Show()
        Limpiar_Bitacora()
        ' The picture's own click, not a menu item, asks to wake station 9; one Yes should put one
        ' line in the log.
        Responder(Sub() Provocar(Pantallas.EC_V21.PBEC09, "OnClick", EventArgs.Empty), "Yes")
        Assert.Equal({"/Cwolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"}, Lineas(1))
    End Sub

    ''' <summary>
    ''' Each row gives the form, the item to click and the exact command line expected. A row may
    ''' also name a picture and the state picture it should end with.
    ''' </summary>
    <Theory>
    <InlineData("EC_V22", "Encender_EC11", "/Cwolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1", "PBEC11", "PBECBloqueada")>
    <InlineData("EC_V22", "Apagar_EC09", "/Cshutdown -m \\ec09 -s", "PBEC09", "PBECApagada")>
    <InlineData("EC_V1", "Encender", "/Cwolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1", Nothing, Nothing)>
    <InlineData("EC_V1", "Apagar", "/Cshutdown -m \\ec11 -s", Nothing, Nothing)>
    <InlineData("EC_V1", "Reiniciar", "/C shutdown -m \\ec11 -r", Nothing, Nothing)>
    <InlineData("EC_V1", "Cerrar_Sesion", "/c psexec -accepteula -i 1 -s \\ec11 C:\bloqueo.bat", Nothing, Nothing)>
    <InlineData("EC_V2", "EncenderToolStripMenuItem", "/Cwolcmd A4:1F:72:88:C8:FC 192.168.11.11 255.255.255.0 1", Nothing, Nothing)>
    <InlineData("EC_V2", "ToolStripMenuItem10", "/Cshutdown -m \\ec10 -s", Nothing, Nothing)>
    <InlineData("EC_V2", "ToolStripMenuItem7", "/c psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat", Nothing, Nothing)>
    <InlineData("EC_V2", "ToolStripMenuItem12", "/C shutdown -m \\ec10 -r", Nothing, Nothing)>
    <InlineData("EC_V21", "ToolStripMenuItem9", "/Cwolcmd A4:1F:72:88:BF:B1 192.168.11.10 255.255.255.0 1", "PBEC10", "PBECEncendida")>
    <InlineData("EC_V21", "ApagarToolStripMenuItem", "/Cshutdown -m \\ec11 -s", "PBEC11", "PBECApagada")>
    <InlineData("EC_V21", "ToolStripMenuItem7", "/c psexec -accepteula -i 1 -s \\ec09 C:\bloqueo.bat", Nothing, Nothing)>
    <InlineData("EC_V21", "ToolStripMenuItem8", "/C shutdown -m \\ec09 -r", "PBEC09", "PBECApagada")>
    <InlineData("EC_V21", "ToolStripMenuItem13", "/Cwolcmd B0:22:7A:2C:F0:80 192.168.11.1 255.255.255.0 1", "PBEC01", "PBECIniciando")>
    Sub Cada_orden_llega_al_equipo_tras_un_Si(pantalla As String, elemento As String, orden As String, imagen As String, estado As String)
        Dim Forma As Form = Campo(Pantallas, pantalla)
        Forma.Show()
        ' Clearing the picture first means the final check sees only the image the click sets.
        If imagen IsNot Nothing Then Campo(Forma, imagen).Image = Nothing
        ' Pulsar counts no Yes among the answers, so it waits one second and the log must stay
        ' empty: a No runs nothing.
        Assert.Empty(Pulsar(Campo(Forma, elemento), "No"))
        Assert.Equal({orden}, Pulsar(Campo(Forma, elemento), "Yes"))
        If imagen Is Nothing Then Exit Sub
        ' The form keeps taking input while a command waits: its picture comes when the wait ends.
        Dim Limite = Date.Now.AddSeconds(70)
        ' Inside Responder, any box shown during the wait gets OK. DoEvents lets the form's
        ' handlers and timers run until the picture holds the state's image or 70 s pass.
        Responder(Sub()
                      Do Until Campo(Forma, imagen).Image Is Campo(Forma, estado).Image OrElse Date.Now > Limite
                          Application.DoEvents() : Threading.Thread.Sleep(50)
                      Loop
                  End Sub)
        ' Same requires the very Image object of the state picture, not merely an equal one.
        Assert.Same(Campo(Forma, estado).Image, Campo(Forma, imagen).Image)
    End Sub

End Class
