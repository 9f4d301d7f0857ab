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

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TrayMenu = New ContextMenuStrip(Me.components)
        Me.EditorMenu = New ContextMenuStrip(Me.components)
        Me.TrayShowItem = New ToolStripMenuItem()
        Me.MainMenu = New MenuStrip()
        Me.FileMenuItem = New ToolStripMenuItem()
        Me.EditMenuItem = New ToolStripMenuItem()
        Me.FileSeparator = New ToolStripSeparator()
        Me.LogoPictureBox = New PictureBox()
        Me.NewMenuItem = New ToolStripMenuItem()
        Me.OpenMenuItem = New ToolStripMenuItem()
        Me.MainToolStrip = New ToolStrip()
        Me.NewToolButton = New ToolStripButton()
        Me.ToolSeparatorOne = New ToolStripSeparator()
        Me.OpenToolButton = New ToolStripButton()
        Me.SaveToolButton = New ToolStripButton()
        Me.SaveMenuItem = New ToolStripMenuItem()
        Me.SaveAsMenuItem = New ToolStripMenuItem()
        Me.PrintMenuItem = New ToolStripMenuItem()
        Me.UndoMenuItem = New ToolStripMenuItem()
        Me.RedoMenuItem = New ToolStripMenuItem()
        Me.CutMenuItem = New ToolStripMenuItem()
        Me.CutToolButton = New ToolStripButton()
        Me.CopyToolButton = New ToolStripButton()
        Me.PasteToolButton = New ToolStripButton()
        Me.ToolSeparatorTwo = New ToolStripSeparator()
        Me.CopyMenuItem = New ToolStripMenuItem()
        Me.PrintToolButton = New ToolStripButton()
        Me.ToolSeparatorThree = New ToolStripSeparator()
        Me.PasteMenuItem = New ToolStripMenuItem()
        Me.HelpToolButton = New ToolStripButton()
        Me.DeleteMenuItem = New ToolStripMenuItem()
        Me.SelectAllMenuItem = New ToolStripMenuItem()
        Me.EditSeparator = New ToolStripSeparator()
        Me.HelpMenuItem = New ToolStripMenuItem()
        Me.AboutMenuItem = New ToolStripMenuItem()
        Me.HelpSeparator = New ToolStripSeparator()
        Me.ExitMenuItem = New ToolStripMenuItem()
        Me.RecentMenuItem = New ToolStripMenuItem()
        Me.OptionsMenuItem = New ToolStripMenuItem()
        Me.ZoomInToolButton = New ToolStripButton()
        Me.ZoomOutToolButton = New ToolStripButton()
        Me.ZoomMenuItem = New ToolStripMenuItem()
        Me.ZoomInMenuItem = New ToolStripMenuItem()
        Me.ZoomOutMenuItem = New ToolStripMenuItem()
        Me.ZoomSeparator = New ToolStripSeparator()
        Me.FileMenuItem.Text = "&File"
        Me.EditMenuItem.Text = "&Edit"
        Me.ZoomMenuItem.Text = "&Zoom"
        Me.HelpMenuItem.Text = "&Help"
        Me.MainMenu.Items.AddRange(New ToolStripItem() {Me.FileMenuItem, Me.EditMenuItem, Me.ZoomMenuItem, Me.HelpMenuItem})
        Me.NewMenuItem.Text = "&New"
        Me.OpenMenuItem.Text = "&Open"
        Me.SaveMenuItem.Text = "&Save"
        Me.SaveAsMenuItem.Text = "Save &As"
        Me.PrintMenuItem.Text = "&Print"
        Me.RecentMenuItem.Text = "&Recent"
        Me.ExitMenuItem.Text = "E&xit"
        Me.FileMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.NewMenuItem, Me.OpenMenuItem, Me.SaveMenuItem, Me.SaveAsMenuItem, Me.PrintMenuItem, Me.RecentMenuItem, Me.FileSeparator, Me.ExitMenuItem})
        Me.UndoMenuItem.Text = "&Undo"
        Me.RedoMenuItem.Text = "&Redo"
        Me.CutMenuItem.Text = "Cu&t"
        Me.CopyMenuItem.Text = "&Copy"
        Me.PasteMenuItem.Text = "&Paste"
        Me.DeleteMenuItem.Text = "&Delete"
        Me.SelectAllMenuItem.Text = "Select &All"
        Me.OptionsMenuItem.Text = "&Options"
        Me.EditMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.UndoMenuItem, Me.RedoMenuItem, Me.CutMenuItem, Me.CopyMenuItem, Me.PasteMenuItem, Me.DeleteMenuItem, Me.SelectAllMenuItem, Me.EditSeparator, Me.OptionsMenuItem})
        Me.ZoomInMenuItem.Text = "Zoom &In"
        Me.ZoomOutMenuItem.Text = "Zoom &Out"
        Me.ZoomMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.ZoomInMenuItem, Me.ZoomSeparator, Me.ZoomOutMenuItem})
        Me.AboutMenuItem.Text = "&About"
        Me.HelpMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.HelpSeparator, Me.AboutMenuItem})
        Me.NewToolButton.Text = "New"
        Me.OpenToolButton.Text = "Open"
        Me.SaveToolButton.Text = "Save"
        Me.CutToolButton.Text = "Cut"
        Me.CopyToolButton.Text = "Copy"
        Me.PasteToolButton.Text = "Paste"
        Me.PrintToolButton.Text = "Print"
        Me.ZoomInToolButton.Text = "Zoom In"
        Me.ZoomOutToolButton.Text = "Zoom Out"
        Me.HelpToolButton.Text = "Help"
        Me.MainToolStrip.Items.AddRange(New ToolStripItem() {Me.NewToolButton, Me.OpenToolButton, Me.SaveToolButton, Me.ToolSeparatorOne, Me.CutToolButton, Me.CopyToolButton, Me.PasteToolButton, Me.ToolSeparatorTwo, Me.PrintToolButton, Me.ZoomInToolButton, Me.ZoomOutToolButton, Me.ToolSeparatorThree, Me.HelpToolButton})
        Me.TrayShowItem.Text = "&Show"
        Me.TrayMenu.Items.AddRange(New ToolStripItem() {Me.TrayShowItem})
        Me.LogoPictureBox.Location = New Point(12, 60)
        Me.Controls.AddRange(New Control() {Me.LogoPictureBox, Me.MainToolStrip, Me.MainMenu})
        Me.MainMenuStrip = Me.MainMenu
        Me.ClientSize = New Size(640, 360)
        Me.Text = "Main"
    End Sub
End Class
