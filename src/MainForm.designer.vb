<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditorMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TrayShowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomOutToolButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomSeparator As System.Windows.Forms.ToolStripSeparator
End Class
