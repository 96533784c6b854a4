''' <summary>
''' The jobs of a lab screen (EC_V31, LC_V31), each on a station whose code is in the first commit
''' (Original) and on one served by the handlers written for the others (Nueva).
''' </summary>
Public MustInherit Class Laboratorio_Pruebas
    Implements IDisposable

    Private ReadOnly Pantalla As Form
    ''' <summary>
    ''' Red is the host prefix that a station number is appended to, so "192.168.11." &amp; 9 gives
    ''' 192.168.11.9. Laboratorio supplies the table and column suffix and the MAC setting key.
    ''' </summary>
    Private ReadOnly Red, Laboratorio, Instaladores, PsExec As String
    ''' <summary>
    ''' Every shared test runs on these two stations, while Propios lists further stations that are
    ''' checked only for registration.
    ''' </summary>
    Private ReadOnly Original, Nueva As Integer
    Private ReadOnly Propios As Integer()

    Protected Sub New(pantalla As Form, red As String, laboratorio As String, instaladores As String, psexec As String, original As Integer, nueva As Integer, ParamArray propios() As Integer)
        Me.Pantalla = pantalla : Me.Red = red : Me.Laboratorio = laboratorio : Me.Instaladores = instaladores : Me.PsExec = psexec
        Me.Original = original : Me.Nueva = nueva : Me.Propios = propios
        ' Showing the screen must report nothing, so a load that raises a message fails the
        ' constructor of every derived test class.
        Assert.Empty(Responder(AddressOf pantalla.Show))
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Pantalla.Close()
    End Sub

    Protected Function Imagen(equipo As Object) As PictureBox
        ' A string is used as a control name as it stands, and a number is padded to two digits,
        ' so 7 gives PBEC07 and 21 gives PBEC21.
        Return Pantalla.Controls(If(TypeOf equipo Is String, equipo, "PBEC" & Format(equipo, "00")))
    End Function

    Private Function Ordenar(equipo As Integer, texto As String, ParamArray respuestas() As String) As String()
        ' Ayudante qualifies the call because this private overload shares its name; the station
        ' number becomes its image before the call.
        Return Ayudante.Ordenar(Imagen(equipo), texto, respuestas)
    End Function

    <Fact>
    Sub Load_muestra_bloqueado_cada_equipo_que_responde()
        For Each Equipo In {Original, Nueva}
            Assert.Same(Imagen("PBECBloqueada").Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Registrar_una_matricula_marca_el_equipo()
        For Each Equipo In {Original, Nueva}
            Dim Matricula = Nuevo_Alumno("Ana")
            Assert.Equal({"Matricula Registrada  Ana"}, Registrar(Imagen(Equipo), Matricula))
            ' This row must have hora_salida set, unlike the V3 screen, which checks hora_entrada;
            ' with Laboratorio "lc" the query reads ca.registros_lc and id_pc_lc.
            Assert.Equal(1L, Consultar("SELECT COUNT(*) FROM ca.registros_" & Laboratorio & " WHERE matricula=@v0 AND id_pc_" & Laboratorio & "=@v1 AND hora_salida IS NOT NULL", Matricula, Equipo))
            Assert.Equal(CStr(Equipo), Consultar("SELECT GROUP_CONCAT(id_pc_" & Laboratorio & ") FROM ca.pcs_" & Laboratorio & " WHERE id_estado_pc=2"))
            Assert.Equal("Ana", Pantalla.Controls("Nombre").Text)
            ' The element that Elemento finds for the station image must be empty after
            ' registering.
            Assert.Equal("", Elemento(Imagen(Equipo), Nothing).Text)
        Next
    End Sub

    ''' <summary>The other stations with code or a menu of their own.</summary>
    <Fact>
    Sub Registrar_en_cada_equipo_propio_marca_ese_equipo()
        For Each Equipo In Propios
            Registrar(Imagen(Equipo), Nuevo_Alumno("Ana"))
            Assert.Equal(CStr(Equipo), Consultar("SELECT GROUP_CONCAT(id_pc_" & Laboratorio & ") FROM ca.pcs_" & Laboratorio & " WHERE id_estado_pc=2"))
        Next
    End Sub

    <Fact>
    Sub Una_matricula_desconocida_o_vacia_no_se_encuentra()
        For Each Equipo In {Original, Nueva}
            For Each Matricula In {"no-existe", ""}
                Assert.Equal({"Matricula no encontrada"}, Registrar(Imagen(Equipo), Matricula))
                Assert.Equal("", Elemento(Imagen(Equipo), Nothing).Text)
            Next
        Next
    End Sub

    <Fact>
    Sub Encender_despierta_el_equipo_por_su_MAC_y_No_no_hace_nada()
        For Each Equipo In {Original, Nueva}
            ' MAC_EC or MAC_LC holds comma-separated entries indexed from station 1, so station 9
            ' takes the ninth entry.
            Dim MAC = Control_de_Accesos.My.MySettings.Default.Item("MAC_" & Laboratorio.ToUpper()).Split(","c)(Equipo - 1)
            ' An empty MAC entry also drops its trailing space, so the address follows wolcmd
            ' directly.
            Assert.Equal({"/Cwolcmd " & MAC & If(MAC = "", "", " ") & Red & Equipo & " 255.255.255.0 1"}, Ordenar(Equipo, "Encender", "Yes"))
            Assert.Same(Imagen("PBECBloqueada").Image, Imagen(Equipo).Image)
            ' After a Yes, answering No must send nothing and leave the image cleared.
            Assert.Empty(Ordenar(Equipo, "Encender", "No"))
            Assert.Null(Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Apagar_apaga_el_equipo()
        For Each Equipo In {Original, Nueva}
            Assert.Equal({"/Cshutdown -m \\" & Red & Equipo & " -s"}, Ordenar(Equipo, "Apagar", "Yes"))
            Assert.Same(Imagen("PBECApagada").Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Bloquear_bloquea_el_equipo()
        For Each Equipo In {Original, Nueva}
            Assert.Equal({"/c psexec -accepteula -i 1 -s \\" & Red & Equipo & " C:\Bloqueo.bat"}, Ordenar(Equipo, "Bloquear", "Yes"))
            Assert.Same(Imagen("PBECBloqueada").Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Reiniciar_reinicia_el_equipo()
        ' Reiniciar is checked on station 11 instead of Nueva, in both labs.
        For Each Equipo In {Original, 11}
            Assert.Equal({"/C shutdown -m \\" & Red & Equipo & " -r"}, Ordenar(Equipo, "Reiniciar", "Yes"))
            Assert.Same(Imagen("PBECBloqueada").Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Instalar_copia_y_despues_instala()
        For Each Equipo In {Original, Nueva}
            ' The source host and the PsExec path come from the subclass, so one lab expects a
            ' full path and the other a bare file name.
            Assert.Equal({"/C xcopy \\" & Instaladores & "\Instaladores \\" & Red & Equipo & "\Instaladores\ /s /e /c /k /y /d",
                          "/C " & PsExec & " \\" & Red & Equipo & " C:\Instaladores\Instalar.bat"}, Ordenar(Equipo, "Instalar", "Yes", "Yes"))
            Assert.Single(Ordenar(Equipo, "Instalar", "Yes", "No"))
        Next
    End Sub

End Class

Public Class EC_V31_Pruebas
    Inherits Laboratorio_Pruebas

    Sub New()
        ' Station 1 is Original, 9 is Nueva, and the remaining seven numbers are the stations
        ' checked only for registration.
        MyBase.New(Pantallas.EC_V31, "192.168.11.", "ec", "203.0.113.42", "C:\Windows\System32\PsExec.exe", 1, 9, 3, 7, 13, 14, 15, 16, 21)
    End Sub

End Class

Public Class LC_V31_Pruebas
    Inherits Laboratorio_Pruebas

    Sub New()
        ' Stations 2 and 30 are Original and Nueva, 3 and 4 are checked only for registration, and
        ' PsExec is given without a directory.
        MyBase.New(Pantallas.LC_V31, "192.168.10.", "lc", "203.0.113.10", "PsExec.exe", 2, 30, 3, 4)
    End Sub

End Class
