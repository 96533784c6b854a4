Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program has several top-level screens: the first command-line argument names the
        ''' one to open (EC_V31, LC_V31, EC_V22, Ingreso_Alumnos_V3, Ingreso_Alumnos_V23,
        ''' Ingreso_Alumnos_Externos_V23), EC_V31 when there is none.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Dim Pantalla As String = "EC_V31"
            If Me.CommandLineArgs.Count > 0 Then Pantalla = Me.CommandLineArgs(0)
            Me.MainForm = CallByName(My.Forms, Pantalla, CallType.Get)
        End Sub
    End Class
End Namespace
