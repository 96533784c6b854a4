''' <summary>
''' Tests the external entry screen. Registering a matricula must give one registros row with an
''' entry time and leave the box empty, and the key filter must refuse letters only.
''' </summary>
Public Class Ingreso_Alumnos_Externos_V23_Pruebas

    <Fact>
    Sub Registrar_agrega_la_matricula_externa_por_Registros()
        Dim Pantalla = Pantallas.Ingreso_Alumnos_Externos_V23
        Pantalla.Show()
        ' Ticks keep the E-prefixed matricula new on each run, so the count of one sees only this
        ' row.
        Dim Matricula = "E" & Date.Now.Ticks Mod 100000000
        Pantalla.txtMatricula.Text = Matricula
        Pantalla.btnRegistrar.PerformClick()
        Assert.Equal(1L, Consultar("SELECT COUNT(*) FROM control_de_accesos.registros WHERE matricula_externos=@v0 AND hora_entrada IS NOT NULL", Matricula))
        Assert.Equal("", Pantalla.txtMatricula.Text)
        Pantalla.Close()
    End Sub

    <Fact>
    Sub El_filtro_deja_digitos_control_y_espacios_y_para_letras()
        Dim Pantalla = Pantallas.Ingreso_Alumnos_Externos_V23
        For Each Tecla In {"7"c, ChrW(8), " "c, "a"c}
            Dim Pulsacion As New KeyPressEventArgs(Tecla)
            Provocar(Pantalla.txtMatricula, "OnKeyPress", Pulsacion)
            Assert.Equal(Tecla = "a"c, Pulsacion.Handled)
        Next
        Pantalla.Close()
    End Sub

End Class
