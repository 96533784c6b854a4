<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LC_V31
    Inherits System.Windows.Forms.Form

    Friend WithEvents PBECReiniciando As System.Windows.Forms.PictureBox
    Friend WithEvents PBECBloqueada As System.Windows.Forms.PictureBox
    Friend WithEvents Menu_Reinicar_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBECApagando2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBECEncendiendo As System.Windows.Forms.PictureBox
    Friend WithEvents PBECApagando1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBECIniciando As System.Windows.Forms.PictureBox
    Friend WithEvents PBECApagada As System.Windows.Forms.PictureBox
    Friend WithEvents PBECEncendida As System.Windows.Forms.PictureBox
    Friend WithEvents Menu_Bloquear_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PBEC11 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC11 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Encender_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Matricula_EC11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC11 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Nombre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PBEC10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PBEC09 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBEC12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PBEC04 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PBEC02 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PBEC03 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PBEC08 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PBEC05 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PBEC06 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PBEC07 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PBEC16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PBEC13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PBEC14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PBEC15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PBEC24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PBEC21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PBEC22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PBEC23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PBEC20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PBEC17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PBEC18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PBEC19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC19 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Matricula_EC19 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC18 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Encender_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Matricula_EC19 As System.Windows.Forms.ToolStripMenuItem
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The layout in its plainest form: the 40 stations in a grid of eight columns, each with its
    ''' label, its picture PBECnn (Apagada) and its menu CMSECnn; the Nombre box and the state
    ''' pictures, hidden, as EC_V31 has them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Etiquetas() As String = {"Label6", "Label7", "Label8", "Label5", "Label10", "Label11", "Label12", "Label9",
            "Label3", "Label2", "Label1", "Label4", "Label14", "Label15", "Label16", "Label13",
            "Label22", "Label23", "Label24", "Label21", "Label18", "Label19", "Label20", "Label17",
            "Label39", "Label40", "Label41", "Label38", "LC29", "LC30", "Label37", "Label34",
            "Label31", "Label32", "Label33", "Label30", "Label27", "Label28", "Label29", "Label26"}
        For Equipo = 1 To 40
            Dim N As String = Format(Equipo, "00")
            Dim Menu_Equipo As ContextMenuStrip = Crear(New ContextMenuStrip(Me.components), "CMSEC" & N)
            Menu_Equipo.Items.AddRange({Crear(New ToolStripMenuItem("Matricula"), "Menu_Matricula_EC" & N),
                Crear(New ToolStripTextBox(), "Matricula_EC" & N),
                Crear(New ToolStripMenuItem("Encender"), "Menu_Encender_EC" & N),
                Crear(New ToolStripMenuItem("Apagar"), "Menu_Apagar_EC" & N),
                Crear(New ToolStripMenuItem("Bloquear"), "Menu_Bloquear_EC" & N),
                Crear(New ToolStripMenuItem("Reiniciar"), If(Equipo = 11, "Menu_Reinicar_EC11", "Menu_Reiniciar_EC" & N)),
                Crear(New ToolStripMenuItem("Instalar"), "Menu_Instalar_EC" & N)})
            Dim Posicion As New Point(12 + ((Equipo - 1) Mod 8) * 60, 12 + ((Equipo - 1) \ 8) * 82)
            Me.Controls.Add(Crear(New Label With {.Text = "EC" & N, .AutoSize = True, .Location = Posicion}, Etiquetas(Equipo - 1)))
            Me.Controls.Add(Crear(New PictureBox With {.Image = My.Resources.Resources.Apagada, .ContextMenuStrip = Menu_Equipo,
                .Location = Posicion + New Size(0, 16), .Size = New Size(50, 50), .SizeMode = PictureBoxSizeMode.StretchImage}, "PBEC" & N))
        Next
        Me.Controls.Add(Crear(New TextBox With {.Visible = False}, "Nombre"))
        For Each Estado In {New With {.Nombre = "PBECApagada", .Imagen = My.Resources.Resources.Apagada},
                            New With {.Nombre = "PBECBloqueada", .Imagen = My.Resources.Resources.Bloqueada},
                            New With {.Nombre = "PBECApagando1", .Imagen = My.Resources.Resources.Apagando},
                            New With {.Nombre = "PBECApagando2", .Imagen = My.Resources.Resources.Apagando_2},
                            New With {.Nombre = "PBECReiniciando", .Imagen = My.Resources.Resources.Reiniciando},
                            New With {.Nombre = "PBECIniciando", .Imagen = My.Resources.Resources.Iniciando},
                            New With {.Nombre = "PBECEncendiendo", .Imagen = My.Resources.Resources.Iniciando_2},
                            New With {.Nombre = "PBECEncendida", .Imagen = My.Resources.Resources.Encendida}}
            Me.Controls.Add(Crear(New PictureBox With {.Image = Estado.Imagen, .Visible = False}, Estado.Nombre))
        Next
        Me.ClientSize = New System.Drawing.Size(492, 420)
        Me.Name = "LC_V31"
        Me.Text = "LC V 3.1"
    End Sub

    ''' <summary>Names a new control or menu item and sets the form's declared field of that name.</summary>
    Private Function Crear(ByVal Objeto As Object, ByVal Nombre As String) As Object
        Objeto.Name = Nombre
        Me.GetType().GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(Me, Objeto, Nothing)
        Return Objeto
    End Function
End Class
