<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PBECReiniciando = New System.Windows.Forms.PictureBox
        Me.PBECBloqueada = New System.Windows.Forms.PictureBox
        Me.Menu_Reinicar_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.PBECApagando2 = New System.Windows.Forms.PictureBox
        Me.PBECEncendiendo = New System.Windows.Forms.PictureBox
        Me.PBECApagando1 = New System.Windows.Forms.PictureBox
        Me.PBECIniciando = New System.Windows.Forms.PictureBox
        Me.PBECApagada = New System.Windows.Forms.PictureBox
        Me.PBECEncendida = New System.Windows.Forms.PictureBox
        Me.Menu_Bloquear_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.PBEC11 = New System.Windows.Forms.PictureBox
        Me.CMSEC11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC11 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC11 = New System.Windows.Forms.ToolStripMenuItem
        Me.Nombre = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PBEC10 = New System.Windows.Forms.PictureBox
        Me.CMSEC10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC10 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.PBEC09 = New System.Windows.Forms.PictureBox
        Me.CMSEC09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC09 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC09 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label4 = New System.Windows.Forms.Label
        Me.PBEC12 = New System.Windows.Forms.PictureBox
        Me.CMSEC12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC12 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC12 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label5 = New System.Windows.Forms.Label
        Me.PBEC04 = New System.Windows.Forms.PictureBox
        Me.CMSEC04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC04 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC04 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label6 = New System.Windows.Forms.Label
        Me.CMSEC18 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC18 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC18 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label7 = New System.Windows.Forms.Label
        Me.PBEC02 = New System.Windows.Forms.PictureBox
        Me.CMSEC02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC02 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC02 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label8 = New System.Windows.Forms.Label
        Me.PBEC03 = New System.Windows.Forms.PictureBox
        Me.CMSEC03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC03 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC03 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PBEC05 = New System.Windows.Forms.PictureBox
        Me.CMSEC05 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC05 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC05 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label11 = New System.Windows.Forms.Label
        Me.PBEC06 = New System.Windows.Forms.PictureBox
        Me.CMSEC06 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC06 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC06 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.PBEC17 = New System.Windows.Forms.PictureBox
        Me.CMSEC17 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC17 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC17 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label23 = New System.Windows.Forms.Label
        Me.PBEC18 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.PBEC19 = New System.Windows.Forms.PictureBox
        Me.CMSEC19 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC19 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC19 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label25 = New System.Windows.Forms.Label
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RenombrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Check_09 = New System.Windows.Forms.CheckBox
        Me.Check_10 = New System.Windows.Forms.CheckBox
        Me.Check_11 = New System.Windows.Forms.CheckBox
        Me.Check_12 = New System.Windows.Forms.CheckBox
        Me.Check_19 = New System.Windows.Forms.CheckBox
        Me.CMSEC01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.Matricula_EC01 = New System.Windows.Forms.ToolStripTextBox
        Me.Menu_Encender_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Apagar_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bloquear_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Reiniciar_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Instalar_EC01 = New System.Windows.Forms.ToolStripMenuItem
        Me.PBEC01 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC11.SuspendLayout()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC10.SuspendLayout()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC09.SuspendLayout()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC12.SuspendLayout()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC04.SuspendLayout()
        Me.CMSEC18.SuspendLayout()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC02.SuspendLayout()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC03.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC05.SuspendLayout()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC06.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC17.SuspendLayout()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC19.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.CMSEC01.SuspendLayout()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBECReiniciando
        '
        Me.PBECReiniciando.AccessibleName = ""
        Me.PBECReiniciando.Image = Global.Control_de_Accesos.My.Resources.Resources.Reiniciando
        Me.PBECReiniciando.Location = New System.Drawing.Point(704, 320)
        Me.PBECReiniciando.Name = "PBECReiniciando"
        Me.PBECReiniciando.Size = New System.Drawing.Size(50, 50)
        Me.PBECReiniciando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECReiniciando.TabIndex = 215
        Me.PBECReiniciando.TabStop = False
        Me.PBECReiniciando.Visible = False
        '
        'PBECBloqueada
        '
        Me.PBECBloqueada.AccessibleName = ""
        Me.PBECBloqueada.Image = Global.Control_de_Accesos.My.Resources.Resources.Bloqueada
        Me.PBECBloqueada.Location = New System.Drawing.Point(648, 168)
        Me.PBECBloqueada.Name = "PBECBloqueada"
        Me.PBECBloqueada.Size = New System.Drawing.Size(50, 50)
        Me.PBECBloqueada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECBloqueada.TabIndex = 216
        Me.PBECBloqueada.TabStop = False
        Me.PBECBloqueada.Visible = False
        '
        'Menu_Reinicar_EC11
        '
        Me.Menu_Reinicar_EC11.Name = "Menu_Reinicar_EC11"
        Me.Menu_Reinicar_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reinicar_EC11.Text = "Reiniciar"
        '
        'PBECApagando2
        '
        Me.PBECApagando2.AccessibleName = ""
        Me.PBECApagando2.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagando_2
        Me.PBECApagando2.Location = New System.Drawing.Point(648, 245)
        Me.PBECApagando2.Name = "PBECApagando2"
        Me.PBECApagando2.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagando2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagando2.TabIndex = 214
        Me.PBECApagando2.TabStop = False
        Me.PBECApagando2.Visible = False
        '
        'PBECEncendiendo
        '
        Me.PBECEncendiendo.AccessibleName = ""
        Me.PBECEncendiendo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PBECEncendiendo.Image = Global.Control_de_Accesos.My.Resources.Resources.Iniciando_2
        Me.PBECEncendiendo.Location = New System.Drawing.Point(648, 94)
        Me.PBECEncendiendo.Name = "PBECEncendiendo"
        Me.PBECEncendiendo.Size = New System.Drawing.Size(50, 50)
        Me.PBECEncendiendo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECEncendiendo.TabIndex = 213
        Me.PBECEncendiendo.TabStop = False
        Me.PBECEncendiendo.Visible = False
        '
        'PBECApagando1
        '
        Me.PBECApagando1.AccessibleName = ""
        Me.PBECApagando1.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagando
        Me.PBECApagando1.Location = New System.Drawing.Point(704, 245)
        Me.PBECApagando1.Name = "PBECApagando1"
        Me.PBECApagando1.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagando1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagando1.TabIndex = 212
        Me.PBECApagando1.TabStop = False
        Me.PBECApagando1.Visible = False
        '
        'PBECIniciando
        '
        Me.PBECIniciando.AccessibleName = ""
        Me.PBECIniciando.Image = Global.Control_de_Accesos.My.Resources.Resources.Iniciando
        Me.PBECIniciando.Location = New System.Drawing.Point(704, 94)
        Me.PBECIniciando.Name = "PBECIniciando"
        Me.PBECIniciando.Size = New System.Drawing.Size(50, 50)
        Me.PBECIniciando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECIniciando.TabIndex = 211
        Me.PBECIniciando.TabStop = False
        Me.PBECIniciando.Visible = False
        '
        'PBECApagada
        '
        Me.PBECApagada.AccessibleName = ""
        Me.PBECApagada.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBECApagada.Location = New System.Drawing.Point(704, 25)
        Me.PBECApagada.Name = "PBECApagada"
        Me.PBECApagada.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagada.TabIndex = 209
        Me.PBECApagada.TabStop = False
        Me.PBECApagada.Visible = False
        '
        'PBECEncendida
        '
        Me.PBECEncendida.AccessibleName = ""
        Me.PBECEncendida.Image = Global.Control_de_Accesos.My.Resources.Resources.Encendida
        Me.PBECEncendida.Location = New System.Drawing.Point(704, 168)
        Me.PBECEncendida.Name = "PBECEncendida"
        Me.PBECEncendida.Size = New System.Drawing.Size(50, 50)
        Me.PBECEncendida.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECEncendida.TabIndex = 210
        Me.PBECEncendida.TabStop = False
        Me.PBECEncendida.Visible = False
        '
        'Menu_Bloquear_EC11
        '
        Me.Menu_Bloquear_EC11.Name = "Menu_Bloquear_EC11"
        Me.Menu_Bloquear_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC11.Text = "Bloquear"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(168, 410)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "EC11"
        '
        'PBEC11
        '
        Me.PBEC11.AccessibleName = ""
        Me.PBEC11.ContextMenuStrip = Me.CMSEC11
        Me.PBEC11.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC11.Location = New System.Drawing.Point(124, 160)
        Me.PBEC11.Name = "PBEC11"
        Me.PBEC11.Size = New System.Drawing.Size(50, 50)
        Me.PBEC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC11.TabIndex = 207
        Me.PBEC11.TabStop = False
        '
        'CMSEC11
        '
        Me.CMSEC11.AccessibleDescription = ""
        Me.CMSEC11.AccessibleName = ""
        Me.CMSEC11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC11, Me.Matricula_EC11, Me.Menu_Encender_EC11, Me.Menu_Apagar_EC11, Me.Menu_Bloquear_EC11, Me.Menu_Reinicar_EC11, Me.Menu_Instalar_EC11})
        Me.CMSEC11.Name = "ContextMenuStrip1"
        Me.CMSEC11.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC11.Tag = ""
        '
        'Menu_Matricula_EC11
        '
        Me.Menu_Matricula_EC11.Name = "Menu_Matricula_EC11"
        Me.Menu_Matricula_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC11.Text = "Matricula"
        '
        'Matricula_EC11
        '
        Me.Matricula_EC11.Name = "Matricula_EC11"
        Me.Matricula_EC11.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC11
        '
        Me.Menu_Encender_EC11.Name = "Menu_Encender_EC11"
        Me.Menu_Encender_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC11.Text = "Encender"
        '
        'Menu_Apagar_EC11
        '
        Me.Menu_Apagar_EC11.Name = "Menu_Apagar_EC11"
        Me.Menu_Apagar_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC11.Text = "Apagar"
        '
        'Menu_Instalar_EC11
        '
        Me.Menu_Instalar_EC11.Name = "Menu_Instalar_EC11"
        Me.Menu_Instalar_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC11.Text = "Instalar"
        '
        'Nombre
        '
        Me.Nombre.Location = New System.Drawing.Point(779, 96)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(100, 20)
        Me.Nombre.TabIndex = 219
        Me.Nombre.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(129, 410)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 221
        Me.Label2.Text = "EC10"
        '
        'PBEC10
        '
        Me.PBEC10.AccessibleName = ""
        Me.PBEC10.ContextMenuStrip = Me.CMSEC10
        Me.PBEC10.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC10.Location = New System.Drawing.Point(68, 160)
        Me.PBEC10.Name = "PBEC10"
        Me.PBEC10.Size = New System.Drawing.Size(50, 50)
        Me.PBEC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC10.TabIndex = 220
        Me.PBEC10.TabStop = False
        '
        'CMSEC10
        '
        Me.CMSEC10.AccessibleDescription = ""
        Me.CMSEC10.AccessibleName = ""
        Me.CMSEC10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC10, Me.Matricula_EC10, Me.Menu_Encender_EC10, Me.Menu_Apagar_EC10, Me.Menu_Bloquear_EC10, Me.Menu_Reiniciar_EC10, Me.Menu_Instalar_EC10})
        Me.CMSEC10.Name = "ContextMenuStrip1"
        Me.CMSEC10.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC10.Tag = ""
        '
        'Menu_Matricula_EC10
        '
        Me.Menu_Matricula_EC10.Name = "Menu_Matricula_EC10"
        Me.Menu_Matricula_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC10.Text = "Matricula"
        '
        'Matricula_EC10
        '
        Me.Matricula_EC10.Name = "Matricula_EC10"
        Me.Matricula_EC10.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC10
        '
        Me.Menu_Encender_EC10.Name = "Menu_Encender_EC10"
        Me.Menu_Encender_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC10.Text = "Encender"
        '
        'Menu_Apagar_EC10
        '
        Me.Menu_Apagar_EC10.Name = "Menu_Apagar_EC10"
        Me.Menu_Apagar_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC10.Text = "Apagar"
        '
        'Menu_Bloquear_EC10
        '
        Me.Menu_Bloquear_EC10.Name = "Menu_Bloquear_EC10"
        Me.Menu_Bloquear_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC10.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC10
        '
        Me.Menu_Reiniciar_EC10.Name = "Menu_Reiniciar_EC10"
        Me.Menu_Reiniciar_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC10.Text = "Reiniciar"
        '
        'Menu_Instalar_EC10
        '
        Me.Menu_Instalar_EC10.Name = "Menu_Instalar_EC10"
        Me.Menu_Instalar_EC10.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC10.Text = "Instalar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(85, 410)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 223
        Me.Label3.Text = "EC09"
        '
        'PBEC09
        '
        Me.PBEC09.AccessibleName = ""
        Me.PBEC09.ContextMenuStrip = Me.CMSEC09
        Me.PBEC09.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC09.Location = New System.Drawing.Point(12, 160)
        Me.PBEC09.Name = "PBEC09"
        Me.PBEC09.Size = New System.Drawing.Size(50, 50)
        Me.PBEC09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC09.TabIndex = 222
        Me.PBEC09.TabStop = False
        '
        'CMSEC09
        '
        Me.CMSEC09.AccessibleDescription = ""
        Me.CMSEC09.AccessibleName = ""
        Me.CMSEC09.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC09, Me.Matricula_EC09, Me.Menu_Encender_EC09, Me.Menu_Apagar_EC09, Me.Menu_Bloquear_EC09, Me.Menu_Reiniciar_EC09, Me.Menu_Instalar_EC09})
        Me.CMSEC09.Name = "ContextMenuStrip1"
        Me.CMSEC09.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC09.Tag = ""
        '
        'Menu_Matricula_EC09
        '
        Me.Menu_Matricula_EC09.Name = "Menu_Matricula_EC09"
        Me.Menu_Matricula_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC09.Text = "Matricula"
        '
        'Matricula_EC09
        '
        Me.Matricula_EC09.Name = "Matricula_EC09"
        Me.Matricula_EC09.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC09
        '
        Me.Menu_Encender_EC09.Name = "Menu_Encender_EC09"
        Me.Menu_Encender_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC09.Text = "Encender"
        '
        'Menu_Apagar_EC09
        '
        Me.Menu_Apagar_EC09.Name = "Menu_Apagar_EC09"
        Me.Menu_Apagar_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC09.Text = "Apagar"
        '
        'Menu_Bloquear_EC09
        '
        Me.Menu_Bloquear_EC09.Name = "Menu_Bloquear_EC09"
        Me.Menu_Bloquear_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC09.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC09
        '
        Me.Menu_Reiniciar_EC09.Name = "Menu_Reiniciar_EC09"
        Me.Menu_Reiniciar_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC09.Text = "Reiniciar"
        '
        'Menu_Instalar_EC09
        '
        Me.Menu_Instalar_EC09.Name = "Menu_Instalar_EC09"
        Me.Menu_Instalar_EC09.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC09.Text = "Instalar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(221, 410)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 225
        Me.Label4.Text = "EC12"
        '
        'PBEC12
        '
        Me.PBEC12.AccessibleName = ""
        Me.PBEC12.ContextMenuStrip = Me.CMSEC12
        Me.PBEC12.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC12.Location = New System.Drawing.Point(180, 160)
        Me.PBEC12.Name = "PBEC12"
        Me.PBEC12.Size = New System.Drawing.Size(50, 50)
        Me.PBEC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC12.TabIndex = 224
        Me.PBEC12.TabStop = False
        '
        'CMSEC12
        '
        Me.CMSEC12.AccessibleDescription = ""
        Me.CMSEC12.AccessibleName = ""
        Me.CMSEC12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC12, Me.Matricula_EC12, Me.Menu_Encender_EC12, Me.Menu_Apagar_EC12, Me.Menu_Bloquear_EC12, Me.Menu_Reiniciar_EC12, Me.Menu_Instalar_EC12})
        Me.CMSEC12.Name = "ContextMenuStrip1"
        Me.CMSEC12.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC12.Tag = ""
        '
        'Menu_Matricula_EC12
        '
        Me.Menu_Matricula_EC12.Name = "Menu_Matricula_EC12"
        Me.Menu_Matricula_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC12.Text = "Matricula"
        '
        'Matricula_EC12
        '
        Me.Matricula_EC12.Name = "Matricula_EC12"
        Me.Matricula_EC12.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC12
        '
        Me.Menu_Encender_EC12.Name = "Menu_Encender_EC12"
        Me.Menu_Encender_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC12.Text = "Encender"
        '
        'Menu_Apagar_EC12
        '
        Me.Menu_Apagar_EC12.Name = "Menu_Apagar_EC12"
        Me.Menu_Apagar_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC12.Text = "Apagar"
        '
        'Menu_Bloquear_EC12
        '
        Me.Menu_Bloquear_EC12.Name = "Menu_Bloquear_EC12"
        Me.Menu_Bloquear_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC12.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC12
        '
        Me.Menu_Reiniciar_EC12.Name = "Menu_Reiniciar_EC12"
        Me.Menu_Reiniciar_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC12.Text = "Reiniciar"
        '
        'Menu_Instalar_EC12
        '
        Me.Menu_Instalar_EC12.Name = "Menu_Instalar_EC12"
        Me.Menu_Instalar_EC12.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC12.Text = "Instalar"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(186, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 233
        Me.Label5.Text = "EC04"
        '
        'PBEC04
        '
        Me.PBEC04.AccessibleName = ""
        Me.PBEC04.ContextMenuStrip = Me.CMSEC04
        Me.PBEC04.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC04.Location = New System.Drawing.Point(180, 78)
        Me.PBEC04.Name = "PBEC04"
        Me.PBEC04.Size = New System.Drawing.Size(50, 50)
        Me.PBEC04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC04.TabIndex = 232
        Me.PBEC04.TabStop = False
        '
        'CMSEC04
        '
        Me.CMSEC04.AccessibleDescription = ""
        Me.CMSEC04.AccessibleName = ""
        Me.CMSEC04.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC04, Me.Matricula_EC04, Me.Menu_Encender_EC04, Me.Menu_Apagar_EC04, Me.Menu_Bloquear_EC04, Me.Menu_Reiniciar_EC04, Me.Menu_Instalar_EC04})
        Me.CMSEC04.Name = "ContextMenuStrip1"
        Me.CMSEC04.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC04.Tag = ""
        '
        'Menu_Matricula_EC04
        '
        Me.Menu_Matricula_EC04.Name = "Menu_Matricula_EC04"
        Me.Menu_Matricula_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC04.Text = "Matricula"
        '
        'Matricula_EC04
        '
        Me.Matricula_EC04.Name = "Matricula_EC04"
        Me.Matricula_EC04.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC04
        '
        Me.Menu_Encender_EC04.Name = "Menu_Encender_EC04"
        Me.Menu_Encender_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC04.Text = "Encender"
        '
        'Menu_Apagar_EC04
        '
        Me.Menu_Apagar_EC04.Name = "Menu_Apagar_EC04"
        Me.Menu_Apagar_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC04.Text = "Apagar"
        '
        'Menu_Bloquear_EC04
        '
        Me.Menu_Bloquear_EC04.Name = "Menu_Bloquear_EC04"
        Me.Menu_Bloquear_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC04.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC04
        '
        Me.Menu_Reiniciar_EC04.Name = "Menu_Reiniciar_EC04"
        Me.Menu_Reiniciar_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC04.Text = "Reiniciar"
        '
        'Menu_Instalar_EC04
        '
        Me.Menu_Instalar_EC04.Name = "Menu_Instalar_EC04"
        Me.Menu_Instalar_EC04.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC04.Text = "Instalar"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 231
        Me.Label6.Text = "EC01"
        '
        'CMSEC18
        '
        Me.CMSEC18.AccessibleDescription = ""
        Me.CMSEC18.AccessibleName = ""
        Me.CMSEC18.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC18, Me.Matricula_EC18, Me.Menu_Encender_EC18, Me.Menu_Apagar_EC18, Me.Menu_Bloquear_EC18, Me.Menu_Reiniciar_EC18, Me.Menu_Instalar_EC18})
        Me.CMSEC18.Name = "ContextMenuStrip1"
        Me.CMSEC18.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC18.Tag = ""
        '
        'Menu_Matricula_EC18
        '
        Me.Menu_Matricula_EC18.Name = "Menu_Matricula_EC18"
        Me.Menu_Matricula_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC18.Text = "Matricula"
        '
        'Matricula_EC18
        '
        Me.Matricula_EC18.Name = "Matricula_EC18"
        Me.Matricula_EC18.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC18
        '
        Me.Menu_Encender_EC18.Name = "Menu_Encender_EC18"
        Me.Menu_Encender_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC18.Text = "Encender"
        '
        'Menu_Apagar_EC18
        '
        Me.Menu_Apagar_EC18.Name = "Menu_Apagar_EC18"
        Me.Menu_Apagar_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC18.Text = "Apagar"
        '
        'Menu_Bloquear_EC18
        '
        Me.Menu_Bloquear_EC18.Name = "Menu_Bloquear_EC18"
        Me.Menu_Bloquear_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC18.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC18
        '
        Me.Menu_Reiniciar_EC18.Name = "Menu_Reiniciar_EC18"
        Me.Menu_Reiniciar_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC18.Text = "Reiniciar"
        '
        'Menu_Instalar_EC18
        '
        Me.Menu_Instalar_EC18.Name = "Menu_Instalar_EC18"
        Me.Menu_Instalar_EC18.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC18.Text = "intalar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(74, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 229
        Me.Label7.Text = "EC02"
        '
        'PBEC02
        '
        Me.PBEC02.AccessibleName = ""
        Me.PBEC02.ContextMenuStrip = Me.CMSEC02
        Me.PBEC02.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC02.Location = New System.Drawing.Point(68, 78)
        Me.PBEC02.Name = "PBEC02"
        Me.PBEC02.Size = New System.Drawing.Size(50, 50)
        Me.PBEC02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC02.TabIndex = 228
        Me.PBEC02.TabStop = False
        '
        'CMSEC02
        '
        Me.CMSEC02.AccessibleDescription = ""
        Me.CMSEC02.AccessibleName = ""
        Me.CMSEC02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC02, Me.Matricula_EC02, Me.Menu_Encender_EC02, Me.Menu_Apagar_EC02, Me.Menu_Bloquear_EC02, Me.Menu_Reiniciar_EC02, Me.Menu_Instalar_EC02})
        Me.CMSEC02.Name = "ContextMenuStrip1"
        Me.CMSEC02.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC02.Tag = ""
        '
        'Menu_Matricula_EC02
        '
        Me.Menu_Matricula_EC02.Name = "Menu_Matricula_EC02"
        Me.Menu_Matricula_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC02.Text = "Matricula"
        '
        'Matricula_EC02
        '
        Me.Matricula_EC02.Name = "Matricula_EC02"
        Me.Matricula_EC02.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC02
        '
        Me.Menu_Encender_EC02.Name = "Menu_Encender_EC02"
        Me.Menu_Encender_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC02.Text = "Encender"
        '
        'Menu_Apagar_EC02
        '
        Me.Menu_Apagar_EC02.Name = "Menu_Apagar_EC02"
        Me.Menu_Apagar_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC02.Text = "Apagar"
        '
        'Menu_Bloquear_EC02
        '
        Me.Menu_Bloquear_EC02.Name = "Menu_Bloquear_EC02"
        Me.Menu_Bloquear_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC02.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC02
        '
        Me.Menu_Reiniciar_EC02.Name = "Menu_Reiniciar_EC02"
        Me.Menu_Reiniciar_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC02.Text = "Reiniciar"
        '
        'Menu_Instalar_EC02
        '
        Me.Menu_Instalar_EC02.Name = "Menu_Instalar_EC02"
        Me.Menu_Instalar_EC02.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC02.Text = "Instalar"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(130, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 227
        Me.Label8.Text = "EC03"
        '
        'PBEC03
        '
        Me.PBEC03.AccessibleName = ""
        Me.PBEC03.ContextMenuStrip = Me.CMSEC03
        Me.PBEC03.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC03.Location = New System.Drawing.Point(124, 78)
        Me.PBEC03.Name = "PBEC03"
        Me.PBEC03.Size = New System.Drawing.Size(50, 50)
        Me.PBEC03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC03.TabIndex = 226
        Me.PBEC03.TabStop = False
        '
        'CMSEC03
        '
        Me.CMSEC03.AccessibleDescription = ""
        Me.CMSEC03.AccessibleName = ""
        Me.CMSEC03.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC03, Me.Matricula_EC03, Me.Menu_Encender_EC03, Me.Menu_Apagar_EC03, Me.Menu_Bloquear_EC03, Me.Menu_Reiniciar_EC03, Me.Menu_Instalar_EC03})
        Me.CMSEC03.Name = "ContextMenuStrip1"
        Me.CMSEC03.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC03.Tag = ""
        '
        'Menu_Matricula_EC03
        '
        Me.Menu_Matricula_EC03.Name = "Menu_Matricula_EC03"
        Me.Menu_Matricula_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC03.Text = "Matricula"
        '
        'Matricula_EC03
        '
        Me.Matricula_EC03.Name = "Matricula_EC03"
        Me.Matricula_EC03.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC03
        '
        Me.Menu_Encender_EC03.Name = "Menu_Encender_EC03"
        Me.Menu_Encender_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC03.Text = "Encender"
        '
        'Menu_Apagar_EC03
        '
        Me.Menu_Apagar_EC03.Name = "Menu_Apagar_EC03"
        Me.Menu_Apagar_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC03.Text = "Apagar"
        '
        'Menu_Bloquear_EC03
        '
        Me.Menu_Bloquear_EC03.Name = "Menu_Bloquear_EC03"
        Me.Menu_Bloquear_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC03.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC03
        '
        Me.Menu_Reiniciar_EC03.Name = "Menu_Reiniciar_EC03"
        Me.Menu_Reiniciar_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC03.Text = "Reiniciar"
        '
        'Menu_Instalar_EC03
        '
        Me.Menu_Instalar_EC03.Name = "Menu_Instalar_EC03"
        Me.Menu_Instalar_EC03.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC03.Text = "Instalar"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(458, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 249
        Me.Label9.Text = "EC08"
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleName = ""
        Me.PictureBox8.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox8.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox8.Location = New System.Drawing.Point(452, 78)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 248
        Me.PictureBox8.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(290, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "EC05"
        '
        'PBEC05
        '
        Me.PBEC05.AccessibleName = ""
        Me.PBEC05.ContextMenuStrip = Me.CMSEC05
        Me.PBEC05.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC05.Location = New System.Drawing.Point(284, 78)
        Me.PBEC05.Name = "PBEC05"
        Me.PBEC05.Size = New System.Drawing.Size(50, 50)
        Me.PBEC05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC05.TabIndex = 246
        Me.PBEC05.TabStop = False
        '
        'CMSEC05
        '
        Me.CMSEC05.AccessibleDescription = ""
        Me.CMSEC05.AccessibleName = ""
        Me.CMSEC05.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC05, Me.Matricula_EC05, Me.Menu_Encender_EC05, Me.Menu_Apagar_EC05, Me.Menu_Bloquear_EC05, Me.Menu_Reiniciar_EC05, Me.Menu_Instalar_EC05})
        Me.CMSEC05.Name = "ContextMenuStrip1"
        Me.CMSEC05.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC05.Tag = ""
        '
        'Menu_Matricula_EC05
        '
        Me.Menu_Matricula_EC05.Name = "Menu_Matricula_EC05"
        Me.Menu_Matricula_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC05.Text = "Matricula"
        '
        'Matricula_EC05
        '
        Me.Matricula_EC05.Name = "Matricula_EC05"
        Me.Matricula_EC05.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC05
        '
        Me.Menu_Encender_EC05.Name = "Menu_Encender_EC05"
        Me.Menu_Encender_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC05.Text = "Encender"
        '
        'Menu_Apagar_EC05
        '
        Me.Menu_Apagar_EC05.Name = "Menu_Apagar_EC05"
        Me.Menu_Apagar_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC05.Text = "Apagar"
        '
        'Menu_Bloquear_EC05
        '
        Me.Menu_Bloquear_EC05.Name = "Menu_Bloquear_EC05"
        Me.Menu_Bloquear_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC05.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC05
        '
        Me.Menu_Reiniciar_EC05.Name = "Menu_Reiniciar_EC05"
        Me.Menu_Reiniciar_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC05.Text = "Reiniciar"
        '
        'Menu_Instalar_EC05
        '
        Me.Menu_Instalar_EC05.Name = "Menu_Instalar_EC05"
        Me.Menu_Instalar_EC05.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC05.Text = "Instalar"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(346, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 245
        Me.Label11.Text = "EC06"
        '
        'PBEC06
        '
        Me.PBEC06.AccessibleName = ""
        Me.PBEC06.ContextMenuStrip = Me.CMSEC06
        Me.PBEC06.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC06.Location = New System.Drawing.Point(340, 78)
        Me.PBEC06.Name = "PBEC06"
        Me.PBEC06.Size = New System.Drawing.Size(50, 50)
        Me.PBEC06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC06.TabIndex = 244
        Me.PBEC06.TabStop = False
        '
        'CMSEC06
        '
        Me.CMSEC06.AccessibleDescription = ""
        Me.CMSEC06.AccessibleName = ""
        Me.CMSEC06.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC06, Me.Matricula_EC06, Me.Menu_Encender_EC06, Me.Menu_Apagar_EC06, Me.Menu_Bloquear_EC06, Me.Menu_Reiniciar_EC06, Me.Menu_Instalar_EC06})
        Me.CMSEC06.Name = "ContextMenuStrip1"
        Me.CMSEC06.Size = New System.Drawing.Size(161, 183)
        Me.CMSEC06.Tag = ""
        '
        'Menu_Matricula_EC06
        '
        Me.Menu_Matricula_EC06.Name = "Menu_Matricula_EC06"
        Me.Menu_Matricula_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC06.Text = "Matricula"
        '
        'Matricula_EC06
        '
        Me.Matricula_EC06.Name = "Matricula_EC06"
        Me.Matricula_EC06.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC06
        '
        Me.Menu_Encender_EC06.Name = "Menu_Encender_EC06"
        Me.Menu_Encender_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC06.Text = "Encender"
        '
        'Menu_Apagar_EC06
        '
        Me.Menu_Apagar_EC06.Name = "Menu_Apagar_EC06"
        Me.Menu_Apagar_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC06.Text = "Apagar"
        '
        'Menu_Bloquear_EC06
        '
        Me.Menu_Bloquear_EC06.Name = "Menu_Bloquear_EC06"
        Me.Menu_Bloquear_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC06.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC06
        '
        Me.Menu_Reiniciar_EC06.Name = "Menu_Reiniciar_EC06"
        Me.Menu_Reiniciar_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC06.Text = "Reiniciar"
        '
        'Menu_Instalar_EC06
        '
        Me.Menu_Instalar_EC06.Name = "Menu_Instalar_EC06"
        Me.Menu_Instalar_EC06.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC06.Text = "Instalar"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(402, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 243
        Me.Label12.Text = "EC07"
        '
        'PictureBox11
        '
        Me.PictureBox11.AccessibleName = ""
        Me.PictureBox11.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox11.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox11.Location = New System.Drawing.Point(396, 78)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 242
        Me.PictureBox11.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(458, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "EC16"
        '
        'PictureBox12
        '
        Me.PictureBox12.AccessibleName = ""
        Me.PictureBox12.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox12.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox12.Location = New System.Drawing.Point(452, 160)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 240
        Me.PictureBox12.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(290, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 239
        Me.Label14.Text = "EC13"
        '
        'PictureBox13
        '
        Me.PictureBox13.AccessibleName = ""
        Me.PictureBox13.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox13.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox13.Location = New System.Drawing.Point(284, 160)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 238
        Me.PictureBox13.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(346, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 237
        Me.Label15.Text = "EC14"
        '
        'PictureBox14
        '
        Me.PictureBox14.AccessibleName = ""
        Me.PictureBox14.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox14.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox14.Location = New System.Drawing.Point(340, 160)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 236
        Me.PictureBox14.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(402, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 235
        Me.Label16.Text = "EC15"
        '
        'PictureBox15
        '
        Me.PictureBox15.AccessibleName = ""
        Me.PictureBox15.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox15.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox15.Location = New System.Drawing.Point(396, 160)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 234
        Me.PictureBox15.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(458, 228)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 265
        Me.Label17.Text = "EC24"
        '
        'PictureBox16
        '
        Me.PictureBox16.AccessibleName = ""
        Me.PictureBox16.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox16.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox16.Location = New System.Drawing.Point(452, 244)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 264
        Me.PictureBox16.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(290, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 263
        Me.Label18.Text = "EC21"
        '
        'PictureBox17
        '
        Me.PictureBox17.AccessibleName = ""
        Me.PictureBox17.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox17.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox17.Location = New System.Drawing.Point(284, 244)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 262
        Me.PictureBox17.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(346, 228)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 261
        Me.Label19.Text = "EC22"
        '
        'PictureBox18
        '
        Me.PictureBox18.AccessibleName = ""
        Me.PictureBox18.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox18.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox18.Location = New System.Drawing.Point(340, 244)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 260
        Me.PictureBox18.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(402, 228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 259
        Me.Label20.Text = "EC23"
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleName = ""
        Me.PictureBox19.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox19.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox19.Location = New System.Drawing.Point(396, 244)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 258
        Me.PictureBox19.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(186, 238)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 13)
        Me.Label21.TabIndex = 257
        Me.Label21.Text = "EC20"
        '
        'PictureBox20
        '
        Me.PictureBox20.AccessibleName = ""
        Me.PictureBox20.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox20.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox20.Location = New System.Drawing.Point(180, 254)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 256
        Me.PictureBox20.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 238)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 255
        Me.Label22.Text = "EC17"
        '
        'PBEC17
        '
        Me.PBEC17.AccessibleName = ""
        Me.PBEC17.ContextMenuStrip = Me.CMSEC17
        Me.PBEC17.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC17.Location = New System.Drawing.Point(12, 254)
        Me.PBEC17.Name = "PBEC17"
        Me.PBEC17.Size = New System.Drawing.Size(50, 50)
        Me.PBEC17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC17.TabIndex = 254
        Me.PBEC17.TabStop = False
        '
        'CMSEC17
        '
        Me.CMSEC17.AccessibleDescription = ""
        Me.CMSEC17.AccessibleName = ""
        Me.CMSEC17.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC17, Me.Matricula_EC17, Me.Menu_Encender_EC17, Me.Menu_Apagar_EC17, Me.Menu_Bloquear_EC17, Me.Menu_Reiniciar_EC17, Me.Menu_Instalar_EC17})
        Me.CMSEC17.Name = "ContextMenuStrip1"
        Me.CMSEC17.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC17.Tag = ""
        '
        'Menu_Matricula_EC17
        '
        Me.Menu_Matricula_EC17.Name = "Menu_Matricula_EC17"
        Me.Menu_Matricula_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC17.Text = "Matricula"
        '
        'Matricula_EC17
        '
        Me.Matricula_EC17.Name = "Matricula_EC17"
        Me.Matricula_EC17.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC17
        '
        Me.Menu_Encender_EC17.Name = "Menu_Encender_EC17"
        Me.Menu_Encender_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC17.Text = "Encender"
        '
        'Menu_Apagar_EC17
        '
        Me.Menu_Apagar_EC17.Name = "Menu_Apagar_EC17"
        Me.Menu_Apagar_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC17.Text = "Apagar"
        '
        'Menu_Bloquear_EC17
        '
        Me.Menu_Bloquear_EC17.Name = "Menu_Bloquear_EC17"
        Me.Menu_Bloquear_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC17.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC17
        '
        Me.Menu_Reiniciar_EC17.Name = "Menu_Reiniciar_EC17"
        Me.Menu_Reiniciar_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC17.Text = "Reiniciar"
        '
        'Menu_Instalar_EC17
        '
        Me.Menu_Instalar_EC17.Name = "Menu_Instalar_EC17"
        Me.Menu_Instalar_EC17.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC17.Text = "Instalar"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(74, 238)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 253
        Me.Label23.Text = "EC18"
        '
        'PBEC18
        '
        Me.PBEC18.AccessibleName = ""
        Me.PBEC18.ContextMenuStrip = Me.CMSEC18
        Me.PBEC18.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC18.Location = New System.Drawing.Point(68, 254)
        Me.PBEC18.Name = "PBEC18"
        Me.PBEC18.Size = New System.Drawing.Size(50, 50)
        Me.PBEC18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC18.TabIndex = 252
        Me.PBEC18.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(46, 410)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 251
        Me.Label24.Text = "EC19"
        '
        'PBEC19
        '
        Me.PBEC19.AccessibleName = ""
        Me.PBEC19.ContextMenuStrip = Me.CMSEC19
        Me.PBEC19.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC19.Location = New System.Drawing.Point(124, 254)
        Me.PBEC19.Name = "PBEC19"
        Me.PBEC19.Size = New System.Drawing.Size(50, 50)
        Me.PBEC19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC19.TabIndex = 250
        Me.PBEC19.TabStop = False
        '
        'CMSEC19
        '
        Me.CMSEC19.AccessibleDescription = ""
        Me.CMSEC19.AccessibleName = ""
        Me.CMSEC19.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC19, Me.Matricula_EC19, Me.Menu_Encender_EC19, Me.Menu_Apagar_EC19, Me.Menu_Bloquear_EC19, Me.Menu_Reiniciar_EC19, Me.Menu_Instalar_EC19})
        Me.CMSEC19.Name = "ContextMenuStrip1"
        Me.CMSEC19.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC19.Tag = ""
        '
        'Menu_Matricula_EC19
        '
        Me.Menu_Matricula_EC19.Name = "Menu_Matricula_EC19"
        Me.Menu_Matricula_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC19.Text = "Matricula"
        '
        'Matricula_EC19
        '
        Me.Matricula_EC19.Name = "Matricula_EC19"
        Me.Matricula_EC19.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC19
        '
        Me.Menu_Encender_EC19.Name = "Menu_Encender_EC19"
        Me.Menu_Encender_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC19.Text = "Encender"
        '
        'Menu_Apagar_EC19
        '
        Me.Menu_Apagar_EC19.Name = "Menu_Apagar_EC19"
        Me.Menu_Apagar_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC19.Text = "Apagar"
        '
        'Menu_Bloquear_EC19
        '
        Me.Menu_Bloquear_EC19.Name = "Menu_Bloquear_EC19"
        Me.Menu_Bloquear_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC19.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC19
        '
        Me.Menu_Reiniciar_EC19.Name = "Menu_Reiniciar_EC19"
        Me.Menu_Reiniciar_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC19.Text = "Reiniciar"
        '
        'Menu_Instalar_EC19
        '
        Me.Menu_Instalar_EC19.Name = "Menu_Instalar_EC19"
        Me.Menu_Instalar_EC19.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC19.Text = "Instalar"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(114, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(293, 33)
        Me.Label25.TabIndex = 266
        Me.Label25.Text = "Educacion Continua"
        '
        'PictureBox23
        '
        Me.PictureBox23.AccessibleName = ""
        Me.PictureBox23.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox23.Location = New System.Drawing.Point(124, 244)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 250
        Me.PictureBox23.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RenombrarToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 26)
        '
        'RenombrarToolStripMenuItem
        '
        Me.RenombrarToolStripMenuItem.Name = "RenombrarToolStripMenuItem"
        Me.RenombrarToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.RenombrarToolStripMenuItem.Text = "Renombrar"
        '
        'Check_09
        '
        Me.Check_09.AutoSize = True
        Me.Check_09.Location = New System.Drawing.Point(12, 143)
        Me.Check_09.Name = "Check_09"
        Me.Check_09.Size = New System.Drawing.Size(52, 17)
        Me.Check_09.TabIndex = 269
        Me.Check_09.Text = "EC09"
        Me.Check_09.UseVisualStyleBackColor = True
        '
        'Check_10
        '
        Me.Check_10.AutoSize = True
        Me.Check_10.Location = New System.Drawing.Point(68, 144)
        Me.Check_10.Name = "Check_10"
        Me.Check_10.Size = New System.Drawing.Size(52, 17)
        Me.Check_10.TabIndex = 270
        Me.Check_10.Text = "EC10"
        Me.Check_10.UseVisualStyleBackColor = True
        '
        'Check_11
        '
        Me.Check_11.AutoSize = True
        Me.Check_11.Location = New System.Drawing.Point(124, 143)
        Me.Check_11.Name = "Check_11"
        Me.Check_11.Size = New System.Drawing.Size(52, 17)
        Me.Check_11.TabIndex = 271
        Me.Check_11.Text = "EC11"
        Me.Check_11.UseVisualStyleBackColor = True
        '
        'Check_12
        '
        Me.Check_12.AutoSize = True
        Me.Check_12.Location = New System.Drawing.Point(178, 144)
        Me.Check_12.Name = "Check_12"
        Me.Check_12.Size = New System.Drawing.Size(52, 17)
        Me.Check_12.TabIndex = 272
        Me.Check_12.Text = "EC12"
        Me.Check_12.UseVisualStyleBackColor = True
        '
        'Check_19
        '
        Me.Check_19.AutoSize = True
        Me.Check_19.Location = New System.Drawing.Point(124, 237)
        Me.Check_19.Name = "Check_19"
        Me.Check_19.Size = New System.Drawing.Size(52, 17)
        Me.Check_19.TabIndex = 273
        Me.Check_19.Text = "EC19"
        Me.Check_19.UseVisualStyleBackColor = True
        '
        'CMSEC01
        '
        Me.CMSEC01.AccessibleDescription = ""
        Me.CMSEC01.AccessibleName = ""
        Me.CMSEC01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC01, Me.Matricula_EC01, Me.Menu_Encender_EC01, Me.Menu_Apagar_EC01, Me.Menu_Bloquear_EC01, Me.Menu_Reiniciar_EC01, Me.Menu_Instalar_EC01})
        Me.CMSEC01.Name = "ContextMenuStrip1"
        Me.CMSEC01.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC01.Tag = ""
        '
        'Menu_Matricula_EC01
        '
        Me.Menu_Matricula_EC01.Name = "Menu_Matricula_EC01"
        Me.Menu_Matricula_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC01.Text = "Matricula"
        '
        'Matricula_EC01
        '
        Me.Matricula_EC01.Name = "Matricula_EC01"
        Me.Matricula_EC01.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC01
        '
        Me.Menu_Encender_EC01.Name = "Menu_Encender_EC01"
        Me.Menu_Encender_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC01.Text = "Encender"
        '
        'Menu_Apagar_EC01
        '
        Me.Menu_Apagar_EC01.Name = "Menu_Apagar_EC01"
        Me.Menu_Apagar_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC01.Text = "Apagar"
        '
        'Menu_Bloquear_EC01
        '
        Me.Menu_Bloquear_EC01.Name = "Menu_Bloquear_EC01"
        Me.Menu_Bloquear_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC01.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC01
        '
        Me.Menu_Reiniciar_EC01.Name = "Menu_Reiniciar_EC01"
        Me.Menu_Reiniciar_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC01.Text = "Reiniciar"
        '
        'Menu_Instalar_EC01
        '
        Me.Menu_Instalar_EC01.Name = "Menu_Instalar_EC01"
        Me.Menu_Instalar_EC01.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC01.Text = "Instalar"
        '
        'PBEC01
        '
        Me.PBEC01.AccessibleName = ""
        Me.PBEC01.ContextMenuStrip = Me.CMSEC01
        Me.PBEC01.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PBEC01.Location = New System.Drawing.Point(12, 78)
        Me.PBEC01.Name = "PBEC01"
        Me.PBEC01.Size = New System.Drawing.Size(50, 50)
        Me.PBEC01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC01.TabIndex = 274
        Me.PBEC01.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.AccessibleName = ""
        Me.PictureBox9.ContextMenuStrip = Me.CMSEC05
        Me.PictureBox9.Image = Global.Control_de_Accesos.My.Resources.Resources.Apagada
        Me.PictureBox9.Location = New System.Drawing.Point(284, 78)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 246
        Me.PictureBox9.TabStop = False
        '
        'Ingreso_Alumnos_V3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1103, 432)
        Me.ContextMenuStrip = Me.CMSEC18
        Me.Controls.Add(Me.PBEC01)
        Me.Controls.Add(Me.Check_19)
        Me.Controls.Add(Me.Check_12)
        Me.Controls.Add(Me.Check_11)
        Me.Controls.Add(Me.Check_10)
        Me.Controls.Add(Me.Check_09)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PBEC17)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PBEC18)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PBEC19)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PBEC05)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PBEC06)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PBEC04)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PBEC02)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PBEC03)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PBEC12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PBEC09)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PBEC10)
        Me.Controls.Add(Me.Nombre)
        Me.Controls.Add(Me.PBECReiniciando)
        Me.Controls.Add(Me.PBECBloqueada)
        Me.Controls.Add(Me.PBECApagando2)
        Me.Controls.Add(Me.PBECEncendiendo)
        Me.Controls.Add(Me.PBECApagando1)
        Me.Controls.Add(Me.PBECIniciando)
        Me.Controls.Add(Me.PBECApagada)
        Me.Controls.Add(Me.PBECEncendida)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBEC11)
        Me.Name = "Ingreso_Alumnos_V3"
        Me.Text = "Ingreso_Alumnos_V24"
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC11.ResumeLayout(False)
        Me.CMSEC11.PerformLayout()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC10.ResumeLayout(False)
        Me.CMSEC10.PerformLayout()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC09.ResumeLayout(False)
        Me.CMSEC09.PerformLayout()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC12.ResumeLayout(False)
        Me.CMSEC12.PerformLayout()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC04.ResumeLayout(False)
        Me.CMSEC04.PerformLayout()
        Me.CMSEC18.ResumeLayout(False)
        Me.CMSEC18.PerformLayout()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC02.ResumeLayout(False)
        Me.CMSEC02.PerformLayout()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC03.ResumeLayout(False)
        Me.CMSEC03.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC05.ResumeLayout(False)
        Me.CMSEC05.PerformLayout()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC06.ResumeLayout(False)
        Me.CMSEC06.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC17.ResumeLayout(False)
        Me.CMSEC17.PerformLayout()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC19.ResumeLayout(False)
        Me.CMSEC19.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.CMSEC01.ResumeLayout(False)
        Me.CMSEC01.PerformLayout()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
End Class
