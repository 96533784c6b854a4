<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EC_V22
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Apagar_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMEC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC16 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC05 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Encender_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMSEC15 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CMSEC24 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC23 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC21 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC20 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC19 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC22 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC18 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC17 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC14 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC08 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC07 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC06 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Tiempo = New System.Windows.Forms.Timer(Me.components)
        Me.CMSEC01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMEC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CMSEC11_ = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EncenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReiniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PBECBloqueada = New System.Windows.Forms.PictureBox()
        Me.PBECReiniciando = New System.Windows.Forms.PictureBox()
        Me.PBECApagando2 = New System.Windows.Forms.PictureBox()
        Me.PBECEncendiendo = New System.Windows.Forms.PictureBox()
        Me.PBECApagando1 = New System.Windows.Forms.PictureBox()
        Me.PBECIniciando = New System.Windows.Forms.PictureBox()
        Me.PBECEncendida = New System.Windows.Forms.PictureBox()
        Me.PBECApagada = New System.Windows.Forms.PictureBox()
        Me.PBEC24 = New System.Windows.Forms.PictureBox()
        Me.PBEC23 = New System.Windows.Forms.PictureBox()
        Me.PBEC21 = New System.Windows.Forms.PictureBox()
        Me.PBEC20 = New System.Windows.Forms.PictureBox()
        Me.PBEC19 = New System.Windows.Forms.PictureBox()
        Me.PBEC22 = New System.Windows.Forms.PictureBox()
        Me.PBEC18 = New System.Windows.Forms.PictureBox()
        Me.PBEC17 = New System.Windows.Forms.PictureBox()
        Me.PBEC14 = New System.Windows.Forms.PictureBox()
        Me.PBEC13 = New System.Windows.Forms.PictureBox()
        Me.PBEC08 = New System.Windows.Forms.PictureBox()
        Me.PBEC07 = New System.Windows.Forms.PictureBox()
        Me.PBEC06 = New System.Windows.Forms.PictureBox()
        Me.PBEC16 = New System.Windows.Forms.PictureBox()
        Me.PBEC15 = New System.Windows.Forms.PictureBox()
        Me.PBEC05 = New System.Windows.Forms.PictureBox()
        Me.PBEC10 = New System.Windows.Forms.PictureBox()
        Me.PBEC04 = New System.Windows.Forms.PictureBox()
        Me.PBEC09 = New System.Windows.Forms.PictureBox()
        Me.PBEC03 = New System.Windows.Forms.PictureBox()
        Me.PBEC02 = New System.Windows.Forms.PictureBox()
        Me.PBEC01 = New System.Windows.Forms.PictureBox()
        Me.PBEC12 = New System.Windows.Forms.PictureBox()
        Me.PBEC11 = New System.Windows.Forms.PictureBox()
        Me.CMSEC11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Encender_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Apagar_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bloquear_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Reinicar_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LBEC = New System.Windows.Forms.ListBox()
        Me.CMSEC09.SuspendLayout()
        Me.CMSEC02.SuspendLayout()
        Me.CMSEC03.SuspendLayout()
        Me.CMSEC16.SuspendLayout()
        Me.CMSEC04.SuspendLayout()
        Me.CMSEC05.SuspendLayout()
        Me.CMSEC10.SuspendLayout()
        Me.CMSEC15.SuspendLayout()
        Me.CMSEC24.SuspendLayout()
        Me.CMSEC23.SuspendLayout()
        Me.CMSEC21.SuspendLayout()
        Me.CMSEC20.SuspendLayout()
        Me.CMSEC19.SuspendLayout()
        Me.CMSEC22.SuspendLayout()
        Me.CMSEC18.SuspendLayout()
        Me.CMSEC17.SuspendLayout()
        Me.CMSEC14.SuspendLayout()
        Me.CMSEC13.SuspendLayout()
        Me.CMSEC08.SuspendLayout()
        Me.CMSEC07.SuspendLayout()
        Me.CMSEC06.SuspendLayout()
        Me.CMSEC01.SuspendLayout()
        Me.CMSEC12.SuspendLayout()
        Me.CMSEC11_.SuspendLayout()
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Apagar_EC09
        '
        Me.Apagar_EC09.Name = "Apagar_EC09"
        Me.Apagar_EC09.Size = New System.Drawing.Size(123, 22)
        Me.Apagar_EC09.Text = "Apagar"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem47.Text = "Bloquear"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem7.Text = "Bloquear"
        '
        'TSMEC09
        '
        Me.TSMEC09.Name = "TSMEC09"
        Me.TSMEC09.Size = New System.Drawing.Size(123, 22)
        Me.TSMEC09.Text = "Encender"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem8.Text = "Reiniciar"
        '
        'CMSEC09
        '
        Me.CMSEC09.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEC09, Me.Apagar_EC09, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.CMSEC09.Name = "ContextMenuStrip1"
        Me.CMSEC09.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem54.Text = "Apagar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(76, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 150
        Me.Label7.Text = "EC09"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem55.Text = "Bloquear"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(313, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "EC04"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem56.Text = "Reiniciar"
        '
        'CMSEC02
        '
        Me.CMSEC02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.CMSEC02.Name = "ContextMenuStrip1"
        Me.CMSEC02.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem25.Text = "Encender"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem26.Text = "Apagar"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem27.Text = "Bloquear"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem28.Text = "Reiniciar"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(238, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "EC03"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(157, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "EC02"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem52.Text = "Reiniciar"
        '
        'CMSEC03
        '
        Me.CMSEC03.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52})
        Me.CMSEC03.Name = "ContextMenuStrip1"
        Me.CMSEC03.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem49.Text = "Encender"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem50.Text = "Apagar"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem51.Text = "Bloquear"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem53.Text = "Encender"
        '
        'CMSEC16
        '
        Me.CMSEC16.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60})
        Me.CMSEC16.Name = "ContextMenuStrip1"
        Me.CMSEC16.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem57.Text = "Encender"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem58.Text = "Apagar"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem59.Text = "Bloquear"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem60.Text = "Reiniciar"
        '
        'CMSEC04
        '
        Me.CMSEC04.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56})
        Me.CMSEC04.Name = "ContextMenuStrip1"
        Me.CMSEC04.Size = New System.Drawing.Size(124, 92)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(691, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 156
        Me.Label15.Text = "EC16"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem20.Text = "Reiniciar"
        '
        'CMSEC05
        '
        Me.CMSEC05.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20})
        Me.CMSEC05.Name = "ContextMenuStrip1"
        Me.CMSEC05.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem17.Text = "Encender"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem18.Text = "Apagar"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem19.Text = "Bloquear"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem10.Text = "Apagar"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem11.Text = "Bloquear"
        '
        'Encender_EC10
        '
        Me.Encender_EC10.Name = "Encender_EC10"
        Me.Encender_EC10.Size = New System.Drawing.Size(123, 22)
        Me.Encender_EC10.Text = "Encender"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem12.Text = "Reiniciar"
        '
        'CMSEC10
        '
        Me.CMSEC10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Encender_EC10, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.CMSEC10.Name = "ContextMenuStrip1"
        Me.CMSEC10.Size = New System.Drawing.Size(124, 92)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(616, 174)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "EC15"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(157, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 152
        Me.Label8.Text = "EC10"
        '
        'CMSEC15
        '
        Me.CMSEC15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48})
        Me.CMSEC15.Name = "ContextMenuStrip1"
        Me.CMSEC15.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem45.Text = "Encender"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem46.Text = "Apagar"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem48.Text = "Reiniciar"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(151, 368)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 187
        Me.Button2.Text = "EC V2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CMSEC24
        '
        Me.CMSEC24.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92})
        Me.CMSEC24.Name = "ContextMenuStrip1"
        Me.CMSEC24.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem89.Text = "Encender"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem90.Text = "Apagar"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem91.Text = "Bloquear"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem92.Text = "Reiniciar"
        '
        'CMSEC23
        '
        Me.CMSEC23.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88})
        Me.CMSEC23.Name = "ContextMenuStrip1"
        Me.CMSEC23.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem85.Text = "Encender"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem86.Text = "Apagar"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem87.Text = "Bloquear"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem88.Text = "Reiniciar"
        '
        'CMSEC21
        '
        Me.CMSEC21.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.ToolStripMenuItem79, Me.ToolStripMenuItem80})
        Me.CMSEC21.Name = "ContextMenuStrip1"
        Me.CMSEC21.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem77.Text = "Encender"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem78.Text = "Apagar"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem79.Text = "Bloquear"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem80.Text = "Reiniciar"
        '
        'CMSEC20
        '
        Me.CMSEC20.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76})
        Me.CMSEC20.Name = "ContextMenuStrip1"
        Me.CMSEC20.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem73.Text = "Encender"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem74.Text = "Apagar"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem75.Text = "Bloquear"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem76.Text = "Reiniciar"
        '
        'CMSEC19
        '
        Me.CMSEC19.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem69, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72})
        Me.CMSEC19.Name = "ContextMenuStrip1"
        Me.CMSEC19.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem69.Text = "Encender"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem70.Text = "Apagar"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem71.Text = "Bloquear"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem72.Text = "Reiniciar"
        '
        'CMSEC22
        '
        Me.CMSEC22.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84})
        Me.CMSEC22.Name = "ContextMenuStrip1"
        Me.CMSEC22.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem81.Text = "Encender"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem82.Text = "Apagar"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem83.Text = "Bloquear"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem84.Text = "Reiniciar"
        '
        'CMSEC18
        '
        Me.CMSEC18.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem65, Me.ToolStripMenuItem66, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68})
        Me.CMSEC18.Name = "ContextMenuStrip1"
        Me.CMSEC18.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem65.Text = "Encender"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem66.Text = "Apagar"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem67.Text = "Bloquear"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem68.Text = "Reiniciar"
        '
        'CMSEC17
        '
        Me.CMSEC17.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64})
        Me.CMSEC17.Name = "ContextMenuStrip1"
        Me.CMSEC17.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem61.Text = "Encender"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem62.Text = "Apagar"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem63.Text = "Bloquear"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem64.Text = "Reiniciar"
        '
        'CMSEC14
        '
        Me.CMSEC14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44})
        Me.CMSEC14.Name = "ContextMenuStrip1"
        Me.CMSEC14.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem41.Text = "Encender"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem42.Text = "Apagar"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem43.Text = "Bloquear"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem44.Text = "Reiniciar"
        '
        'CMSEC13
        '
        Me.CMSEC13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40})
        Me.CMSEC13.Name = "ContextMenuStrip1"
        Me.CMSEC13.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem37.Text = "Encender"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem38.Text = "Apagar"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem39.Text = "Bloquear"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem40.Text = "Reiniciar"
        '
        'CMSEC08
        '
        Me.CMSEC08.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36})
        Me.CMSEC08.Name = "ContextMenuStrip1"
        Me.CMSEC08.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem33.Text = "Encender"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem34.Text = "Apagar"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem35.Text = "Bloquear"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem36.Text = "Reiniciar"
        '
        'CMSEC07
        '
        Me.CMSEC07.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32})
        Me.CMSEC07.Name = "ContextMenuStrip1"
        Me.CMSEC07.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem29.Text = "Encender"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem30.Text = "Apagar"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem31.Text = "Bloquear"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem32.Text = "Reiniciar"
        '
        'CMSEC06
        '
        Me.CMSEC06.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24})
        Me.CMSEC06.Name = "ContextMenuStrip1"
        Me.CMSEC06.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem21.Text = "Encender"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem22.Text = "Apagar"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem23.Text = "Bloquear"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem24.Text = "Reiniciar"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(454, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "EC05"
        '
        'Tiempo
        '
        Me.Tiempo.Interval = 40000
        '
        'CMSEC01
        '
        Me.CMSEC01.AccessibleName = ""
        Me.CMSEC01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16})
        Me.CMSEC01.Name = "ContextMenuStrip1"
        Me.CMSEC01.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem13.Text = "Encender"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem14.Text = "Apagar"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem15.Text = "Bloquear"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem16.Text = "Reiniciar"
        '
        'CMSEC12
        '
        Me.CMSEC12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEC01, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.CMSEC12.Name = "ContextMenuStrip1"
        Me.CMSEC12.Size = New System.Drawing.Size(124, 92)
        '
        'TSMEC01
        '
        Me.TSMEC01.Name = "TSMEC01"
        Me.TSMEC01.Size = New System.Drawing.Size(123, 22)
        Me.TSMEC01.Text = "Encender"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem2.Text = "Apagar"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem3.Text = "Bloquear"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem4.Text = "Reiniciar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(238, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "EC11"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(76, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "EC01"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(313, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "EC12"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(691, 248)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "EC24"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(616, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 182
        Me.Label20.Text = "EC23"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(238, 248)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 174
        Me.Label28.Text = "EC19"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(313, 248)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 176
        Me.Label27.Text = "EC20"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(157, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 13)
        Me.Label29.TabIndex = 172
        Me.Label29.Text = "EC18"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(67, 341)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 13)
        Me.Label17.TabIndex = 186
        Me.Label17.Text = "Versiones Anteriores"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(70, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 185
        Me.Button1.Text = "EC V1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(535, 248)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 13)
        Me.Label21.TabIndex = 180
        Me.Label21.Text = "EC22"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(454, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = "EC21"
        '
        'CMSEC11_
        '
        Me.CMSEC11_.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncenderToolStripMenuItem, Me.ApagarToolStripMenuItem, Me.SuspenderToolStripMenuItem, Me.ReiniciarToolStripMenuItem})
        Me.CMSEC11_.Name = "ContextMenuStrip1"
        Me.CMSEC11_.Size = New System.Drawing.Size(124, 92)
        '
        'EncenderToolStripMenuItem
        '
        Me.EncenderToolStripMenuItem.Name = "EncenderToolStripMenuItem"
        Me.EncenderToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.EncenderToolStripMenuItem.Text = "Encender"
        '
        'ApagarToolStripMenuItem
        '
        Me.ApagarToolStripMenuItem.Name = "ApagarToolStripMenuItem"
        Me.ApagarToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ApagarToolStripMenuItem.Text = "Apagar"
        '
        'SuspenderToolStripMenuItem
        '
        Me.SuspenderToolStripMenuItem.Name = "SuspenderToolStripMenuItem"
        Me.SuspenderToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.SuspenderToolStripMenuItem.Text = "Bloquear"
        '
        'ReiniciarToolStripMenuItem
        '
        Me.ReiniciarToolStripMenuItem.Name = "ReiniciarToolStripMenuItem"
        Me.ReiniciarToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ReiniciarToolStripMenuItem.Text = "Reiniciar"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(616, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 162
        Me.Label12.Text = "EC07"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(535, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 160
        Me.Label13.Text = "EC06"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(535, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "EC14"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(76, 248)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 13)
        Me.Label30.TabIndex = 170
        Me.Label30.Text = "EC17"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(691, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "EC08"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(454, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 166
        Me.Label10.Text = "EC13"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(232, 368)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 192
        Me.Button3.Text = "EC V2.1"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PBECBloqueada
        '
        Me.PBECBloqueada.AccessibleName = ""
        Me.PBECBloqueada.Image = My.Resources.Resources.Bloqueada
        Me.PBECBloqueada.Location = New System.Drawing.Point(817, 264)
        Me.PBECBloqueada.Name = "PBECBloqueada"
        Me.PBECBloqueada.Size = New System.Drawing.Size(50, 50)
        Me.PBECBloqueada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECBloqueada.TabIndex = 196
        Me.PBECBloqueada.TabStop = False
        Me.PBECBloqueada.Visible = False
        '
        'PBECReiniciando
        '
        Me.PBECReiniciando.AccessibleName = ""
        Me.PBECReiniciando.Image = My.Resources.Resources.Reiniciando
        Me.PBECReiniciando.Location = New System.Drawing.Point(873, 416)
        Me.PBECReiniciando.Name = "PBECReiniciando"
        Me.PBECReiniciando.Size = New System.Drawing.Size(50, 50)
        Me.PBECReiniciando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECReiniciando.TabIndex = 195
        Me.PBECReiniciando.TabStop = False
        Me.PBECReiniciando.Visible = False
        '
        'PBECApagando2
        '
        Me.PBECApagando2.AccessibleName = ""
        Me.PBECApagando2.Image = My.Resources.Resources.Apagando_2
        Me.PBECApagando2.Location = New System.Drawing.Point(817, 341)
        Me.PBECApagando2.Name = "PBECApagando2"
        Me.PBECApagando2.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagando2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagando2.TabIndex = 194
        Me.PBECApagando2.TabStop = False
        Me.PBECApagando2.Visible = False
        '
        'PBECEncendiendo
        '
        Me.PBECEncendiendo.AccessibleName = ""
        Me.PBECEncendiendo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PBECEncendiendo.Image = My.Resources.Resources.Iniciando_2
        Me.PBECEncendiendo.Location = New System.Drawing.Point(817, 190)
        Me.PBECEncendiendo.Name = "PBECEncendiendo"
        Me.PBECEncendiendo.Size = New System.Drawing.Size(50, 50)
        Me.PBECEncendiendo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECEncendiendo.TabIndex = 193
        Me.PBECEncendiendo.TabStop = False
        Me.PBECEncendiendo.Visible = False
        '
        'PBECApagando1
        '
        Me.PBECApagando1.AccessibleName = ""
        Me.PBECApagando1.Image = My.Resources.Resources.Apagando
        Me.PBECApagando1.Location = New System.Drawing.Point(873, 341)
        Me.PBECApagando1.Name = "PBECApagando1"
        Me.PBECApagando1.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagando1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagando1.TabIndex = 191
        Me.PBECApagando1.TabStop = False
        Me.PBECApagando1.Visible = False
        '
        'PBECIniciando
        '
        Me.PBECIniciando.AccessibleName = ""
        Me.PBECIniciando.Image = My.Resources.Resources.Iniciando
        Me.PBECIniciando.Location = New System.Drawing.Point(873, 190)
        Me.PBECIniciando.Name = "PBECIniciando"
        Me.PBECIniciando.Size = New System.Drawing.Size(50, 50)
        Me.PBECIniciando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECIniciando.TabIndex = 190
        Me.PBECIniciando.TabStop = False
        Me.PBECIniciando.Visible = False
        '
        'PBECEncendida
        '
        Me.PBECEncendida.AccessibleName = ""
        Me.PBECEncendida.Image = My.Resources.Resources.Encendida
        Me.PBECEncendida.Location = New System.Drawing.Point(873, 264)
        Me.PBECEncendida.Name = "PBECEncendida"
        Me.PBECEncendida.Size = New System.Drawing.Size(50, 50)
        Me.PBECEncendida.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECEncendida.TabIndex = 189
        Me.PBECEncendida.TabStop = False
        Me.PBECEncendida.Visible = False
        '
        'PBECApagada
        '
        Me.PBECApagada.AccessibleName = ""
        Me.PBECApagada.Image = My.Resources.Resources.Apagada
        Me.PBECApagada.Location = New System.Drawing.Point(873, 121)
        Me.PBECApagada.Name = "PBECApagada"
        Me.PBECApagada.Size = New System.Drawing.Size(50, 50)
        Me.PBECApagada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECApagada.TabIndex = 188
        Me.PBECApagada.TabStop = False
        Me.PBECApagada.Visible = False
        '
        'PBEC24
        '
        Me.PBEC24.AccessibleName = ""
        Me.PBEC24.ContextMenuStrip = Me.CMSEC24
        Me.PBEC24.Image = My.Resources.Resources.Apagada
        Me.PBEC24.Location = New System.Drawing.Point(685, 264)
        Me.PBEC24.Name = "PBEC24"
        Me.PBEC24.Size = New System.Drawing.Size(50, 50)
        Me.PBEC24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC24.TabIndex = 183
        Me.PBEC24.TabStop = False
        '
        'PBEC23
        '
        Me.PBEC23.AccessibleName = ""
        Me.PBEC23.ContextMenuStrip = Me.CMSEC23
        Me.PBEC23.Image = My.Resources.Resources.Apagada
        Me.PBEC23.Location = New System.Drawing.Point(610, 264)
        Me.PBEC23.Name = "PBEC23"
        Me.PBEC23.Size = New System.Drawing.Size(50, 50)
        Me.PBEC23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC23.TabIndex = 181
        Me.PBEC23.TabStop = False
        '
        'PBEC21
        '
        Me.PBEC21.AccessibleName = ""
        Me.PBEC21.ContextMenuStrip = Me.CMSEC21
        Me.PBEC21.Image = My.Resources.Resources.Apagada
        Me.PBEC21.Location = New System.Drawing.Point(448, 264)
        Me.PBEC21.Name = "PBEC21"
        Me.PBEC21.Size = New System.Drawing.Size(50, 50)
        Me.PBEC21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC21.TabIndex = 177
        Me.PBEC21.TabStop = False
        '
        'PBEC20
        '
        Me.PBEC20.AccessibleName = ""
        Me.PBEC20.ContextMenuStrip = Me.CMSEC20
        Me.PBEC20.Image = My.Resources.Resources.Apagada
        Me.PBEC20.Location = New System.Drawing.Point(307, 264)
        Me.PBEC20.Name = "PBEC20"
        Me.PBEC20.Size = New System.Drawing.Size(50, 50)
        Me.PBEC20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC20.TabIndex = 175
        Me.PBEC20.TabStop = False
        '
        'PBEC19
        '
        Me.PBEC19.AccessibleName = ""
        Me.PBEC19.ContextMenuStrip = Me.CMSEC19
        Me.PBEC19.Image = My.Resources.Resources.Apagada
        Me.PBEC19.Location = New System.Drawing.Point(232, 264)
        Me.PBEC19.Name = "PBEC19"
        Me.PBEC19.Size = New System.Drawing.Size(50, 50)
        Me.PBEC19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC19.TabIndex = 173
        Me.PBEC19.TabStop = False
        '
        'PBEC22
        '
        Me.PBEC22.AccessibleName = ""
        Me.PBEC22.ContextMenuStrip = Me.CMSEC22
        Me.PBEC22.Image = My.Resources.Resources.Apagada
        Me.PBEC22.Location = New System.Drawing.Point(529, 264)
        Me.PBEC22.Name = "PBEC22"
        Me.PBEC22.Size = New System.Drawing.Size(50, 50)
        Me.PBEC22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC22.TabIndex = 179
        Me.PBEC22.TabStop = False
        '
        'PBEC18
        '
        Me.PBEC18.AccessibleName = ""
        Me.PBEC18.ContextMenuStrip = Me.CMSEC18
        Me.PBEC18.Image = My.Resources.Resources.Apagada
        Me.PBEC18.Location = New System.Drawing.Point(151, 264)
        Me.PBEC18.Name = "PBEC18"
        Me.PBEC18.Size = New System.Drawing.Size(50, 50)
        Me.PBEC18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC18.TabIndex = 171
        Me.PBEC18.TabStop = False
        '
        'PBEC17
        '
        Me.PBEC17.AccessibleName = ""
        Me.PBEC17.ContextMenuStrip = Me.CMSEC17
        Me.PBEC17.Image = My.Resources.Resources.Apagada
        Me.PBEC17.Location = New System.Drawing.Point(70, 264)
        Me.PBEC17.Name = "PBEC17"
        Me.PBEC17.Size = New System.Drawing.Size(50, 50)
        Me.PBEC17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC17.TabIndex = 169
        Me.PBEC17.TabStop = False
        '
        'PBEC14
        '
        Me.PBEC14.AccessibleName = ""
        Me.PBEC14.ContextMenuStrip = Me.CMSEC14
        Me.PBEC14.Image = My.Resources.Resources.Apagada
        Me.PBEC14.Location = New System.Drawing.Point(529, 190)
        Me.PBEC14.Name = "PBEC14"
        Me.PBEC14.Size = New System.Drawing.Size(50, 50)
        Me.PBEC14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC14.TabIndex = 167
        Me.PBEC14.TabStop = False
        '
        'PBEC13
        '
        Me.PBEC13.AccessibleName = ""
        Me.PBEC13.ContextMenuStrip = Me.CMSEC13
        Me.PBEC13.Image = My.Resources.Resources.Apagada
        Me.PBEC13.Location = New System.Drawing.Point(448, 190)
        Me.PBEC13.Name = "PBEC13"
        Me.PBEC13.Size = New System.Drawing.Size(50, 50)
        Me.PBEC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC13.TabIndex = 165
        Me.PBEC13.TabStop = False
        '
        'PBEC08
        '
        Me.PBEC08.AccessibleName = ""
        Me.PBEC08.ContextMenuStrip = Me.CMSEC08
        Me.PBEC08.Image = My.Resources.Resources.Apagada
        Me.PBEC08.Location = New System.Drawing.Point(685, 121)
        Me.PBEC08.Name = "PBEC08"
        Me.PBEC08.Size = New System.Drawing.Size(50, 50)
        Me.PBEC08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC08.TabIndex = 163
        Me.PBEC08.TabStop = False
        '
        'PBEC07
        '
        Me.PBEC07.AccessibleName = ""
        Me.PBEC07.ContextMenuStrip = Me.CMSEC07
        Me.PBEC07.Image = My.Resources.Resources.Apagada
        Me.PBEC07.Location = New System.Drawing.Point(610, 121)
        Me.PBEC07.Name = "PBEC07"
        Me.PBEC07.Size = New System.Drawing.Size(50, 50)
        Me.PBEC07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC07.TabIndex = 161
        Me.PBEC07.TabStop = False
        '
        'PBEC06
        '
        Me.PBEC06.AccessibleName = ""
        Me.PBEC06.ContextMenuStrip = Me.CMSEC06
        Me.PBEC06.Image = My.Resources.Resources.Apagada
        Me.PBEC06.Location = New System.Drawing.Point(529, 121)
        Me.PBEC06.Name = "PBEC06"
        Me.PBEC06.Size = New System.Drawing.Size(50, 50)
        Me.PBEC06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC06.TabIndex = 159
        Me.PBEC06.TabStop = False
        '
        'PBEC16
        '
        Me.PBEC16.AccessibleName = ""
        Me.PBEC16.ContextMenuStrip = Me.CMSEC16
        Me.PBEC16.Image = My.Resources.Resources.Apagada
        Me.PBEC16.Location = New System.Drawing.Point(685, 190)
        Me.PBEC16.Name = "PBEC16"
        Me.PBEC16.Size = New System.Drawing.Size(50, 50)
        Me.PBEC16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC16.TabIndex = 155
        Me.PBEC16.TabStop = False
        '
        'PBEC15
        '
        Me.PBEC15.AccessibleName = ""
        Me.PBEC15.ContextMenuStrip = Me.CMSEC15
        Me.PBEC15.Image = My.Resources.Resources.Apagada
        Me.PBEC15.Location = New System.Drawing.Point(610, 190)
        Me.PBEC15.Name = "PBEC15"
        Me.PBEC15.Size = New System.Drawing.Size(50, 50)
        Me.PBEC15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC15.TabIndex = 153
        Me.PBEC15.TabStop = False
        '
        'PBEC05
        '
        Me.PBEC05.AccessibleName = ""
        Me.PBEC05.ContextMenuStrip = Me.CMSEC05
        Me.PBEC05.Image = My.Resources.Resources.Apagada
        Me.PBEC05.Location = New System.Drawing.Point(448, 121)
        Me.PBEC05.Name = "PBEC05"
        Me.PBEC05.Size = New System.Drawing.Size(50, 50)
        Me.PBEC05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC05.TabIndex = 157
        Me.PBEC05.TabStop = False
        '
        'PBEC10
        '
        Me.PBEC10.AccessibleName = ""
        Me.PBEC10.ContextMenuStrip = Me.CMSEC10
        Me.PBEC10.Image = My.Resources.Resources.Apagada
        Me.PBEC10.Location = New System.Drawing.Point(151, 190)
        Me.PBEC10.Name = "PBEC10"
        Me.PBEC10.Size = New System.Drawing.Size(50, 50)
        Me.PBEC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC10.TabIndex = 151
        Me.PBEC10.TabStop = False
        '
        'PBEC04
        '
        Me.PBEC04.AccessibleName = ""
        Me.PBEC04.ContextMenuStrip = Me.CMSEC04
        Me.PBEC04.Image = My.Resources.Resources.Apagada
        Me.PBEC04.Location = New System.Drawing.Point(307, 121)
        Me.PBEC04.Name = "PBEC04"
        Me.PBEC04.Size = New System.Drawing.Size(50, 50)
        Me.PBEC04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC04.TabIndex = 147
        Me.PBEC04.TabStop = False
        '
        'PBEC09
        '
        Me.PBEC09.AccessibleName = ""
        Me.PBEC09.ContextMenuStrip = Me.CMSEC09
        Me.PBEC09.Image = My.Resources.Resources.Apagada
        Me.PBEC09.Location = New System.Drawing.Point(70, 190)
        Me.PBEC09.Name = "PBEC09"
        Me.PBEC09.Size = New System.Drawing.Size(50, 50)
        Me.PBEC09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC09.TabIndex = 149
        Me.PBEC09.TabStop = False
        '
        'PBEC03
        '
        Me.PBEC03.AccessibleName = ""
        Me.PBEC03.ContextMenuStrip = Me.CMSEC03
        Me.PBEC03.Image = My.Resources.Resources.Apagada
        Me.PBEC03.Location = New System.Drawing.Point(232, 121)
        Me.PBEC03.Name = "PBEC03"
        Me.PBEC03.Size = New System.Drawing.Size(50, 50)
        Me.PBEC03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC03.TabIndex = 145
        Me.PBEC03.TabStop = False
        '
        'PBEC02
        '
        Me.PBEC02.AccessibleName = ""
        Me.PBEC02.ContextMenuStrip = Me.CMSEC02
        Me.PBEC02.Image = My.Resources.Resources.Apagada
        Me.PBEC02.Location = New System.Drawing.Point(151, 121)
        Me.PBEC02.Name = "PBEC02"
        Me.PBEC02.Size = New System.Drawing.Size(50, 50)
        Me.PBEC02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC02.TabIndex = 143
        Me.PBEC02.TabStop = False
        '
        'PBEC01
        '
        Me.PBEC01.AccessibleName = ""
        Me.PBEC01.ContextMenuStrip = Me.CMSEC01
        Me.PBEC01.Image = My.Resources.Resources.Apagada
        Me.PBEC01.Location = New System.Drawing.Point(70, 121)
        Me.PBEC01.Name = "PBEC01"
        Me.PBEC01.Size = New System.Drawing.Size(50, 50)
        Me.PBEC01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC01.TabIndex = 141
        Me.PBEC01.TabStop = False
        '
        'PBEC12
        '
        Me.PBEC12.AccessibleName = ""
        Me.PBEC12.ContextMenuStrip = Me.CMSEC12
        Me.PBEC12.Image = My.Resources.Resources.Apagada
        Me.PBEC12.Location = New System.Drawing.Point(307, 190)
        Me.PBEC12.Name = "PBEC12"
        Me.PBEC12.Size = New System.Drawing.Size(50, 50)
        Me.PBEC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC12.TabIndex = 139
        Me.PBEC12.TabStop = False
        '
        'PBEC11
        '
        Me.PBEC11.AccessibleName = ""
        Me.PBEC11.ContextMenuStrip = Me.CMSEC11
        Me.PBEC11.Image = My.Resources.Resources.Apagada
        Me.PBEC11.Location = New System.Drawing.Point(232, 190)
        Me.PBEC11.Name = "PBEC11"
        Me.PBEC11.Size = New System.Drawing.Size(50, 50)
        Me.PBEC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC11.TabIndex = 137
        Me.PBEC11.TabStop = False
        '
        'CMSEC11
        '
        Me.CMSEC11.AccessibleDescription = ""
        Me.CMSEC11.AccessibleName = ""
        Me.CMSEC11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Encender_EC11, Me.Apagar_EC11, Me.Bloquear_EC11, Me.Reinicar_EC11})
        Me.CMSEC11.Name = "ContextMenuStrip1"
        Me.CMSEC11.Size = New System.Drawing.Size(153, 114)
        Me.CMSEC11.Tag = ""
        '
        'Encender_EC11
        '
        Me.Encender_EC11.Name = "Encender_EC11"
        Me.Encender_EC11.Size = New System.Drawing.Size(152, 22)
        Me.Encender_EC11.Text = "Encender"
        '
        'Apagar_EC11
        '
        Me.Apagar_EC11.Name = "Apagar_EC11"
        Me.Apagar_EC11.Size = New System.Drawing.Size(152, 22)
        Me.Apagar_EC11.Text = "Apagar"
        '
        'Bloquear_EC11
        '
        Me.Bloquear_EC11.Name = "Bloquear_EC11"
        Me.Bloquear_EC11.Size = New System.Drawing.Size(152, 22)
        Me.Bloquear_EC11.Text = "Bloquear"
        '
        'Reinicar_EC11
        '
        Me.Reinicar_EC11.Name = "Reinicar_EC11"
        Me.Reinicar_EC11.Size = New System.Drawing.Size(152, 22)
        Me.Reinicar_EC11.Text = "Reiniciar"
        '
        'LBEC
        '
        Me.LBEC.FormattingEnabled = True
        Me.LBEC.Location = New System.Drawing.Point(176, 400)
        Me.LBEC.Name = "LBEC"
        Me.LBEC.Size = New System.Drawing.Size(635, 95)
        Me.LBEC.TabIndex = 197
        Me.LBEC.Visible = False
        '
        'EC_V22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 496)
        Me.Controls.Add(Me.LBEC)
        Me.Controls.Add(Me.PBECBloqueada)
        Me.Controls.Add(Me.PBECReiniciando)
        Me.Controls.Add(Me.PBECApagando2)
        Me.Controls.Add(Me.PBECEncendiendo)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PBECApagando1)
        Me.Controls.Add(Me.PBECIniciando)
        Me.Controls.Add(Me.PBECEncendida)
        Me.Controls.Add(Me.PBECApagada)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PBEC24)
        Me.Controls.Add(Me.PBEC23)
        Me.Controls.Add(Me.PBEC21)
        Me.Controls.Add(Me.PBEC20)
        Me.Controls.Add(Me.PBEC19)
        Me.Controls.Add(Me.PBEC22)
        Me.Controls.Add(Me.PBEC18)
        Me.Controls.Add(Me.PBEC17)
        Me.Controls.Add(Me.PBEC14)
        Me.Controls.Add(Me.PBEC13)
        Me.Controls.Add(Me.PBEC08)
        Me.Controls.Add(Me.PBEC07)
        Me.Controls.Add(Me.PBEC06)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PBEC16)
        Me.Controls.Add(Me.PBEC15)
        Me.Controls.Add(Me.PBEC05)
        Me.Controls.Add(Me.PBEC10)
        Me.Controls.Add(Me.PBEC04)
        Me.Controls.Add(Me.PBEC09)
        Me.Controls.Add(Me.PBEC03)
        Me.Controls.Add(Me.PBEC02)
        Me.Controls.Add(Me.PBEC01)
        Me.Controls.Add(Me.PBEC12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PBEC11)
        Me.Name = "EC_V22"
        Me.Text = "EC_V22"
        Me.CMSEC09.ResumeLayout(False)
        Me.CMSEC02.ResumeLayout(False)
        Me.CMSEC03.ResumeLayout(False)
        Me.CMSEC16.ResumeLayout(False)
        Me.CMSEC04.ResumeLayout(False)
        Me.CMSEC05.ResumeLayout(False)
        Me.CMSEC10.ResumeLayout(False)
        Me.CMSEC15.ResumeLayout(False)
        Me.CMSEC24.ResumeLayout(False)
        Me.CMSEC23.ResumeLayout(False)
        Me.CMSEC21.ResumeLayout(False)
        Me.CMSEC20.ResumeLayout(False)
        Me.CMSEC19.ResumeLayout(False)
        Me.CMSEC22.ResumeLayout(False)
        Me.CMSEC18.ResumeLayout(False)
        Me.CMSEC17.ResumeLayout(False)
        Me.CMSEC14.ResumeLayout(False)
        Me.CMSEC13.ResumeLayout(False)
        Me.CMSEC08.ResumeLayout(False)
        Me.CMSEC07.ResumeLayout(False)
        Me.CMSEC06.ResumeLayout(False)
        Me.CMSEC01.ResumeLayout(False)
        Me.CMSEC12.ResumeLayout(False)
        Me.CMSEC11_.ResumeLayout(False)
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC19 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem69 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC22 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC18 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC17 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC14 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC13 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC08 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC07 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC06 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Tiempo As System.Windows.Forms.Timer
    Friend WithEvents CMSEC01 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC12 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMEC01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBEC19 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC22 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC18 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC17 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC14 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC13 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC08 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC07 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC06 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC16 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC15 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC05 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC04 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC03 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC02 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC01 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC12 As System.Windows.Forms.PictureBox
End Class
