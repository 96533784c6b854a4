' Records an external student's entry by inserting the typed matricula and the current time into
' the Registros table. The connection behind the inserts is opened at load and closed with the
' form. The key filter limits typing to digits, separators and control keys, and the box is
' cleared after every attempt.
Imports MySql.Data.MySqlClient
Public Class Ingreso_Alumnos_Externos_V23

    Private conexion As New MySqlConnection
    Private comandos As New MySqlCommand

    ''' <summary>
    ''' Opened once when the form loads and kept open until the form closes. If the open fails,
    ''' every later insert raises an error that the click handler shows.
    ''' </summary>
    Private Sub Ingresar_Alumnos_Externos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            conexion.ConnectionString = "server=localhost;user=root;password=;database=control_de_accesos"
            conexion.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Ingresar_Alumnos_Externos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        conexion.Close()
    End Sub

    Private Sub btnRegistrar_Click(sender As Object, e As EventArgs) Handles btnRegistrar.Click
        Try
            ' A new command is built on each click. An empty box is still inserted, and a failure
            ' such as a closed connection only shows a message.
            comandos = New MySqlCommand("INSERT INTO Registros(matricula_externos,hora_entrada)" & vbCr & "VALUES(@matricula_externos,@hora_entrada)", conexion)
            comandos.Parameters.AddWithValue("@matricula_externos", txtMatricula.Text)
            comandos.Parameters.AddWithValue("@hora_entrada", DateTime.Now)

            comandos.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtMatricula.Text = ""
    End Sub

    Private Sub txtMatricula_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMatricula.KeyPress
        ' Separators include the space bar, so spaces can be typed. Pasted text does not pass
        ' through KeyPress.
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsSeparator(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

End Class
