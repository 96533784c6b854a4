<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EC_V2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CMSEC11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EncenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReiniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CMSEC01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMEC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CMSEC09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMEC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMSEC10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CMSEC14 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CMSEC13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CMSEC08 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CMSEC07 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMSEC06 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CMSEC05 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CMSEC16 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CMSEC15 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CMSEC24 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CMSEC23 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CMSEC22 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CMSEC21 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CMSEC20 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CMSEC19 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CMSEC18 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CMSEC17 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PBEC10 = New System.Windows.Forms.PictureBox()
        Me.PBEC09 = New System.Windows.Forms.PictureBox()
        Me.PBEC04 = New System.Windows.Forms.PictureBox()
        Me.PBEC03 = New System.Windows.Forms.PictureBox()
        Me.PBEC02 = New System.Windows.Forms.PictureBox()
        Me.PBEC01 = New System.Windows.Forms.PictureBox()
        Me.PBEC12 = New System.Windows.Forms.PictureBox()
        Me.PBEC11 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CMSEC11.SuspendLayout()
        Me.CMSEC01.SuspendLayout()
        Me.CMSEC02.SuspendLayout()
        Me.CMSEC03.SuspendLayout()
        Me.CMSEC04.SuspendLayout()
        Me.CMSEC12.SuspendLayout()
        Me.CMSEC09.SuspendLayout()
        Me.CMSEC10.SuspendLayout()
        Me.CMSEC14.SuspendLayout()
        Me.CMSEC13.SuspendLayout()
        Me.CMSEC08.SuspendLayout()
        Me.CMSEC07.SuspendLayout()
        Me.CMSEC06.SuspendLayout()
        Me.CMSEC05.SuspendLayout()
        Me.CMSEC16.SuspendLayout()
        Me.CMSEC15.SuspendLayout()
        Me.CMSEC24.SuspendLayout()
        Me.CMSEC23.SuspendLayout()
        Me.CMSEC22.SuspendLayout()
        Me.CMSEC21.SuspendLayout()
        Me.CMSEC20.SuspendLayout()
        Me.CMSEC19.SuspendLayout()
        Me.CMSEC18.SuspendLayout()
        Me.CMSEC17.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CMSEC11
        '
        Me.CMSEC11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncenderToolStripMenuItem, Me.ApagarToolStripMenuItem, Me.SuspenderToolStripMenuItem, Me.ReiniciarToolStripMenuItem})
        Me.CMSEC11.Name = "ContextMenuStrip1"
        Me.CMSEC11.Size = New System.Drawing.Size(124, 92)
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "EC11"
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
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem52.Text = "Reiniciar"
        '
        'CMSEC04
        '
        Me.CMSEC04.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56})
        Me.CMSEC04.Name = "ContextMenuStrip1"
        Me.CMSEC04.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem53.Text = "Encender"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem54.Text = "Apagar"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem55.Text = "Bloquear"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem56.Text = "Reiniciar"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(255, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "EC12"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "EC01"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(99, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "EC02"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(180, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "EC03"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "EC04"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "EC09"
        '
        'CMSEC09
        '
        Me.CMSEC09.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMEC09, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.CMSEC09.Name = "ContextMenuStrip1"
        Me.CMSEC09.Size = New System.Drawing.Size(124, 92)
        '
        'TSMEC09
        '
        Me.TSMEC09.Name = "TSMEC09"
        Me.TSMEC09.Size = New System.Drawing.Size(123, 22)
        Me.TSMEC09.Text = "Encender"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem6.Text = "Apagar"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem7.Text = "Bloquear"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem8.Text = "Reiniciar"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(99, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "EC10"
        '
        'CMSEC10
        '
        Me.CMSEC10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.CMSEC10.Name = "ContextMenuStrip1"
        Me.CMSEC10.Size = New System.Drawing.Size(124, 92)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem9.Text = "Encender"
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
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem12.Text = "Reiniciar"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(477, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "EC14"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(396, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "EC13"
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
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(633, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "EC08"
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(558, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "EC07"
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(477, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "EC06"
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
        Me.Label14.Location = New System.Drawing.Point(396, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "EC05"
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
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem20.Text = "Reiniciar"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(633, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "EC16"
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
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(558, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "EC15"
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
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem47.Text = "Bloquear"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripMenuItem48.Text = "Reiniciar"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(633, 192)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "EC24"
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(558, 192)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "EC23"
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
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(477, 192)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 13)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "EC22"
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
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(396, 192)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "EC21"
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
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(255, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "EC20"
        '
        'CMSEC20
        '
        Me.CMSEC20.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76})
        Me.CMSEC20.Name = "ContextMenuStrip1"
        Me.CMSEC20.Size = New System.Drawing.Size(153, 114)
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem73.Text = "Encender"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem74.Text = "Apagar"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem75.Text = "Bloquear"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem76.Text = "Reiniciar"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(180, 192)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "EC19"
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
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(99, 192)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 13)
        Me.Label29.TabIndex = 59
        Me.Label29.Text = "EC18"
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
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(18, 192)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 13)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "EC17"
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 312)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "EC V1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.AccessibleName = ""
        Me.PictureBox11.ContextMenuStrip = Me.CMSEC24
        Me.PictureBox11.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox11.Location = New System.Drawing.Point(627, 208)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 78
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.AccessibleName = ""
        Me.PictureBox12.ContextMenuStrip = Me.CMSEC23
        Me.PictureBox12.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox12.Location = New System.Drawing.Point(552, 208)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 76
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.AccessibleName = ""
        Me.PictureBox13.ContextMenuStrip = Me.CMSEC22
        Me.PictureBox13.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox13.Location = New System.Drawing.Point(471, 208)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 74
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.AccessibleName = ""
        Me.PictureBox14.ContextMenuStrip = Me.CMSEC21
        Me.PictureBox14.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox14.Location = New System.Drawing.Point(390, 208)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 72
        Me.PictureBox14.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleName = ""
        Me.PictureBox19.ContextMenuStrip = Me.CMSEC20
        Me.PictureBox19.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox19.Location = New System.Drawing.Point(249, 208)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 62
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.AccessibleName = ""
        Me.PictureBox20.ContextMenuStrip = Me.CMSEC19
        Me.PictureBox20.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox20.Location = New System.Drawing.Point(174, 208)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 60
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.AccessibleName = ""
        Me.PictureBox21.ContextMenuStrip = Me.CMSEC18
        Me.PictureBox21.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox21.Location = New System.Drawing.Point(93, 208)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 58
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.AccessibleName = ""
        Me.PictureBox22.ContextMenuStrip = Me.CMSEC17
        Me.PictureBox22.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox22.Location = New System.Drawing.Point(12, 208)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 56
        Me.PictureBox22.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleName = ""
        Me.PictureBox1.ContextMenuStrip = Me.CMSEC14
        Me.PictureBox1.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox1.Location = New System.Drawing.Point(471, 134)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleName = ""
        Me.PictureBox2.ContextMenuStrip = Me.CMSEC13
        Me.PictureBox2.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox2.Location = New System.Drawing.Point(390, 134)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 48
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.AccessibleName = ""
        Me.PictureBox3.ContextMenuStrip = Me.CMSEC08
        Me.PictureBox3.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox3.Location = New System.Drawing.Point(627, 65)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 46
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleName = ""
        Me.PictureBox4.ContextMenuStrip = Me.CMSEC07
        Me.PictureBox4.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox4.Location = New System.Drawing.Point(552, 65)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 44
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.AccessibleName = ""
        Me.PictureBox5.ContextMenuStrip = Me.CMSEC06
        Me.PictureBox5.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox5.Location = New System.Drawing.Point(471, 65)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 42
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.AccessibleName = ""
        Me.PictureBox6.ContextMenuStrip = Me.CMSEC05
        Me.PictureBox6.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox6.Location = New System.Drawing.Point(390, 65)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 40
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.AccessibleName = ""
        Me.PictureBox7.ContextMenuStrip = Me.CMSEC16
        Me.PictureBox7.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox7.Location = New System.Drawing.Point(627, 134)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 38
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleName = ""
        Me.PictureBox8.ContextMenuStrip = Me.CMSEC15
        Me.PictureBox8.Image = My.Resources.Resources.PC_a_icon
        Me.PictureBox8.Location = New System.Drawing.Point(552, 134)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 36
        Me.PictureBox8.TabStop = False
        '
        'PBEC10
        '
        Me.PBEC10.AccessibleName = ""
        Me.PBEC10.ContextMenuStrip = Me.CMSEC10
        Me.PBEC10.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC10.Location = New System.Drawing.Point(93, 134)
        Me.PBEC10.Name = "PBEC10"
        Me.PBEC10.Size = New System.Drawing.Size(50, 50)
        Me.PBEC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC10.TabIndex = 34
        Me.PBEC10.TabStop = False
        '
        'PBEC09
        '
        Me.PBEC09.AccessibleName = ""
        Me.PBEC09.ContextMenuStrip = Me.CMSEC09
        Me.PBEC09.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC09.Location = New System.Drawing.Point(12, 134)
        Me.PBEC09.Name = "PBEC09"
        Me.PBEC09.Size = New System.Drawing.Size(50, 50)
        Me.PBEC09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC09.TabIndex = 32
        Me.PBEC09.TabStop = False
        '
        'PBEC04
        '
        Me.PBEC04.AccessibleName = ""
        Me.PBEC04.ContextMenuStrip = Me.CMSEC04
        Me.PBEC04.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC04.Location = New System.Drawing.Point(249, 65)
        Me.PBEC04.Name = "PBEC04"
        Me.PBEC04.Size = New System.Drawing.Size(50, 50)
        Me.PBEC04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC04.TabIndex = 30
        Me.PBEC04.TabStop = False
        '
        'PBEC03
        '
        Me.PBEC03.AccessibleName = ""
        Me.PBEC03.ContextMenuStrip = Me.CMSEC03
        Me.PBEC03.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC03.Location = New System.Drawing.Point(174, 65)
        Me.PBEC03.Name = "PBEC03"
        Me.PBEC03.Size = New System.Drawing.Size(50, 50)
        Me.PBEC03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC03.TabIndex = 28
        Me.PBEC03.TabStop = False
        '
        'PBEC02
        '
        Me.PBEC02.AccessibleName = ""
        Me.PBEC02.ContextMenuStrip = Me.CMSEC02
        Me.PBEC02.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC02.Location = New System.Drawing.Point(93, 65)
        Me.PBEC02.Name = "PBEC02"
        Me.PBEC02.Size = New System.Drawing.Size(50, 50)
        Me.PBEC02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC02.TabIndex = 26
        Me.PBEC02.TabStop = False
        '
        'PBEC01
        '
        Me.PBEC01.AccessibleName = ""
        Me.PBEC01.ContextMenuStrip = Me.CMSEC01
        Me.PBEC01.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC01.Location = New System.Drawing.Point(12, 65)
        Me.PBEC01.Name = "PBEC01"
        Me.PBEC01.Size = New System.Drawing.Size(50, 50)
        Me.PBEC01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC01.TabIndex = 24
        Me.PBEC01.TabStop = False
        '
        'PBEC12
        '
        Me.PBEC12.AccessibleName = ""
        Me.PBEC12.ContextMenuStrip = Me.CMSEC12
        Me.PBEC12.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC12.Location = New System.Drawing.Point(249, 134)
        Me.PBEC12.Name = "PBEC12"
        Me.PBEC12.Size = New System.Drawing.Size(50, 50)
        Me.PBEC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC12.TabIndex = 22
        Me.PBEC12.TabStop = False
        '
        'PBEC11
        '
        Me.PBEC11.AccessibleName = ""
        Me.PBEC11.ContextMenuStrip = Me.CMSEC11
        Me.PBEC11.Image = My.Resources.Resources.PC_a_icon
        Me.PBEC11.Location = New System.Drawing.Point(174, 134)
        Me.PBEC11.Name = "PBEC11"
        Me.PBEC11.Size = New System.Drawing.Size(50, 50)
        Me.PBEC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC11.TabIndex = 4
        Me.PBEC11.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 285)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 13)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Versiones Anteriores"
        '
        'EC_V2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 395)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PBEC10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PBEC09)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PBEC04)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PBEC03)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PBEC02)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PBEC01)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PBEC12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBEC11)
        Me.Name = "EC_V2"
        Me.Text = "Modulo de Testeo"
        Me.CMSEC11.ResumeLayout(False)
        Me.CMSEC01.ResumeLayout(False)
        Me.CMSEC02.ResumeLayout(False)
        Me.CMSEC03.ResumeLayout(False)
        Me.CMSEC04.ResumeLayout(False)
        Me.CMSEC12.ResumeLayout(False)
        Me.CMSEC09.ResumeLayout(False)
        Me.CMSEC10.ResumeLayout(False)
        Me.CMSEC14.ResumeLayout(False)
        Me.CMSEC13.ResumeLayout(False)
        Me.CMSEC08.ResumeLayout(False)
        Me.CMSEC07.ResumeLayout(False)
        Me.CMSEC06.ResumeLayout(False)
        Me.CMSEC05.ResumeLayout(False)
        Me.CMSEC16.ResumeLayout(False)
        Me.CMSEC15.ResumeLayout(False)
        Me.CMSEC24.ResumeLayout(False)
        Me.CMSEC23.ResumeLayout(False)
        Me.CMSEC22.ResumeLayout(False)
        Me.CMSEC21.ResumeLayout(False)
        Me.CMSEC20.ResumeLayout(False)
        Me.CMSEC19.ResumeLayout(False)
        Me.CMSEC18.ResumeLayout(False)
        Me.CMSEC17.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents CMSEC11 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EncenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuspenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReiniciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMSEC01 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC02 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC03 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC04 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC12 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMEC01 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CMSEC09 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMEC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMSEC10 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CMSEC14 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CMSEC13 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CMSEC08 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CMSEC07 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMSEC06 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CMSEC05 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CMSEC16 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CMSEC15 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CMSEC18 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents CMSEC17 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC09 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC04 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC03 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC02 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC01 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC12 As System.Windows.Forms.PictureBox
    Friend WithEvents PBEC11 As System.Windows.Forms.PictureBox
End Class
