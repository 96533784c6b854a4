Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's default forms, the message boxes answered as a user
''' would, the stand-in's log of station commands and the database.
''' </summary>
Module Ayudante

    ReadOnly Property Pantallas As Control_de_Accesos.My.MyProject.MyForms
        Get
            Return Control_de_Accesos.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The log that stubs/cmd.exe, the first cmd.exe on PATH, writes beside itself.</summary>
    ReadOnly Property Bitacora As String
        Get
            Dim Carpeta = Environment.GetEnvironmentVariable("PATH").Split(IO.Path.PathSeparator).First(Function(d) IO.File.Exists(IO.Path.Combine(d, "cmd.exe")))
            Return IO.Path.Combine(Carpeta, "cmd.exe.log")
        End Get
    End Property

    ''' <summary>
    ''' Runs accion; every message box it opens is answered with the next of respuestas ("Yes",
    ''' "No", "OK"; "OK" once they run out). Returns the text of each box, in order.
    ''' </summary>
    Function Responder(accion As Action, ParamArray respuestas() As String) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Reloj As New Timer With {.Interval = 200}
        AddHandler Reloj.Tick,
            Sub()
                For Each Caja As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Caja.GetType().Name <> "MessageBoxForm" Then Continue For
                    Textos.Add(CStr(Caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Caja)))
                    Dim Respuesta = If(Textos.Count <= respuestas.Length, respuestas(Textos.Count - 1), "OK")
                    Caja.Controls.OfType(Of Button)().First(Function(b) b.Text = Respuesta).PerformClick()
                Next
            End Sub
        Reloj.Start()
        Try
            accion()
        Finally
            Reloj.Stop()
        End Try
        Return Textos
    End Function

    ''' <summary>Empties the stand-in's log.</summary>
    Sub Limpiar_Bitacora()
        IO.File.Delete(Bitacora)
    End Sub

    ''' <summary>
    ''' The stand-in's log once it holds cuantas lines (Shell does not wait for it), at most 10 s.
    ''' With cuantas = 0 it waits one second, for lines that should not come.
    ''' </summary>
    Function Lineas(cuantas As Integer) As String()
        Dim Limite = Date.Now.AddSeconds(If(cuantas = 0, 1, 10))
        Dim Leidas As String() = {}
        Do
            If IO.File.Exists(Bitacora) Then Leidas = IO.File.ReadAllLines(Bitacora)
            If cuantas > 0 AndAlso Leidas.Length >= cuantas Then Exit Do
            Threading.Thread.Sleep(100)
        Loop While Date.Now < Limite
        Return Leidas
    End Function

    ''' <summary>The first value of a query on this machine's MariaDB.</summary>
    Function Consultar(sql As String, ParamArray valores() As Object) As Object
        Using Conexion As New MySqlConnection("server=localhost;user=root;password=;Allow User Variables=true")
            Conexion.Open()
            Dim Comando As New MySqlCommand(sql, Conexion)
            For i = 0 To valores.Length - 1
                Comando.Parameters.AddWithValue("@v" & i, valores(i))
            Next
            Return Comando.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A student in ca.alumnos with a matricula of its own; the station states reset.</summary>
    Function Nuevo_Alumno(nombres As String) As String
        Dim Matricula = (Date.Now.Ticks Mod 1000000000).ToString()
        Consultar("INSERT INTO ca.alumnos VALUES(@v0, @v1); UPDATE ca.pcs_ec SET id_estado_pc=1; UPDATE ca.pcs_lc SET id_estado_pc=1", Matricula, nombres)
        Return Matricula
    End Function

    ''' <summary>Raises a control's protected event method, as a key press or a load would.</summary>
    Sub Provocar(objeto As Object, metodo As String, argumento As EventArgs)
        objeto.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objeto, {argumento})
    End Sub

    ''' <summary>
    ''' The item of a station's menu, reached as a user does by right-clicking its picture: the
    ''' text box when Texto is Nothing, else the item with that caption.
    ''' </summary>
    Function Elemento(imagen As PictureBox, texto As String) As ToolStripItem
        Return imagen.ContextMenuStrip.Items.Cast(Of ToolStripItem)().First(Function(i) If(texto Is Nothing, TypeOf i Is ToolStripTextBox, i.Text = texto))
    End Function

    ''' <summary>Types the matricula in the station's text box and presses Enter.</summary>
    Function Registrar(imagen As PictureBox, matricula As String) As List(Of String)
        Dim Caja = CType(Elemento(imagen, Nothing), ToolStripTextBox)
        Caja.Text = matricula
        Return Responder(Sub() Provocar(Caja, "OnKeyDown", New KeyEventArgs(Keys.Enter)))
    End Function

    ''' <summary>Clicks a button or menu item with these answers; returns the stand-in's log.</summary>
    Function Pulsar(elemento As Object, ParamArray respuestas() As String) As String()
        Limpiar_Bitacora()
        Responder(Sub() elemento.PerformClick(), respuestas)
        Return Lineas(respuestas.Count(Function(r) r = "Yes"))
    End Function

    ''' <summary>Empties the station's picture, then clicks its menu item with these answers.</summary>
    Function Ordenar(imagen As PictureBox, texto As String, ParamArray respuestas() As String) As String()
        imagen.Image = Nothing
        Return Pulsar(Elemento(imagen, texto), respuestas)
    End Function

    ''' <summary>A form's control or menu item, or one of the program's default forms, by name.</summary>
    Function Campo(objeto As Object, nombre As String) As Object
        Return objeto.GetType().GetProperty(nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(objeto)
    End Function

End Module
