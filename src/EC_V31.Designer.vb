<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EC_V31
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Menu_Reinicar_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC11 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC10 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC09 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC12 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMSEC04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC04 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMSEC18 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC18 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CMSEC02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC02 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMSEC03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC03 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CMSEC05 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC05 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CMSEC06 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC06 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CMSEC17 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC17 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CMSEC19 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC19 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CMSEC01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC01 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC01 = New System.Windows.Forms.PictureBox()
        Me.PBEC24 = New System.Windows.Forms.PictureBox()
        Me.CMSEC24 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC24 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC21 = New System.Windows.Forms.PictureBox()
        Me.CMSEC21 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC21 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC22 = New System.Windows.Forms.PictureBox()
        Me.CMSEC22 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC22 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC23 = New System.Windows.Forms.PictureBox()
        Me.CMSEC23 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC23 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC20 = New System.Windows.Forms.PictureBox()
        Me.CMSEC20 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC20 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC17 = New System.Windows.Forms.PictureBox()
        Me.PBEC18 = New System.Windows.Forms.PictureBox()
        Me.PBEC19 = New System.Windows.Forms.PictureBox()
        Me.PBEC08 = New System.Windows.Forms.PictureBox()
        Me.CMSEC08 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC08 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PBEC05 = New System.Windows.Forms.PictureBox()
        Me.PBEC06 = New System.Windows.Forms.PictureBox()
        Me.PBEC07 = New System.Windows.Forms.PictureBox()
        Me.PBEC16 = New System.Windows.Forms.PictureBox()
        Me.PBEC13 = New System.Windows.Forms.PictureBox()
        Me.PBEC14 = New System.Windows.Forms.PictureBox()
        Me.PBEC15 = New System.Windows.Forms.PictureBox()
        Me.PBEC04 = New System.Windows.Forms.PictureBox()
        Me.PBEC02 = New System.Windows.Forms.PictureBox()
        Me.PBEC03 = New System.Windows.Forms.PictureBox()
        Me.PBEC12 = New System.Windows.Forms.PictureBox()
        Me.PBEC09 = New System.Windows.Forms.PictureBox()
        Me.PBEC10 = New System.Windows.Forms.PictureBox()
        Me.PBECReiniciando = New System.Windows.Forms.PictureBox()
        Me.PBECBloqueada = New System.Windows.Forms.PictureBox()
        Me.PBECApagando2 = New System.Windows.Forms.PictureBox()
        Me.PBECEncendiendo = New System.Windows.Forms.PictureBox()
        Me.PBECApagando1 = New System.Windows.Forms.PictureBox()
        Me.PBECIniciando = New System.Windows.Forms.PictureBox()
        Me.PBECApagada = New System.Windows.Forms.PictureBox()
        Me.PBECEncendida = New System.Windows.Forms.PictureBox()
        Me.PBEC11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CMSEC07 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC07 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.CMSEC13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC13 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC14 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC14 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC15 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC15 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC16 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Menu_Matricula_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Matricula_EC16 = New System.Windows.Forms.ToolStripTextBox()
        Me.Menu_Encender_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Apagar_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Bloquear_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Reiniciar_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Instalar_EC16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.CMSEC11.SuspendLayout()
        Me.CMSEC10.SuspendLayout()
        Me.CMSEC09.SuspendLayout()
        Me.CMSEC12.SuspendLayout()
        Me.CMSEC04.SuspendLayout()
        Me.CMSEC18.SuspendLayout()
        Me.CMSEC02.SuspendLayout()
        Me.CMSEC03.SuspendLayout()
        Me.CMSEC05.SuspendLayout()
        Me.CMSEC06.SuspendLayout()
        Me.CMSEC17.SuspendLayout()
        Me.CMSEC19.SuspendLayout()
        Me.CMSEC01.SuspendLayout()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC24.SuspendLayout()
        CType(Me.PBEC21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC21.SuspendLayout()
        CType(Me.PBEC22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC22.SuspendLayout()
        CType(Me.PBEC23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC23.SuspendLayout()
        CType(Me.PBEC20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC20.SuspendLayout()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC08.SuspendLayout()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC07.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSEC13.SuspendLayout()
        Me.CMSEC14.SuspendLayout()
        Me.CMSEC15.SuspendLayout()
        Me.CMSEC16.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menu_Reinicar_EC11
        '
        Me.Menu_Reinicar_EC11.Name = "Menu_Reinicar_EC11"
        Me.Menu_Reinicar_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reinicar_EC11.Text = "Reiniciar"
        '
        'Menu_Bloquear_EC11
        '
        Me.Menu_Bloquear_EC11.Name = "Menu_Bloquear_EC11"
        Me.Menu_Bloquear_EC11.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC11.Text = "Bloquear"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(290, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "EC05"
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
        'CMSEC06
        '
        Me.CMSEC06.AccessibleDescription = ""
        Me.CMSEC06.AccessibleName = ""
        Me.CMSEC06.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC06, Me.Matricula_EC06, Me.Menu_Encender_EC06, Me.Menu_Apagar_EC06, Me.Menu_Bloquear_EC06, Me.Menu_Reiniciar_EC06, Me.Menu_Instalar_EC06})
        Me.CMSEC06.Name = "ContextMenuStrip1"
        Me.CMSEC06.Size = New System.Drawing.Size(161, 161)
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(458, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "EC16"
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(346, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 237
        Me.Label15.Text = "EC14"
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
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(458, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 265
        Me.Label17.Text = "EC24"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(290, 236)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 263
        Me.Label18.Text = "EC21"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(346, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 13)
        Me.Label19.TabIndex = 261
        Me.Label19.Text = "EC22"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(402, 236)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 259
        Me.Label20.Text = "EC23"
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
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 238)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 255
        Me.Label22.Text = "EC17"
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
        Me.PBEC01.Image = My.Resources.Resources.Apagada
        Me.PBEC01.Location = New System.Drawing.Point(12, 78)
        Me.PBEC01.Name = "PBEC01"
        Me.PBEC01.Size = New System.Drawing.Size(50, 50)
        Me.PBEC01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC01.TabIndex = 274
        Me.PBEC01.TabStop = False
        '
        'PBEC24
        '
        Me.PBEC24.AccessibleName = ""
        Me.PBEC24.ContextMenuStrip = Me.CMSEC24
        Me.PBEC24.Image = My.Resources.Resources.Apagada
        Me.PBEC24.Location = New System.Drawing.Point(452, 252)
        Me.PBEC24.Name = "PBEC24"
        Me.PBEC24.Size = New System.Drawing.Size(50, 50)
        Me.PBEC24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC24.TabIndex = 264
        Me.PBEC24.TabStop = False
        '
        'CMSEC24
        '
        Me.CMSEC24.AccessibleDescription = ""
        Me.CMSEC24.AccessibleName = ""
        Me.CMSEC24.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC24, Me.Matricula_EC24, Me.Menu_Encender_EC24, Me.Menu_Apagar_EC24, Me.Menu_Bloquear_EC24, Me.Menu_Reiniciar_EC24, Me.Menu_Instalar_EC24})
        Me.CMSEC24.Name = "ContextMenuStrip1"
        Me.CMSEC24.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC24.Tag = ""
        '
        'Menu_Matricula_EC24
        '
        Me.Menu_Matricula_EC24.Name = "Menu_Matricula_EC24"
        Me.Menu_Matricula_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC24.Text = "Matricula"
        '
        'Matricula_EC24
        '
        Me.Matricula_EC24.Name = "Matricula_EC24"
        Me.Matricula_EC24.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC24
        '
        Me.Menu_Encender_EC24.Name = "Menu_Encender_EC24"
        Me.Menu_Encender_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC24.Text = "Encender"
        '
        'Menu_Apagar_EC24
        '
        Me.Menu_Apagar_EC24.Name = "Menu_Apagar_EC24"
        Me.Menu_Apagar_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC24.Text = "Apagar"
        '
        'Menu_Bloquear_EC24
        '
        Me.Menu_Bloquear_EC24.Name = "Menu_Bloquear_EC24"
        Me.Menu_Bloquear_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC24.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC24
        '
        Me.Menu_Reiniciar_EC24.Name = "Menu_Reiniciar_EC24"
        Me.Menu_Reiniciar_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC24.Text = "Reiniciar"
        '
        'Menu_Instalar_EC24
        '
        Me.Menu_Instalar_EC24.Name = "Menu_Instalar_EC24"
        Me.Menu_Instalar_EC24.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC24.Text = "Instalar"
        '
        'PBEC21
        '
        Me.PBEC21.AccessibleName = ""
        Me.PBEC21.ContextMenuStrip = Me.CMSEC21
        Me.PBEC21.Image = My.Resources.Resources.Apagada
        Me.PBEC21.Location = New System.Drawing.Point(284, 252)
        Me.PBEC21.Name = "PBEC21"
        Me.PBEC21.Size = New System.Drawing.Size(50, 50)
        Me.PBEC21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC21.TabIndex = 262
        Me.PBEC21.TabStop = False
        '
        'CMSEC21
        '
        Me.CMSEC21.AccessibleDescription = ""
        Me.CMSEC21.AccessibleName = ""
        Me.CMSEC21.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC21, Me.Matricula_EC21, Me.Menu_Encender_EC21, Me.Menu_Apagar_EC21, Me.Menu_Bloquear_EC21, Me.Menu_Reiniciar_EC21, Me.Menu_Instalar_EC21})
        Me.CMSEC21.Name = "ContextMenuStrip1"
        Me.CMSEC21.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC21.Tag = ""
        '
        'Menu_Matricula_EC21
        '
        Me.Menu_Matricula_EC21.Name = "Menu_Matricula_EC21"
        Me.Menu_Matricula_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC21.Text = "Matricula"
        '
        'Matricula_EC21
        '
        Me.Matricula_EC21.Name = "Matricula_EC21"
        Me.Matricula_EC21.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC21
        '
        Me.Menu_Encender_EC21.Name = "Menu_Encender_EC21"
        Me.Menu_Encender_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC21.Text = "Encender"
        '
        'Menu_Apagar_EC21
        '
        Me.Menu_Apagar_EC21.Name = "Menu_Apagar_EC21"
        Me.Menu_Apagar_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC21.Text = "Apagar"
        '
        'Menu_Bloquear_EC21
        '
        Me.Menu_Bloquear_EC21.Name = "Menu_Bloquear_EC21"
        Me.Menu_Bloquear_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC21.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC21
        '
        Me.Menu_Reiniciar_EC21.Name = "Menu_Reiniciar_EC21"
        Me.Menu_Reiniciar_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC21.Text = "Reiniciar"
        '
        'Menu_Instalar_EC21
        '
        Me.Menu_Instalar_EC21.Name = "Menu_Instalar_EC21"
        Me.Menu_Instalar_EC21.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC21.Text = "Instalar"
        '
        'PBEC22
        '
        Me.PBEC22.AccessibleName = ""
        Me.PBEC22.ContextMenuStrip = Me.CMSEC22
        Me.PBEC22.Image = My.Resources.Resources.Apagada
        Me.PBEC22.Location = New System.Drawing.Point(340, 252)
        Me.PBEC22.Name = "PBEC22"
        Me.PBEC22.Size = New System.Drawing.Size(50, 50)
        Me.PBEC22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC22.TabIndex = 260
        Me.PBEC22.TabStop = False
        '
        'CMSEC22
        '
        Me.CMSEC22.AccessibleDescription = ""
        Me.CMSEC22.AccessibleName = ""
        Me.CMSEC22.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC22, Me.Matricula_EC22, Me.Menu_Encender_EC22, Me.Menu_Apagar_EC22, Me.Menu_Bloquear_EC22, Me.Menu_Reiniciar_EC22, Me.Menu_Instalar_EC22})
        Me.CMSEC22.Name = "ContextMenuStrip1"
        Me.CMSEC22.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC22.Tag = ""
        '
        'Menu_Matricula_EC22
        '
        Me.Menu_Matricula_EC22.Name = "Menu_Matricula_EC22"
        Me.Menu_Matricula_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC22.Text = "Matricula"
        '
        'Matricula_EC22
        '
        Me.Matricula_EC22.Name = "Matricula_EC22"
        Me.Matricula_EC22.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC22
        '
        Me.Menu_Encender_EC22.Name = "Menu_Encender_EC22"
        Me.Menu_Encender_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC22.Text = "Encender"
        '
        'Menu_Apagar_EC22
        '
        Me.Menu_Apagar_EC22.Name = "Menu_Apagar_EC22"
        Me.Menu_Apagar_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC22.Text = "Apagar"
        '
        'Menu_Bloquear_EC22
        '
        Me.Menu_Bloquear_EC22.Name = "Menu_Bloquear_EC22"
        Me.Menu_Bloquear_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC22.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC22
        '
        Me.Menu_Reiniciar_EC22.Name = "Menu_Reiniciar_EC22"
        Me.Menu_Reiniciar_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC22.Text = "Reiniciar"
        '
        'Menu_Instalar_EC22
        '
        Me.Menu_Instalar_EC22.Name = "Menu_Instalar_EC22"
        Me.Menu_Instalar_EC22.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC22.Text = "Instalar"
        '
        'PBEC23
        '
        Me.PBEC23.AccessibleName = ""
        Me.PBEC23.ContextMenuStrip = Me.CMSEC23
        Me.PBEC23.Image = My.Resources.Resources.Apagada
        Me.PBEC23.Location = New System.Drawing.Point(396, 252)
        Me.PBEC23.Name = "PBEC23"
        Me.PBEC23.Size = New System.Drawing.Size(50, 50)
        Me.PBEC23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC23.TabIndex = 258
        Me.PBEC23.TabStop = False
        '
        'CMSEC23
        '
        Me.CMSEC23.AccessibleDescription = ""
        Me.CMSEC23.AccessibleName = ""
        Me.CMSEC23.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC23, Me.Matricula_EC23, Me.Menu_Encender_EC23, Me.Menu_Apagar_EC23, Me.Menu_Bloquear_EC23, Me.Menu_Reiniciar_EC23, Me.Menu_Instalar_EC23})
        Me.CMSEC23.Name = "ContextMenuStrip1"
        Me.CMSEC23.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC23.Tag = ""
        '
        'Menu_Matricula_EC23
        '
        Me.Menu_Matricula_EC23.Name = "Menu_Matricula_EC23"
        Me.Menu_Matricula_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC23.Text = "Matricula"
        '
        'Matricula_EC23
        '
        Me.Matricula_EC23.Name = "Matricula_EC23"
        Me.Matricula_EC23.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC23
        '
        Me.Menu_Encender_EC23.Name = "Menu_Encender_EC23"
        Me.Menu_Encender_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC23.Text = "Encender"
        '
        'Menu_Apagar_EC23
        '
        Me.Menu_Apagar_EC23.Name = "Menu_Apagar_EC23"
        Me.Menu_Apagar_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC23.Text = "Apagar"
        '
        'Menu_Bloquear_EC23
        '
        Me.Menu_Bloquear_EC23.Name = "Menu_Bloquear_EC23"
        Me.Menu_Bloquear_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC23.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC23
        '
        Me.Menu_Reiniciar_EC23.Name = "Menu_Reiniciar_EC23"
        Me.Menu_Reiniciar_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC23.Text = "Reiniciar"
        '
        'Menu_Instalar_EC23
        '
        Me.Menu_Instalar_EC23.Name = "Menu_Instalar_EC23"
        Me.Menu_Instalar_EC23.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC23.Text = "Instalar"
        '
        'PBEC20
        '
        Me.PBEC20.AccessibleName = ""
        Me.PBEC20.ContextMenuStrip = Me.CMSEC20
        Me.PBEC20.Image = My.Resources.Resources.Apagada
        Me.PBEC20.Location = New System.Drawing.Point(180, 254)
        Me.PBEC20.Name = "PBEC20"
        Me.PBEC20.Size = New System.Drawing.Size(50, 50)
        Me.PBEC20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC20.TabIndex = 256
        Me.PBEC20.TabStop = False
        '
        'CMSEC20
        '
        Me.CMSEC20.AccessibleDescription = ""
        Me.CMSEC20.AccessibleName = ""
        Me.CMSEC20.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC20, Me.Matricula_EC20, Me.Menu_Encender_EC20, Me.Menu_Apagar_EC20, Me.Menu_Bloquear_EC20, Me.Menu_Reiniciar_EC20, Me.Menu_Instalar_EC20})
        Me.CMSEC20.Name = "ContextMenuStrip1"
        Me.CMSEC20.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC20.Tag = ""
        '
        'Menu_Matricula_EC20
        '
        Me.Menu_Matricula_EC20.Name = "Menu_Matricula_EC20"
        Me.Menu_Matricula_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC20.Text = "Matricula"
        '
        'Matricula_EC20
        '
        Me.Matricula_EC20.Name = "Matricula_EC20"
        Me.Matricula_EC20.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC20
        '
        Me.Menu_Encender_EC20.Name = "Menu_Encender_EC20"
        Me.Menu_Encender_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC20.Text = "Encender"
        '
        'Menu_Apagar_EC20
        '
        Me.Menu_Apagar_EC20.Name = "Menu_Apagar_EC20"
        Me.Menu_Apagar_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC20.Text = "Apagar"
        '
        'Menu_Bloquear_EC20
        '
        Me.Menu_Bloquear_EC20.Name = "Menu_Bloquear_EC20"
        Me.Menu_Bloquear_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC20.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC20
        '
        Me.Menu_Reiniciar_EC20.Name = "Menu_Reiniciar_EC20"
        Me.Menu_Reiniciar_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC20.Text = "Reiniciar"
        '
        'Menu_Instalar_EC20
        '
        Me.Menu_Instalar_EC20.Name = "Menu_Instalar_EC20"
        Me.Menu_Instalar_EC20.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC20.Text = "Instalar"
        '
        'PBEC17
        '
        Me.PBEC17.AccessibleName = ""
        Me.PBEC17.ContextMenuStrip = Me.CMSEC17
        Me.PBEC17.Image = My.Resources.Resources.Apagada
        Me.PBEC17.Location = New System.Drawing.Point(12, 254)
        Me.PBEC17.Name = "PBEC17"
        Me.PBEC17.Size = New System.Drawing.Size(50, 50)
        Me.PBEC17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC17.TabIndex = 254
        Me.PBEC17.TabStop = False
        '
        'PBEC18
        '
        Me.PBEC18.AccessibleName = ""
        Me.PBEC18.ContextMenuStrip = Me.CMSEC18
        Me.PBEC18.Image = My.Resources.Resources.Apagada
        Me.PBEC18.Location = New System.Drawing.Point(68, 254)
        Me.PBEC18.Name = "PBEC18"
        Me.PBEC18.Size = New System.Drawing.Size(50, 50)
        Me.PBEC18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC18.TabIndex = 252
        Me.PBEC18.TabStop = False
        '
        'PBEC19
        '
        Me.PBEC19.AccessibleName = ""
        Me.PBEC19.ContextMenuStrip = Me.CMSEC19
        Me.PBEC19.Image = My.Resources.Resources.Apagada
        Me.PBEC19.Location = New System.Drawing.Point(124, 254)
        Me.PBEC19.Name = "PBEC19"
        Me.PBEC19.Size = New System.Drawing.Size(50, 50)
        Me.PBEC19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC19.TabIndex = 250
        Me.PBEC19.TabStop = False
        '
        'PBEC08
        '
        Me.PBEC08.AccessibleName = ""
        Me.PBEC08.ContextMenuStrip = Me.CMSEC08
        Me.PBEC08.Image = My.Resources.Resources.Apagada
        Me.PBEC08.Location = New System.Drawing.Point(452, 78)
        Me.PBEC08.Name = "PBEC08"
        Me.PBEC08.Size = New System.Drawing.Size(50, 50)
        Me.PBEC08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC08.TabIndex = 248
        Me.PBEC08.TabStop = False
        '
        'CMSEC08
        '
        Me.CMSEC08.AccessibleDescription = ""
        Me.CMSEC08.AccessibleName = ""
        Me.CMSEC08.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC08, Me.Matricula_EC08, Me.Menu_Encender_EC08, Me.Menu_Apagar_EC08, Me.Menu_Bloquear_EC08, Me.Menu_Reiniciar_EC08, Me.Menu_Instalar_EC08})
        Me.CMSEC08.Name = "ContextMenuStrip1"
        Me.CMSEC08.Size = New System.Drawing.Size(161, 183)
        Me.CMSEC08.Tag = ""
        '
        'Menu_Matricula_EC08
        '
        Me.Menu_Matricula_EC08.Name = "Menu_Matricula_EC08"
        Me.Menu_Matricula_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC08.Text = "Matricula"
        '
        'Matricula_EC08
        '
        Me.Matricula_EC08.Name = "Matricula_EC08"
        Me.Matricula_EC08.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC08
        '
        Me.Menu_Encender_EC08.Name = "Menu_Encender_EC08"
        Me.Menu_Encender_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC08.Text = "Encender"
        '
        'Menu_Apagar_EC08
        '
        Me.Menu_Apagar_EC08.Name = "Menu_Apagar_EC08"
        Me.Menu_Apagar_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC08.Text = "Apagar"
        '
        'Menu_Bloquear_EC08
        '
        Me.Menu_Bloquear_EC08.Name = "Menu_Bloquear_EC08"
        Me.Menu_Bloquear_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC08.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC08
        '
        Me.Menu_Reiniciar_EC08.Name = "Menu_Reiniciar_EC08"
        Me.Menu_Reiniciar_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC08.Text = "Reiniciar"
        '
        'Menu_Instalar_EC08
        '
        Me.Menu_Instalar_EC08.Name = "Menu_Instalar_EC08"
        Me.Menu_Instalar_EC08.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC08.Text = "Instalar"
        '
        'PBEC05
        '
        Me.PBEC05.AccessibleName = ""
        Me.PBEC05.ContextMenuStrip = Me.CMSEC05
        Me.PBEC05.Image = My.Resources.Resources.Apagada
        Me.PBEC05.Location = New System.Drawing.Point(284, 78)
        Me.PBEC05.Name = "PBEC05"
        Me.PBEC05.Size = New System.Drawing.Size(50, 50)
        Me.PBEC05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC05.TabIndex = 246
        Me.PBEC05.TabStop = False
        '
        'PBEC06
        '
        Me.PBEC06.AccessibleName = ""
        Me.PBEC06.ContextMenuStrip = Me.CMSEC06
        Me.PBEC06.Image = My.Resources.Resources.Apagada
        Me.PBEC06.Location = New System.Drawing.Point(340, 78)
        Me.PBEC06.Name = "PBEC06"
        Me.PBEC06.Size = New System.Drawing.Size(50, 50)
        Me.PBEC06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC06.TabIndex = 244
        Me.PBEC06.TabStop = False
        '
        'PBEC07
        '
        Me.PBEC07.AccessibleName = ""
        Me.PBEC07.ContextMenuStrip = Me.CMSEC07
        Me.PBEC07.Image = My.Resources.Resources.Apagada
        Me.PBEC07.Location = New System.Drawing.Point(396, 78)
        Me.PBEC07.Name = "PBEC07"
        Me.PBEC07.Size = New System.Drawing.Size(50, 50)
        Me.PBEC07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC07.TabIndex = 242
        Me.PBEC07.TabStop = False
        '
        'PBEC16
        '
        Me.PBEC16.AccessibleName = ""
        Me.PBEC16.ContextMenuStrip = Me.CMSEC16
        Me.PBEC16.Image = My.Resources.Resources.Apagada
        Me.PBEC16.Location = New System.Drawing.Point(452, 160)
        Me.PBEC16.Name = "PBEC16"
        Me.PBEC16.Size = New System.Drawing.Size(50, 50)
        Me.PBEC16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC16.TabIndex = 240
        Me.PBEC16.TabStop = False
        '
        'PBEC13
        '
        Me.PBEC13.AccessibleName = ""
        Me.PBEC13.ContextMenuStrip = Me.CMSEC13
        Me.PBEC13.Image = My.Resources.Resources.Apagada
        Me.PBEC13.Location = New System.Drawing.Point(284, 160)
        Me.PBEC13.Name = "PBEC13"
        Me.PBEC13.Size = New System.Drawing.Size(50, 50)
        Me.PBEC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC13.TabIndex = 238
        Me.PBEC13.TabStop = False
        '
        'PBEC14
        '
        Me.PBEC14.AccessibleName = ""
        Me.PBEC14.ContextMenuStrip = Me.CMSEC14
        Me.PBEC14.Image = My.Resources.Resources.Apagada
        Me.PBEC14.Location = New System.Drawing.Point(340, 160)
        Me.PBEC14.Name = "PBEC14"
        Me.PBEC14.Size = New System.Drawing.Size(50, 50)
        Me.PBEC14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC14.TabIndex = 236
        Me.PBEC14.TabStop = False
        '
        'PBEC15
        '
        Me.PBEC15.AccessibleName = ""
        Me.PBEC15.ContextMenuStrip = Me.CMSEC15
        Me.PBEC15.Image = My.Resources.Resources.Apagada
        Me.PBEC15.Location = New System.Drawing.Point(396, 160)
        Me.PBEC15.Name = "PBEC15"
        Me.PBEC15.Size = New System.Drawing.Size(50, 50)
        Me.PBEC15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC15.TabIndex = 234
        Me.PBEC15.TabStop = False
        '
        'PBEC04
        '
        Me.PBEC04.AccessibleName = ""
        Me.PBEC04.ContextMenuStrip = Me.CMSEC04
        Me.PBEC04.Image = My.Resources.Resources.Apagada
        Me.PBEC04.Location = New System.Drawing.Point(180, 78)
        Me.PBEC04.Name = "PBEC04"
        Me.PBEC04.Size = New System.Drawing.Size(50, 50)
        Me.PBEC04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC04.TabIndex = 232
        Me.PBEC04.TabStop = False
        '
        'PBEC02
        '
        Me.PBEC02.AccessibleName = ""
        Me.PBEC02.ContextMenuStrip = Me.CMSEC02
        Me.PBEC02.Image = My.Resources.Resources.Apagada
        Me.PBEC02.Location = New System.Drawing.Point(68, 78)
        Me.PBEC02.Name = "PBEC02"
        Me.PBEC02.Size = New System.Drawing.Size(50, 50)
        Me.PBEC02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC02.TabIndex = 228
        Me.PBEC02.TabStop = False
        '
        'PBEC03
        '
        Me.PBEC03.AccessibleName = ""
        Me.PBEC03.ContextMenuStrip = Me.CMSEC03
        Me.PBEC03.Image = My.Resources.Resources.Apagada
        Me.PBEC03.Location = New System.Drawing.Point(124, 78)
        Me.PBEC03.Name = "PBEC03"
        Me.PBEC03.Size = New System.Drawing.Size(50, 50)
        Me.PBEC03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC03.TabIndex = 226
        Me.PBEC03.TabStop = False
        '
        'PBEC12
        '
        Me.PBEC12.AccessibleName = ""
        Me.PBEC12.ContextMenuStrip = Me.CMSEC12
        Me.PBEC12.Image = My.Resources.Resources.Apagada
        Me.PBEC12.Location = New System.Drawing.Point(180, 160)
        Me.PBEC12.Name = "PBEC12"
        Me.PBEC12.Size = New System.Drawing.Size(50, 50)
        Me.PBEC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC12.TabIndex = 224
        Me.PBEC12.TabStop = False
        '
        'PBEC09
        '
        Me.PBEC09.AccessibleName = ""
        Me.PBEC09.ContextMenuStrip = Me.CMSEC09
        Me.PBEC09.Image = My.Resources.Resources.Apagada
        Me.PBEC09.Location = New System.Drawing.Point(12, 160)
        Me.PBEC09.Name = "PBEC09"
        Me.PBEC09.Size = New System.Drawing.Size(50, 50)
        Me.PBEC09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC09.TabIndex = 222
        Me.PBEC09.TabStop = False
        '
        'PBEC10
        '
        Me.PBEC10.AccessibleName = ""
        Me.PBEC10.ContextMenuStrip = Me.CMSEC10
        Me.PBEC10.Image = My.Resources.Resources.Apagada
        Me.PBEC10.Location = New System.Drawing.Point(68, 160)
        Me.PBEC10.Name = "PBEC10"
        Me.PBEC10.Size = New System.Drawing.Size(50, 50)
        Me.PBEC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC10.TabIndex = 220
        Me.PBEC10.TabStop = False
        '
        'PBECReiniciando
        '
        Me.PBECReiniciando.AccessibleName = ""
        Me.PBECReiniciando.Image = My.Resources.Resources.Reiniciando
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
        Me.PBECBloqueada.Image = My.Resources.Resources.Bloqueada
        Me.PBECBloqueada.Location = New System.Drawing.Point(648, 168)
        Me.PBECBloqueada.Name = "PBECBloqueada"
        Me.PBECBloqueada.Size = New System.Drawing.Size(50, 50)
        Me.PBECBloqueada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECBloqueada.TabIndex = 216
        Me.PBECBloqueada.TabStop = False
        Me.PBECBloqueada.Visible = False
        '
        'PBECApagando2
        '
        Me.PBECApagando2.AccessibleName = ""
        Me.PBECApagando2.Image = My.Resources.Resources.Apagando_2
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
        Me.PBECEncendiendo.Image = My.Resources.Resources.Iniciando_2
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
        Me.PBECApagando1.Image = My.Resources.Resources.Apagando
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
        Me.PBECIniciando.Image = My.Resources.Resources.Iniciando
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
        Me.PBECApagada.Image = My.Resources.Resources.Apagada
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
        Me.PBECEncendida.Image = My.Resources.Resources.Encendida
        Me.PBECEncendida.Location = New System.Drawing.Point(704, 168)
        Me.PBECEncendida.Name = "PBECEncendida"
        Me.PBECEncendida.Size = New System.Drawing.Size(50, 50)
        Me.PBECEncendida.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBECEncendida.TabIndex = 210
        Me.PBECEncendida.TabStop = False
        Me.PBECEncendida.Visible = False
        '
        'PBEC11
        '
        Me.PBEC11.AccessibleName = ""
        Me.PBEC11.ContextMenuStrip = Me.CMSEC11
        Me.PBEC11.Image = My.Resources.Resources.Apagada
        Me.PBEC11.Location = New System.Drawing.Point(124, 160)
        Me.PBEC11.Name = "PBEC11"
        Me.PBEC11.Size = New System.Drawing.Size(50, 50)
        Me.PBEC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBEC11.TabIndex = 207
        Me.PBEC11.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.AccessibleName = ""
        Me.PictureBox23.Image = My.Resources.Resources.Apagada
        Me.PictureBox23.Location = New System.Drawing.Point(124, 244)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 250
        Me.PictureBox23.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.AccessibleName = ""
        Me.PictureBox9.ContextMenuStrip = Me.CMSEC05
        Me.PictureBox9.Image = My.Resources.Resources.Apagada
        Me.PictureBox9.Location = New System.Drawing.Point(284, 78)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 246
        Me.PictureBox9.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(186, 144)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 13)
        Me.Label26.TabIndex = 278
        Me.Label26.Text = "EC12"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(18, 144)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 277
        Me.Label27.Text = "EC09"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(74, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 276
        Me.Label28.Text = "EC10"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(130, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 13)
        Me.Label29.TabIndex = 275
        Me.Label29.Text = "EC11"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(129, 238)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 13)
        Me.Label30.TabIndex = 279
        Me.Label30.Text = "EC19"
        '
        'CMSEC07
        '
        Me.CMSEC07.AccessibleDescription = ""
        Me.CMSEC07.AccessibleName = ""
        Me.CMSEC07.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC07, Me.Matricula_EC07, Me.Menu_Encender_EC07, Me.Menu_Apagar_EC07, Me.Menu_Bloquear_EC07, Me.Menu_Reiniciar_EC07, Me.Menu_Instalar_EC07})
        Me.CMSEC07.Name = "ContextMenuStrip1"
        Me.CMSEC07.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC07.Tag = ""
        '
        'Menu_Matricula_EC07
        '
        Me.Menu_Matricula_EC07.Name = "Menu_Matricula_EC07"
        Me.Menu_Matricula_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC07.Text = "Matricula"
        '
        'Matricula_EC07
        '
        Me.Matricula_EC07.Name = "Matricula_EC07"
        Me.Matricula_EC07.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC07
        '
        Me.Menu_Encender_EC07.Name = "Menu_Encender_EC07"
        Me.Menu_Encender_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC07.Text = "Encender"
        '
        'Menu_Apagar_EC07
        '
        Me.Menu_Apagar_EC07.Name = "Menu_Apagar_EC07"
        Me.Menu_Apagar_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC07.Text = "Apagar"
        '
        'Menu_Bloquear_EC07
        '
        Me.Menu_Bloquear_EC07.Name = "Menu_Bloquear_EC07"
        Me.Menu_Bloquear_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC07.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC07
        '
        Me.Menu_Reiniciar_EC07.Name = "Menu_Reiniciar_EC07"
        Me.Menu_Reiniciar_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC07.Text = "Reiniciar"
        '
        'Menu_Instalar_EC07
        '
        Me.Menu_Instalar_EC07.Name = "Menu_Instalar_EC07"
        Me.Menu_Instalar_EC07.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC07.Text = "Instalar"
        '
        'PictureBox8
        '
        Me.PictureBox8.AccessibleName = ""
        Me.PictureBox8.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox8.Image = My.Resources.Resources.Apagada
        Me.PictureBox8.Location = New System.Drawing.Point(452, 78)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 248
        Me.PictureBox8.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.AccessibleName = ""
        Me.PictureBox13.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox13.Image = My.Resources.Resources.Apagada
        Me.PictureBox13.Location = New System.Drawing.Point(284, 160)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 238
        Me.PictureBox13.TabStop = False
        '
        'CMSEC13
        '
        Me.CMSEC13.AccessibleDescription = ""
        Me.CMSEC13.AccessibleName = ""
        Me.CMSEC13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC13, Me.Matricula_EC13, Me.Menu_Encender_EC13, Me.Menu_Apagar_EC13, Me.Menu_Bloquear_EC13, Me.Menu_Reiniciar_EC13, Me.Menu_Instalar_EC13})
        Me.CMSEC13.Name = "ContextMenuStrip1"
        Me.CMSEC13.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC13.Tag = ""
        '
        'Menu_Matricula_EC13
        '
        Me.Menu_Matricula_EC13.Name = "Menu_Matricula_EC13"
        Me.Menu_Matricula_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC13.Text = "Matricula"
        '
        'Matricula_EC13
        '
        Me.Matricula_EC13.Name = "Matricula_EC13"
        Me.Matricula_EC13.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC13
        '
        Me.Menu_Encender_EC13.Name = "Menu_Encender_EC13"
        Me.Menu_Encender_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC13.Text = "Encender"
        '
        'Menu_Apagar_EC13
        '
        Me.Menu_Apagar_EC13.Name = "Menu_Apagar_EC13"
        Me.Menu_Apagar_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC13.Text = "Apagar"
        '
        'Menu_Bloquear_EC13
        '
        Me.Menu_Bloquear_EC13.Name = "Menu_Bloquear_EC13"
        Me.Menu_Bloquear_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC13.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC13
        '
        Me.Menu_Reiniciar_EC13.Name = "Menu_Reiniciar_EC13"
        Me.Menu_Reiniciar_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC13.Text = "Reiniciar"
        '
        'Menu_Instalar_EC13
        '
        Me.Menu_Instalar_EC13.Name = "Menu_Instalar_EC13"
        Me.Menu_Instalar_EC13.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC13.Text = "Instalar"
        '
        'CMSEC14
        '
        Me.CMSEC14.AccessibleDescription = ""
        Me.CMSEC14.AccessibleName = ""
        Me.CMSEC14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC14, Me.Matricula_EC14, Me.Menu_Encender_EC14, Me.Menu_Apagar_EC14, Me.Menu_Bloquear_EC14, Me.Menu_Reiniciar_EC14, Me.Menu_Instalar_EC14})
        Me.CMSEC14.Name = "ContextMenuStrip1"
        Me.CMSEC14.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC14.Tag = ""
        '
        'Menu_Matricula_EC14
        '
        Me.Menu_Matricula_EC14.Name = "Menu_Matricula_EC14"
        Me.Menu_Matricula_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC14.Text = "Matricula"
        '
        'Matricula_EC14
        '
        Me.Matricula_EC14.Name = "Matricula_EC14"
        Me.Matricula_EC14.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC14
        '
        Me.Menu_Encender_EC14.Name = "Menu_Encender_EC14"
        Me.Menu_Encender_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC14.Text = "Encender"
        '
        'Menu_Apagar_EC14
        '
        Me.Menu_Apagar_EC14.Name = "Menu_Apagar_EC14"
        Me.Menu_Apagar_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC14.Text = "Apagar"
        '
        'Menu_Bloquear_EC14
        '
        Me.Menu_Bloquear_EC14.Name = "Menu_Bloquear_EC14"
        Me.Menu_Bloquear_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC14.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC14
        '
        Me.Menu_Reiniciar_EC14.Name = "Menu_Reiniciar_EC14"
        Me.Menu_Reiniciar_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC14.Text = "Reiniciar"
        '
        'Menu_Instalar_EC14
        '
        Me.Menu_Instalar_EC14.Name = "Menu_Instalar_EC14"
        Me.Menu_Instalar_EC14.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC14.Text = "Instalar"
        '
        'CMSEC15
        '
        Me.CMSEC15.AccessibleDescription = ""
        Me.CMSEC15.AccessibleName = ""
        Me.CMSEC15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC15, Me.Matricula_EC15, Me.Menu_Encender_EC15, Me.Menu_Apagar_EC15, Me.Menu_Bloquear_EC15, Me.Menu_Reiniciar_EC15, Me.Menu_Instalar_EC15})
        Me.CMSEC15.Name = "ContextMenuStrip1"
        Me.CMSEC15.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC15.Tag = ""
        '
        'Menu_Matricula_EC15
        '
        Me.Menu_Matricula_EC15.Name = "Menu_Matricula_EC15"
        Me.Menu_Matricula_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC15.Text = "Matricula"
        '
        'Matricula_EC15
        '
        Me.Matricula_EC15.Name = "Matricula_EC15"
        Me.Matricula_EC15.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC15
        '
        Me.Menu_Encender_EC15.Name = "Menu_Encender_EC15"
        Me.Menu_Encender_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC15.Text = "Encender"
        '
        'Menu_Apagar_EC15
        '
        Me.Menu_Apagar_EC15.Name = "Menu_Apagar_EC15"
        Me.Menu_Apagar_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC15.Text = "Apagar"
        '
        'Menu_Bloquear_EC15
        '
        Me.Menu_Bloquear_EC15.Name = "Menu_Bloquear_EC15"
        Me.Menu_Bloquear_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC15.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC15
        '
        Me.Menu_Reiniciar_EC15.Name = "Menu_Reiniciar_EC15"
        Me.Menu_Reiniciar_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC15.Text = "Reiniciar"
        '
        'Menu_Instalar_EC15
        '
        Me.Menu_Instalar_EC15.Name = "Menu_Instalar_EC15"
        Me.Menu_Instalar_EC15.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC15.Text = "Instalar"
        '
        'CMSEC16
        '
        Me.CMSEC16.AccessibleDescription = ""
        Me.CMSEC16.AccessibleName = ""
        Me.CMSEC16.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Matricula_EC16, Me.Matricula_EC16, Me.Menu_Encender_EC16, Me.Menu_Apagar_EC16, Me.Menu_Bloquear_EC16, Me.Menu_Reiniciar_EC16, Me.Menu_Instalar_EC16})
        Me.CMSEC16.Name = "ContextMenuStrip1"
        Me.CMSEC16.Size = New System.Drawing.Size(161, 161)
        Me.CMSEC16.Tag = ""
        '
        'Menu_Matricula_EC16
        '
        Me.Menu_Matricula_EC16.Name = "Menu_Matricula_EC16"
        Me.Menu_Matricula_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Matricula_EC16.Text = "Matricula"
        '
        'Matricula_EC16
        '
        Me.Matricula_EC16.Name = "Matricula_EC16"
        Me.Matricula_EC16.Size = New System.Drawing.Size(100, 23)
        '
        'Menu_Encender_EC16
        '
        Me.Menu_Encender_EC16.Name = "Menu_Encender_EC16"
        Me.Menu_Encender_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Encender_EC16.Text = "Encender"
        '
        'Menu_Apagar_EC16
        '
        Me.Menu_Apagar_EC16.Name = "Menu_Apagar_EC16"
        Me.Menu_Apagar_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Apagar_EC16.Text = "Apagar"
        '
        'Menu_Bloquear_EC16
        '
        Me.Menu_Bloquear_EC16.Name = "Menu_Bloquear_EC16"
        Me.Menu_Bloquear_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Bloquear_EC16.Text = "Bloquear"
        '
        'Menu_Reiniciar_EC16
        '
        Me.Menu_Reiniciar_EC16.Name = "Menu_Reiniciar_EC16"
        Me.Menu_Reiniciar_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Reiniciar_EC16.Text = "Reiniciar"
        '
        'Menu_Instalar_EC16
        '
        Me.Menu_Instalar_EC16.Name = "Menu_Instalar_EC16"
        Me.Menu_Instalar_EC16.Size = New System.Drawing.Size(160, 22)
        Me.Menu_Instalar_EC16.Text = "Instalar"
        '
        'PictureBox17
        '
        Me.PictureBox17.AccessibleName = ""
        Me.PictureBox17.ContextMenuStrip = Me.CMSEC11
        Me.PictureBox17.Image = My.Resources.Resources.Apagada
        Me.PictureBox17.Location = New System.Drawing.Point(284, 252)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 262
        Me.PictureBox17.TabStop = False
        '
        'Nombre
        '
        Me.Nombre.Location = New System.Drawing.Point(779, 96)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(100, 20)
        Me.Nombre.TabIndex = 219
        Me.Nombre.Visible = False
        '
        'EC_V31
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 330)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PBEC01)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PBEC24)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PBEC21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PBEC22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PBEC23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PBEC20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PBEC17)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PBEC18)
        Me.Controls.Add(Me.PBEC19)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PBEC08)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PBEC05)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PBEC06)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PBEC07)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PBEC16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PBEC13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PBEC14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PBEC15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PBEC04)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PBEC02)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PBEC03)
        Me.Controls.Add(Me.PBEC12)
        Me.Controls.Add(Me.PBEC09)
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
        Me.Controls.Add(Me.PBEC11)
        Me.Name = "EC_V31"
        Me.Text = "EC V 3.1"
        Me.CMSEC11.ResumeLayout(False)
        Me.CMSEC11.PerformLayout()
        Me.CMSEC10.ResumeLayout(False)
        Me.CMSEC10.PerformLayout()
        Me.CMSEC09.ResumeLayout(False)
        Me.CMSEC09.PerformLayout()
        Me.CMSEC12.ResumeLayout(False)
        Me.CMSEC12.PerformLayout()
        Me.CMSEC04.ResumeLayout(False)
        Me.CMSEC04.PerformLayout()
        Me.CMSEC18.ResumeLayout(False)
        Me.CMSEC18.PerformLayout()
        Me.CMSEC02.ResumeLayout(False)
        Me.CMSEC02.PerformLayout()
        Me.CMSEC03.ResumeLayout(False)
        Me.CMSEC03.PerformLayout()
        Me.CMSEC05.ResumeLayout(False)
        Me.CMSEC05.PerformLayout()
        Me.CMSEC06.ResumeLayout(False)
        Me.CMSEC06.PerformLayout()
        Me.CMSEC17.ResumeLayout(False)
        Me.CMSEC17.PerformLayout()
        Me.CMSEC19.ResumeLayout(False)
        Me.CMSEC19.PerformLayout()
        Me.CMSEC01.ResumeLayout(False)
        Me.CMSEC01.PerformLayout()
        CType(Me.PBEC01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC24.ResumeLayout(False)
        Me.CMSEC24.PerformLayout()
        CType(Me.PBEC21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC21.ResumeLayout(False)
        Me.CMSEC21.PerformLayout()
        CType(Me.PBEC22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC22.ResumeLayout(False)
        Me.CMSEC22.PerformLayout()
        CType(Me.PBEC23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC23.ResumeLayout(False)
        Me.CMSEC23.PerformLayout()
        CType(Me.PBEC20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC20.ResumeLayout(False)
        Me.CMSEC20.PerformLayout()
        CType(Me.PBEC17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC08.ResumeLayout(False)
        Me.CMSEC08.PerformLayout()
        CType(Me.PBEC05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECReiniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECBloqueada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendiendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagando1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECIniciando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECApagada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBECEncendida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBEC11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC07.ResumeLayout(False)
        Me.CMSEC07.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSEC13.ResumeLayout(False)
        Me.CMSEC13.PerformLayout()
        Me.CMSEC14.ResumeLayout(False)
        Me.CMSEC14.PerformLayout()
        Me.CMSEC15.ResumeLayout(False)
        Me.CMSEC15.PerformLayout()
        Me.CMSEC16.ResumeLayout(False)
        Me.CMSEC16.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
End Class
