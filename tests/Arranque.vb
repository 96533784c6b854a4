''' <summary>
''' Checks which form the program's own startup chooses as its main form for the given arguments.
''' Pantalla_Inicial starts a half-second timer before Run; the tick, raised by Run's message loop,
''' records the main form's type name and closes that form, which ends Run and lets the name be
''' returned.
''' </summary>
Public Class Arranque

    ''' <summary>Runs the program's own start with these arguments; returns the main form's type.</summary>
    Private Function Pantalla_Inicial(ParamArray argumentos() As String) As String
        Dim Abierta As String = Nothing
        Dim Reloj As New Timer With {.Interval = 500}
        AddHandler Reloj.Tick,
            Sub()
                Reloj.Stop()
                Dim Principal = Control_de_Accesos.My.MyProject.Application.ApplicationContext.MainForm
                Abierta = Principal.GetType().Name
                Principal.Close()
            End Sub
        Reloj.Start()
        Control_de_Accesos.My.MyProject.Application.Run(argumentos)
        Return Abierta
    End Function

    <Fact>
    Sub Abre_la_pantalla_nombrada_y_EC_V31_sin_argumento()
        Assert.Equal("Ingreso_Alumnos_V23", Pantalla_Inicial("Ingreso_Alumnos_V23"))
        Assert.Equal("EC_V31", Pantalla_Inicial())
    End Sub

End Class
