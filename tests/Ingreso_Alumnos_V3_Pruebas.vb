''' <summary>
''' Drives the Ingreso_Alumnos_V3 screen through its station images and checks the images, screen
''' text, database rows and command lines each action leaves behind. The constructor shows the form
''' and expects nothing to be reported while it loads, and Dispose closes it, so each test starts on
''' a freshly shown screen. Registration is checked in ca.registros and ca.pcs_lc, where
''' id_estado_pc 2 marks a station in use. Commands are checked against the exact strings Ordenar
''' returns for the given answers, so any change to a flag or host name fails the test.
''' </summary>
Public Class Ingreso_Alumnos_V3_Pruebas
    Implements IDisposable

    ''' <summary>
    ''' Every test reaches controls through this one form reference, including PBECBloqueada and
    ''' PBECApagada, whose images serve as the references for station images.
    ''' </summary>
    Private ReadOnly Pantalla As Control_de_Accesos.Ingreso_Alumnos_V3 = Pantallas.Ingreso_Alumnos_V3

    Sub New()
        Assert.Empty(Responder(AddressOf Pantalla.Show))
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Pantalla.Close()
    End Sub

    <Fact>
    Sub Load_muestra_bloqueado_cada_equipo_que_responde()
        ' Assert.Same compares references, so a station passes only if it holds the very Image
        ' object of PBECBloqueada, not an equal copy.
        For Each Imagen In {Pantalla.PBEC01, Pantalla.PBEC05, Pantalla.PBEC19}
            Assert.Same(Pantalla.PBECBloqueada.Image, Imagen.Image)
        Next
    End Sub

    ''' <summary>A ping that fails (here on no address at all) stands for a station that is off.</summary>
    <Fact>
    Sub La_revision_de_red_muestra_apagado_el_equipo_que_no_responde()
        For Each Equipo In {1, 2, 3, 4, 5, 6, 9, 10, 11, 12, 17, 18, 19}
            ' The handler name is built from the two-digit number, so 9 gives
            ' Verificar_Estado_de_Red_EC09, and Nothing is passed as its only argument.
            CallByName(Pantalla, "Verificar_Estado_de_Red_EC" & Format(Equipo, "00"), CallType.Method, New Object() {Nothing})
            Assert.Same(Pantalla.PBECApagada.Image, CType(Pantalla.Controls("PBEC" & Format(Equipo, "00")), PictureBox).Image)
        Next
    End Sub

    <Fact>
    Sub Registrar_una_matricula_marca_el_equipo()
        For Each Imagen In {Pantalla.PBEC03, Pantalla.PBEC05}
            ' The number is the control name after its four-character prefix: PBEC03 yields "03",
            ' and CInt turns that into 3 for the SQL parameter.
            Dim Equipo = CInt(Imagen.Name.Substring(4))
            Dim Matricula = Nuevo_Alumno("Ana")
            Assert.Equal({"Matricula Registrada  Ana"}, Registrar(Imagen, Matricula))
            Assert.Equal(1L, Consultar("SELECT COUNT(*) FROM ca.registros WHERE matricula=@v0 AND id_pc_lc=@v1 AND hora_entrada IS NOT NULL", Matricula, Equipo))
            ' GROUP_CONCAT over all stations in state 2 must equal just this station's number, so
            ' any other station left in use makes the test fail.
            Assert.Equal(CStr(Equipo), Consultar("SELECT GROUP_CONCAT(id_pc_lc) FROM ca.pcs_lc WHERE id_estado_pc=2"))
            Assert.Equal("Ana", Pantalla.Nombre.Text)
            ' Both matricula boxes are joined, so the one just used must be cleared and the other
            ' must stay empty.
            Assert.Equal("", Pantalla.Matricula_EC05.Text & Pantalla.Matricula_EC03.Text)
        Next
    End Sub

    <Fact>
    Sub Una_matricula_desconocida_o_vacia_no_se_encuentra()
        For Each Matricula In {"no-existe", ""}
            ' An empty matricula gets the same single message as an unknown one.
            Assert.Equal({"Matricula no encontrada"}, Registrar(Pantalla.PBEC05, Matricula))
            Assert.Equal("", Pantalla.Matricula_EC05.Text)
        Next
    End Sub

    <Theory>
    <InlineData("Encender", "/Cwolcmd A4:1F:72:88:CF:8F 192.168.11.5 255.255.255.0 1", "PBECBloqueada")>
    <InlineData("Apagar", "/Cshutdown -m \\ec05 -s", "PBECApagada")>
    <InlineData("Bloquear", "/c psexec -accepteula -i 1 -s \\EC05 C:\Bloqueo.bat", "PBECBloqueada")>
    <InlineData("Reiniciar", "/C shutdown -m \\ec05 -r", "PBECBloqueada")>
    Sub Cada_orden_llega_al_equipo_y_deja_su_imagen(texto As String, orden As String, imagen As String)
        ' Answering No must send no command and leave the image unset; only the later Yes call
        ' yields exactly one command line.
        Assert.Empty(Ordenar(Pantalla.PBEC05, texto, "No"))
        Assert.Null(Pantalla.PBEC05.Image)
        Assert.Equal({orden}, Ordenar(Pantalla.PBEC05, texto, "Yes"))
        ' The expected image is looked up by the control name from the data row: Apagar ends in
        ' the off image, and the other three orders end in the locked image.
        Assert.Same(CType(Pantalla.Controls(imagen), PictureBox).Image, Pantalla.PBEC05.Image)
    End Sub

    <Fact>
    Sub Instalar_copia_y_despues_instala()
        ' With Yes to both prompts, the copy from EC20 comes before the install call, in that
        ' order; with No to the second prompt, one command remains.
        Assert.Equal({"/C xcopy \\EC20\Instaladores \\EC05\Instaladores\ /s /e /c /k /y /d",
                      "/C C:\Windows\System32\PsExec.exe \\EC05 C:\Instaladores\Instalar.bat"}, Ordenar(Pantalla.PBEC05, "Instalar", "Yes", "Yes"))
        Assert.Single(Ordenar(Pantalla.PBEC05, "Instalar", "Yes", "No"))
    End Sub

End Class
