' Records a student's entry by inserting the typed matricula and the current time into the
' registros table. The connection string comes from the Conexion_control_de_accesos setting, and
' the connection lives from load to close. Each click clears the box whether the insert worked or
' not.
Imports MySql.Data.MySqlClient
Public Class Ingreso_Alumnos_V23

    Private conexion As New MySqlConnection
    Private comandos As New MySqlCommand

    ''' <summary>
    ''' Opened once when the form loads and closed with the form. If it fails, each insert reports
    ''' its own error.
    ''' </summary>
    Private Sub Ingreso_Alumnos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            conexion.ConnectionString = My.Settings.Conexion_control_de_accesos
            conexion.Open()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Ingreso_Alumnos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        conexion.Close()
    End Sub

    Private Sub btnIngrsar_Click(sender As Object, e As EventArgs) Handles btnIngrsar.Click
        Try
            ' The text is not checked, so an empty matricula is inserted too.
            comandos = New MySqlCommand("INSERT INTO registros(matricula,hora_entrada)" & vbCr & "VALUES(@matricula,@hora_entrada)", conexion)
            comandos.Parameters.AddWithValue("@matricula", txtMatricula.Text)
            comandos.Parameters.AddWithValue("@hora_entrada", DateTime.Now)

            comandos.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtMatricula.Text = ""
    End Sub

    Private Sub txtMatricula_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMatricula.KeyPress
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsSymbol(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


End Class
