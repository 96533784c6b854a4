Imports MySql.Data.MySqlClient

Partial Public Class EC_V22
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each field is Friend, so any code in the same assembly can reach these controls, and
    ''' renaming one means finding every such use, not only uses inside this form. The declaration
    ''' order has no effect on layout or behaviour.
    ''' </summary>
    Friend WithEvents Apagar_EC09 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem47 and its neighbours carry only a numeric suffix, and that number does not
    ''' match any CMSECnn suffix. The menu an item belongs to is set by that menu's Items
    ''' collection, not by the item's name or its place in this list, so trace that collection
    ''' before moving, renaming or deleting an item.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TSMEC09 and Apagar_EC09 share the 09 suffix with CMSEC09, but the shared suffix does not
    ''' place them in that menu; only adding them to its Items does.
    ''' </summary>
    Friend WithEvents TSMEC09 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The CMSECnn menus and the PBECnn picture boxes share a two-digit suffix. Keep that suffix in
    ''' step when adding or renumbering a station.
    ''' </summary>
    Friend WithEvents CMSEC09 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip opens only when it is attached to a control's ContextMenuStrip property
    ''' or shown explicitly. Declaring CMSEC02 here does not make it reachable by right-click.
    ''' </summary>
    Friend WithEvents CMSEC02 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC03 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC16 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC04 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC05 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Any Sub declared with Handles Encender_EC10.Click binds through this WithEvents field.
    ''' Renaming the field must be matched in every Handles clause that names it, or the build
    ''' fails.
    ''' </summary>
    Friend WithEvents Encender_EC10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC10 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMSEC15 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These four picture boxes are separate from the numbered PBECnn boxes.
    ''' </summary>
    Friend WithEvents PBECApagando1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each of these fields is Nothing until an instance is assigned to it. Reading Image or
    ''' Visible on PBECIniciando or its neighbours before that assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents PBECIniciando As System.Windows.Forms.PictureBox
    Friend WithEvents PBECEncendida As System.Windows.Forms.PictureBox
    Friend WithEvents PBECApagada As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This Button is a WithEvents field like the others, so a Handles clause on it stops firing if
    ''' the field is reassigned.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' PBEC24 is declared together with CMSEC24 and is followed by four menu items. The 23 and 21
    ''' stations repeat this block of one picture box, one menu and four items.
    ''' </summary>
    Friend WithEvents PBEC24 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC24 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem91 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBEC23 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC23 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PBEC21 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC21 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PBEC20 and CMSEC20 are followed only by ToolStripMenuItem73, unlike the four items listed
    ''' after stations 21, 23 and 24. Code that expects a fixed item count per station menu should
    ''' read CMSEC20's Items.Count instead of relying on this list.
    ''' </summary>
    Friend WithEvents PBEC20 As System.Windows.Forms.PictureBox
    Friend WithEvents CMSEC20 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The declared type fixes which members callers can reach through this field. Changing it to
    ''' another ToolStripItem type breaks any code that uses ToolStripMenuItem-only members through
    ''' it, such as Checked or DropDownItems.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem73 As System.Windows.Forms.ToolStripMenuItem
End Class
