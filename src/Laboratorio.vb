Imports MySql.Data.MySqlClient

''' <summary>
''' The jobs of a lab screen's stations that have no code of their own (EC_V31's and LC_V31's), as
''' each screen's EC01 does them, for the station whose number ends the name of the menu item or
''' text box that raised the event.
''' </summary>
Public Class Laboratorio

    ReadOnly Pantalla As Form
    ReadOnly Sufijo, Direccion, Copiar_Desde, PsExec, Pregunta_Copia As String

    ''' <param name="Sufijo">"ec" or "lc": the tables registros_ec and pcs_ec, the settings Red_EC and MAC_EC.</param>
    ''' <param name="Direccion">The stations' addresses in the commands, to which the number is added.</param>
    ''' <param name="Copiar_Desde">The share that Instalar copies from.</param>
    ''' <param name="PsExec">The command that runs the installer.</param>
    Sub New(ByVal Pantalla As Form, ByVal Sufijo As String, ByVal Direccion As String, ByVal Copiar_Desde As String, ByVal PsExec As String, ByVal Pregunta_Copia As String)
        Me.Pantalla = Pantalla : Me.Sufijo = Sufijo : Me.Direccion = Direccion
        Me.Copiar_Desde = Copiar_Desde : Me.PsExec = PsExec : Me.Pregunta_Copia = Pregunta_Copia
    End Sub

    Private Function Equipo(ByVal sender As Object) As Integer
        Return Strings.Right(sender.Name, 2)
    End Function

    ''' <summary>A picture of the screen: the station's PBECnn, or a state picture such as PBECApagada.</summary>
    Private Function Imagen(ByVal Nombre As Object) As PictureBox
        Return Pantalla.Controls("PBEC" & If(TypeOf Nombre Is String, Nombre, Format(Nombre, "00")))
    End Function

    Private Function Ping(ByVal Numero As Integer) As Boolean
        Return My.Computer.Network.Ping(My.Settings("Red_" & UCase(Sufijo)) & Numero, 500)
    End Function

    ''' <summary>Shows the station locked when it answers the ping, off otherwise.</summary>
    Sub Verificar_Estado_de_Red(ByVal Numero As Integer)
        Imagen(Numero).Image = Imagen(If(Ping(Numero), "Bloqueada", "Apagada")).Image
    End Sub

    ''' <summary>Signs in the matricula typed in the station's text box (on Enter).</summary>
    Sub Registrar(ByVal Caja As ToolStripTextBox, ByVal Conexion As MySqlConnection)
        Dim Nombre As Control = Pantalla.Controls("Nombre")
        Dim Numero = Equipo(Caja)
        Dim Coincidencias As Byte
        Dim Datos As New DataSet
        Try
            If Caja.Text <> "" Then
                Dim Adaptador As New MySqlDataAdapter("SELECT * FROM alumnos WHERE matricula=@matricula", Conexion)
                Adaptador.SelectCommand.Parameters.AddWithValue("@matricula", Caja.Text)
                Adaptador.Fill(Datos, "alumnos")
                Coincidencias = Datos.Tables("alumnos").Rows.Count
            End If
            If Coincidencias <> 0 Then
                Caja.Text = Datos.Tables("alumnos").Rows(0).Item("matricula")
                Dim Registra As New MySqlCommand("INSERT INTO registros_" & Sufijo & "(matricula,hora_entrada,hora_salida,id_pc_" & Sufijo & ")" & vbCr & "VALUES(@matricula,@hora_entrada,@hora_salida,@id_pc)", Conexion)
                Registra.Parameters.AddWithValue("@matricula", Caja.Text)
                Registra.Parameters.AddWithValue("@hora_entrada", DateTime.Now)
                Registra.Parameters.AddWithValue("@hora_salida", DateTime.Now)
                Registra.Parameters.AddWithValue("@id_pc", Numero)
                Nombre.Text = Datos.Tables("alumnos").Rows(0).Item("nombres")
                Registra.ExecuteNonQuery()
                Dim Cambia_Estado As New MySqlCommand("UPDATE pcs_" & Sufijo & " SET id_estado_pc=2 WHERE id_pc_" & Sufijo & "=@id_pc", Conexion)
                Cambia_Estado.Parameters.AddWithValue("@id_pc", Numero)
                Cambia_Estado.ExecuteNonQuery()
                MsgBox("Matricula Registrada  " + Nombre.Text, vbInformation, "Aviso")
            Else
                MsgBox("Matricula no encontrada")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Caja.Text = ""
    End Sub

    ''' <summary>After a Yes, hands the command line to cmd.exe (waiting for it to end if Esperar); False after a No.</summary>
    Private Function Ordenar(ByVal Pregunta As String, ByVal Comando As String, Optional ByVal Esperar As Boolean = False) As Boolean
        If MsgBox(Pregunta, MsgBoxStyle.YesNo, "Si") <> MsgBoxResult.Yes Then Return False
        Shell("cmd.exe " & Comando, AppWinStyle.MinimizedFocus, Esperar, -1)
        Return True
    End Function

    Sub Encender(ByVal sender As Object)
        Dim Numero = Equipo(sender)
        Dim MAC As String = My.Settings("MAC_" & UCase(Sufijo)).Split(",")(Numero - 1)
        If Ordenar("Deseas Encender el Equipo?", "/Cwolcmd " & MAC & " " & Direccion & Numero & " 255.255.255.0 1") Then Verificar_Estado_de_Red(Numero)
    End Sub

    Sub Apagar(ByVal sender As Object)
        Dim Numero = Equipo(sender)
        If Not Ordenar("Deseas Apagar el Equipo?", "/Cshutdown -m \\" & Direccion & Numero & " -s") Then Exit Sub
        Imagen(Numero).Image = Imagen("Apagando1").Image
        If Ping(Numero) Then
            MsgBox("Responde al Ping.")
        Else
            MsgBox("No Responde al Ping.")
            Imagen(Numero).Image = Imagen("Apagada").Image
        End If
        Threading.Thread.Sleep(3000)
        Imagen(Numero).Image = Imagen("Apagada").Image
    End Sub

    Sub Bloquear(ByVal sender As Object)
        Dim Numero = Equipo(sender)
        If Not Ordenar("Deseas Bloquear el Equipo?", "/c psexec -accepteula -i 1 -s \\" & Direccion & Numero & " C:\Bloqueo.bat ") Then Exit Sub
        Threading.Thread.Sleep(3000)
        Imagen(Numero).Image = Imagen("Bloqueada").Image
        Threading.Thread.Sleep(3000)
    End Sub

    Sub Reiniciar(ByVal sender As Object)
        Dim Numero = Equipo(sender)
        If Not Ordenar("Deseas Reiniciar el Equipo?", "/C shutdown -m \\" & Direccion & Numero & " -r") Then Exit Sub
        Threading.Thread.Sleep(3000)
        Imagen(Numero).Image = Imagen("Reiniciando").Image
        Threading.Thread.Sleep(3000)
        Verificar_Estado_de_Red(Numero)
    End Sub

    Sub Instalar(ByVal sender As Object)
        Dim Numero = Equipo(sender)
        If Ordenar(Pregunta_Copia, "/C xcopy " & Copiar_Desde & " \\" & Direccion & Numero & "\Instaladores\ /s /e /c /k /y /d", True) Then
            Ordenar("Deseas Realizar la Instalacion?", "/C " & PsExec & " \\" & Direccion & Numero & " C:\Instaladores\Instalar.bat")
        End If
    End Sub

End Class
