Public Class EC_V31_Pruebas
    Implements IDisposable

    Private ReadOnly Pantalla As Control_de_Accesos.EC_V31 = Pantallas.EC_V31

    Sub New()
        Assert.Empty(Responder(AddressOf Pantalla.Show))
        Limpiar_Bitacora()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Pantalla.Close()
    End Sub

    Private Function Imagen(equipo As Integer) As PictureBox
        Return Pantalla.Controls("PBEC" & Format(equipo, "00"))
    End Function

    ''' <summary>Clicks the station's menu item with these answers; returns the stand-in's log.</summary>
    Private Function Ordenar(equipo As Integer, texto As String, ParamArray respuestas() As String) As String()
        Imagen(equipo).Image = Nothing
        Responder(Sub() Elemento(Imagen(equipo), texto).PerformClick(), respuestas)
        Return Lineas(respuestas.Count(Function(r) r = "Yes"))
    End Function

    <Fact>
    Sub Load_muestra_bloqueado_cada_equipo_que_responde()
        For Each Equipo In {1, 9, 24}
            Assert.Same(Pantalla.PBECBloqueada.Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Registrar_una_matricula_marca_el_equipo()
        For Each Equipo In {1, 3, 7, 21}
            Dim Matricula = Nuevo_Alumno("Ana")
            Assert.Equal({"Matricula Registrada  Ana"}, Registrar(Imagen(Equipo), Matricula))
            Assert.Equal(1L, Consultar("SELECT COUNT(*) FROM ca.registros_ec WHERE matricula=@v0 AND id_pc_ec=@v1 AND hora_salida IS NOT NULL", Matricula, Equipo))
            Assert.Equal(CStr(Equipo), Consultar("SELECT GROUP_CONCAT(id_pc_ec) FROM ca.pcs_ec WHERE id_estado_pc=2"))
            Assert.Equal("Ana", Pantalla.Nombre.Text)
            Assert.Equal("", Elemento(Imagen(Equipo), Nothing).Text)
        Next
    End Sub

    <Fact>
    Sub Una_matricula_desconocida_o_vacia_no_se_encuentra()
        For Each Equipo In {1, 9}
            For Each Matricula In {"no-existe", ""}
                Assert.Equal({"Matricula no encontrada"}, Registrar(Imagen(Equipo), Matricula))
                Assert.Equal("", Elemento(Imagen(Equipo), Nothing).Text)
            Next
        Next
    End Sub

    <Fact>
    Sub Encender_despierta_el_equipo_por_su_MAC()
        Assert.Equal({"/Cwolcmd B0:22:7A:2C:F0:80 192.168.11.1 255.255.255.0 1"}, Ordenar(1, "Encender", "Yes"))
        Assert.Same(Pantalla.PBECBloqueada.Image, Imagen(1).Image)
        Limpiar_Bitacora()
        Assert.Equal({"/Cwolcmd A4:1F:72:87:BF:08 192.168.11.9 255.255.255.0 1"}, Ordenar(9, "Encender", "Yes"))
        Assert.Same(Pantalla.PBECBloqueada.Image, Imagen(9).Image)
        Limpiar_Bitacora()
        Assert.Empty(Ordenar(9, "Encender", "No"))
        Assert.Null(Imagen(9).Image)
    End Sub

    <Fact>
    Sub Apagar_apaga_el_equipo()
        For Each Equipo In {1, 9}
            Limpiar_Bitacora()
            Assert.Equal({"/Cshutdown -m \\192.168.11." & Equipo & " -s"}, Ordenar(Equipo, "Apagar", "Yes"))
            Assert.Same(Pantalla.PBECApagada.Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Bloquear_bloquea_el_equipo()
        For Each Equipo In {1, 9}
            Limpiar_Bitacora()
            Assert.Equal({"/c psexec -accepteula -i 1 -s \\192.168.11." & Equipo & " C:\Bloqueo.bat"}, Ordenar(Equipo, "Bloquear", "Yes"))
            Assert.Same(Pantalla.PBECBloqueada.Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Reiniciar_reinicia_el_equipo()
        For Each Equipo In {1, 11}
            Limpiar_Bitacora()
            Assert.Equal({"/C shutdown -m \\192.168.11." & Equipo & " -r"}, Ordenar(Equipo, "Reiniciar", "Yes"))
            Assert.Same(Pantalla.PBECBloqueada.Image, Imagen(Equipo).Image)
        Next
    End Sub

    <Fact>
    Sub Instalar_copia_y_despues_instala()
        For Each Equipo In {1, 9}
            Limpiar_Bitacora()
            Assert.Equal({"/C xcopy \\203.0.113.42\Instaladores \\192.168.11." & Equipo & "\Instaladores\ /s /e /c /k /y /d",
                          "/C C:\Windows\System32\PsExec.exe \\192.168.11." & Equipo & " C:\Instaladores\Instalar.bat"}, Ordenar(Equipo, "Instalar", "Yes", "Yes"))
            Limpiar_Bitacora()
            Assert.Single(Ordenar(Equipo, "Instalar", "Yes", "No"))
        Next
    End Sub

End Class
