Partial Class EC_V31
    Inherits System.Windows.Forms.Form

    Friend WithEvents Menu_Matricula_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC07 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC07 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents CMSEC08 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC08 As ToolStripMenuItem
    Friend WithEvents Matricula_EC08 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC08 As ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC08 As ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC08 As ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC08 As ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC08 As ToolStripMenuItem
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents CMSEC13 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC13 As ToolStripMenuItem
    Friend WithEvents Matricula_EC13 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC13 As ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC13 As ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC13 As ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC13 As ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC13 As ToolStripMenuItem
    Friend WithEvents CMSEC14 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC14 As ToolStripMenuItem
    Friend WithEvents Matricula_EC14 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC14 As ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC14 As ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC14 As ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC14 As ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC14 As ToolStripMenuItem
    Friend WithEvents CMSEC15 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC15 As ToolStripMenuItem
    Friend WithEvents Matricula_EC15 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC15 As ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC15 As ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC15 As ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC15 As ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC15 As ToolStripMenuItem
    Friend WithEvents CMSEC16 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC16 As ToolStripMenuItem
    Friend WithEvents Matricula_EC16 As ToolStripTextBox
    Friend WithEvents Menu_Encender_EC16 As ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC16 As ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC16 As ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC16 As ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC16 As ToolStripMenuItem
    Friend WithEvents CMSEC20 As ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC20 As ToolStripMenuItem
    Friend WithEvents Matricula_EC20 As ToolStripTextBox

End Class
