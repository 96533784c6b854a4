' Declares the controls of a Windows Forms form as Friend WithEvents fields of its partial class:
' five context menu strips with their menu items and tool strip text boxes, a separate context
' menu with a single item, and four check boxes. Because every field is WithEvents, any handler
' bound to one of them with a Handles clause stays bound when a new control is assigned to that
' field. The fields share no state beyond belonging to the same form instance.
Imports System.Data.OleDb
Imports System.Windows
Imports System.IO.Ports
Imports MySql.Data.MySqlClient

Partial Public Class Ingreso_Alumnos_V3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu strip for the EC18 group. The menu item and text box fields declared up to the next
    ''' strip follow its naming, except Menu_Matricula_EC19 and Menu_Instalar_EC11, which carry
    ''' other suffixes.
    ''' </summary>
    Friend WithEvents CMSEC18 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Encender_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Matricula_EC19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC11 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripTextBox hosts an editable text field inside a menu. Its typed value is read through
    ''' its Text property, like any other text box.
    ''' </summary>
    Friend WithEvents Matricula_EC18 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Matricula_EC18 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' CMSEC17, CMSEC09, CMSEC10 and CMSEC12 each follow the same layout in this order: a Matricula
    ''' menu item, a Matricula text box, then Encender, Apagar, Bloquear, Reiniciar and Instalar
    ''' items.
    ''' </summary>
    Friend WithEvents CMSEC17 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC17 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC09 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC09 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC10 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC10 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC12 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Menu_Matricula_EC12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Matricula_EC12 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Menu_Encender_EC12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Apagar_EC12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bloquear_EC12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Reiniciar_EC12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Instalar_EC12 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This context menu declares only one item, RenombrarToolStripMenuItem, and none of the
    ''' suffixed EC items.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RenombrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Four check boxes numbered 09 to 12. Unlike the fields above, they use the short type name
    ''' CheckBox rather than the fully qualified name.
    ''' </summary>
    Friend WithEvents Check_09 As CheckBox
    Friend WithEvents Check_10 As CheckBox
    Friend WithEvents Check_11 As CheckBox
    Friend WithEvents Check_12 As CheckBox
End Class
