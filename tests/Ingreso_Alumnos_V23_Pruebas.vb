''' <summary>
''' Tests the student entry screen. Entering a known matricula must add one registros row with an
''' entry time and empty the box, and the key filter must pass digits, backspace and symbols but
''' refuse letters.
''' </summary>
Public Class Ingreso_Alumnos_V23_Pruebas

    <Fact>
    Sub Ingresar_agrega_la_matricula_y_vacia_la_caja()
        Dim Pantalla = Pantallas.Ingreso_Alumnos_V23
        Pantalla.Show()
        ' A new student on each run keeps the count at one.
        Dim Matricula = Nuevo_Alumno("Ana")
        Pantalla.txtMatricula.Text = Matricula
        Pantalla.btnIngrsar.PerformClick()
        Assert.Equal(1L, Consultar("SELECT COUNT(*) FROM control_de_accesos.registros WHERE matricula=@v0 AND hora_entrada IS NOT NULL", Matricula))
        Assert.Equal("", Pantalla.txtMatricula.Text)
        Pantalla.Close()
    End Sub

    <Fact>
    Sub El_filtro_deja_digitos_control_y_simbolos_y_para_letras()
        Dim Pantalla = Pantallas.Ingreso_Alumnos_V23
        For Each Tecla In {"7"c, ChrW(8), "+"c, "a"c}
            Dim Pulsacion As New KeyPressEventArgs(Tecla)
            Provocar(Pantalla.txtMatricula, "OnKeyPress", Pulsacion)
            Assert.Equal(Tecla = "a"c, Pulsacion.Handled)
        Next
        Pantalla.Close()
    End Sub

End Class
