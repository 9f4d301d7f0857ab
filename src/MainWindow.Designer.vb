<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class MainWindow
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button02 As System.Windows.Forms.Button
    Friend WithEvents GroupBox03 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox04 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox05 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label06 As System.Windows.Forms.Label
    Friend WithEvents SearchPanel07 As SearchPanel
    Friend WithEvents Label08 As System.Windows.Forms.Label
    Friend WithEvents Label09 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip17 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ListBox55 As System.Windows.Forms.ListBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents GroupBox76 As System.Windows.Forms.GroupBox
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton87 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip93 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton94 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton95 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip97 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem98 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem99 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator101 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator105 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem108 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator111 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator112 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem113 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem114 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button115 As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button02 = New Button()
        Me.GroupBox03 = New GroupBox()
        Me.PictureBox04 = New PictureBox()
        Me.RichTextBox05 = New RichTextBox()
        Me.Label06 = New Label()
        Me.SearchPanel07 = New SearchPanel()
        Me.Label08 = New Label()
        Me.Label09 = New Label()
        Me.Label10 = New Label()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Label13 = New Label()
        Me.Button14 = New Button()
        Me.Label15 = New Label()
        Me.Label16 = New Label()
        Me.ToolStrip17 = New ToolStrip()
        Me.ToolStripButton18 = New ToolStripButton()
        Me.ToolStripButton19 = New ToolStripButton()
        Me.Label20 = New Label()
        Me.ToolStripSeparator21 = New ToolStripSeparator()
        Me.ToolStripButton22 = New ToolStripButton()
        Me.ToolStripButton23 = New ToolStripButton()
        Me.Button24 = New Button()
        Me.Label25 = New Label()
        Me.GroupBox26 = New GroupBox()
        Me.Button27 = New Button()
        Me.TextBox28 = New TextBox()
        Me.Button29 = New Button()
        Me.Button30 = New Button()
        Me.Label31 = New Label()
        Me.Button32 = New Button()
        Me.Button33 = New Button()
        Me.Button34 = New Button()
        Me.Button35 = New Button()
        Me.Button36 = New Button()
        Me.Button37 = New Button()
        Me.Label38 = New Label()
        Me.PictureBox39 = New PictureBox()
        Me.Label40 = New Label()
        Me.PictureBox41 = New PictureBox()
        Me.Label42 = New Label()
        Me.Button43 = New Button()
        Me.GroupBox44 = New GroupBox()
        Me.Label45 = New Label()
        Me.Label46 = New Label()
        Me.Label47 = New Label()
        Me.TextBox48 = New TextBox()
        Me.Button49 = New Button()
        Me.Button50 = New Button()
        Me.Label51 = New Label()
        Me.Button52 = New Button()
        Me.Button53 = New Button()
        Me.Label54 = New Label()
        Me.ListBox55 = New ListBox()
        Me.Label56 = New Label()
        Me.GroupBox57 = New GroupBox()
        Me.Button58 = New Button()
        Me.PictureBox59 = New PictureBox()
        Me.GroupBox60 = New GroupBox()
        Me.Label61 = New Label()
        Me.Label62 = New Label()
        Me.Label63 = New Label()
        Me.Label64 = New Label()
        Me.Label65 = New Label()
        Me.Label66 = New Label()
        Me.Label67 = New Label()
        Me.Label68 = New Label()
        Me.Button69 = New Button()
        Me.Label70 = New Label()
        Me.Label71 = New Label()
        Me.Button72 = New Button()
        Me.Label73 = New Label()
        Me.Label74 = New Label()
        Me.Button75 = New Button()
        Me.GroupBox76 = New GroupBox()
        Me.Button77 = New Button()
        Me.Label78 = New Label()
        Me.Label79 = New Label()
        Me.PictureBox80 = New PictureBox()
        Me.PictureBox81 = New PictureBox()
        Me.Button82 = New Button()
        Me.PictureBox83 = New PictureBox()
        Me.Button84 = New Button()
        Me.Label85 = New Label()
        Me.Label86 = New Label()
        Me.ToolStripButton87 = New ToolStripButton()
        Me.Button88 = New Button()
        Me.PictureBox89 = New PictureBox()
        Me.Label90 = New Label()
        Me.Label91 = New Label()
        Me.PictureBox92 = New PictureBox()
        Me.ToolTip93 = New ToolTip(Me.components)
        Me.ToolStripButton94 = New ToolStripButton()
        Me.ToolStripButton95 = New ToolStripButton()
        Me.Button96 = New Button()
        Me.ContextMenuStrip97 = New ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem98 = New ToolStripMenuItem()
        Me.ToolStripMenuItem99 = New ToolStripMenuItem()
        Me.ToolStripMenuItem100 = New ToolStripMenuItem()
        Me.ToolStripSeparator101 = New ToolStripSeparator()
        Me.ToolStripMenuItem102 = New ToolStripMenuItem()
        Me.ToolStripMenuItem103 = New ToolStripMenuItem()
        Me.ToolStripMenuItem104 = New ToolStripMenuItem()
        Me.ToolStripSeparator105 = New ToolStripSeparator()
        Me.ToolStripMenuItem106 = New ToolStripMenuItem()
        Me.ToolStripMenuItem107 = New ToolStripMenuItem()
        Me.ToolStripMenuItem108 = New ToolStripMenuItem()
        Me.ToolStripMenuItem109 = New ToolStripMenuItem()
        Me.ToolStripMenuItem110 = New ToolStripMenuItem()
        Me.ToolStripSeparator111 = New ToolStripSeparator()
        Me.ToolStripSeparator112 = New ToolStripSeparator()
        Me.ToolStripMenuItem113 = New ToolStripMenuItem()
        Me.ToolStripMenuItem114 = New ToolStripMenuItem()
        Me.Button115 = New Button()
        Me.GroupBox03.Location = New Point(12, 12)
        Me.GroupBox03.Size = New Size(325, 418)
        Me.GroupBox03.Text = "GroupBox03"
        Me.PictureBox04.Location = New Point(6, 49)
        Me.RichTextBox05.Location = New Point(114, 49)
        Me.Label06.Location = New Point(6, 153)
        Me.Label06.Text = "Label06"
        Me.SearchPanel07.Location = New Point(114, 153)
        Me.Label08.Location = New Point(6, 261)
        Me.Label08.Text = "Label08"
        Me.Label09.Location = New Point(114, 261)
        Me.Label09.Text = "Label09"
        Me.Label10.Location = New Point(6, 292)
        Me.Label10.Text = "Label10"
        Me.Label11.Location = New Point(114, 292)
        Me.Label11.Text = "Label11"
        Me.Label12.Location = New Point(6, 323)
        Me.Label12.Text = "Label12"
        Me.Label13.Location = New Point(114, 323)
        Me.Label13.Text = "Label13"
        Me.Button14.Location = New Point(222, 323)
        Me.Button14.Text = "Button14"
        Me.Label15.Location = New Point(6, 354)
        Me.Label15.Text = "Label15"
        Me.Label16.Location = New Point(114, 354)
        Me.Label16.Text = "Label16"
        Me.Label20.Location = New Point(6, 385)
        Me.Label20.Text = "Label20"
        Me.Button24.Location = New Point(114, 385)
        Me.Button24.Text = "Button24"
        Me.Label25.Location = New Point(197, 385)
        Me.Label25.Text = "Label25"
        Me.GroupBox03.Controls.AddRange(New Control() {Me.PictureBox04, Me.RichTextBox05, Me.Label06, Me.SearchPanel07, Me.Label08, Me.Label09, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Button14, Me.Label15, Me.Label16, Me.ToolStrip17, Me.Label20, Me.Button24, Me.Label25})
        Me.ToolStripButton18.Text = "ToolStripButton18"
        Me.ToolStripButton19.Text = "ToolStripButton19"
        Me.ToolStripButton22.Text = "ToolStripButton22"
        Me.ToolStripButton23.Text = "ToolStripButton23"
        Me.ToolStripButton87.Text = "ToolStripButton87"
        Me.ToolStripButton94.Text = "ToolStripButton94"
        Me.ToolStripButton95.Text = "ToolStripButton95"
        Me.ToolStrip17.Items.AddRange(New ToolStripItem() {Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripSeparator21, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton87, Me.ToolStripButton94, Me.ToolStripButton95})
        Me.GroupBox26.Location = New Point(343, 12)
        Me.GroupBox26.Size = New Size(325, 262)
        Me.GroupBox26.Text = "GroupBox26"
        Me.Button27.Location = New Point(6, 20)
        Me.Button27.Text = "Button27"
        Me.TextBox28.Location = New Point(89, 20)
        Me.Button29.Location = New Point(197, 20)
        Me.Button29.Text = "Button29"
        Me.Button30.Location = New Point(6, 51)
        Me.Button30.Text = "Button30"
        Me.Label31.Location = New Point(89, 51)
        Me.Label31.Text = "Label31"
        Me.Button32.Location = New Point(197, 51)
        Me.Button32.Text = "Button32"
        Me.Button33.Location = New Point(6, 82)
        Me.Button33.Text = "Button33"
        Me.Button34.Location = New Point(89, 82)
        Me.Button34.Text = "Button34"
        Me.Button35.Location = New Point(172, 82)
        Me.Button35.Text = "Button35"
        Me.Button36.Location = New Point(6, 113)
        Me.Button36.Text = "Button36"
        Me.Button37.Location = New Point(89, 113)
        Me.Button37.Text = "Button37"
        Me.Label38.Location = New Point(172, 113)
        Me.Label38.Text = "Label38"
        Me.PictureBox39.Location = New Point(6, 144)
        Me.Label40.Location = New Point(114, 144)
        Me.Label40.Text = "Label40"
        Me.PictureBox41.Location = New Point(6, 202)
        Me.Label42.Location = New Point(114, 202)
        Me.Label42.Text = "Label42"
        Me.Button43.Location = New Point(222, 202)
        Me.Button43.Text = "Button43"
        Me.GroupBox26.Controls.AddRange(New Control() {Me.Button27, Me.TextBox28, Me.Button29, Me.Button30, Me.Label31, Me.Button32, Me.Button33, Me.Button34, Me.Button35, Me.Button36, Me.Button37, Me.Label38, Me.PictureBox39, Me.Label40, Me.PictureBox41, Me.Label42, Me.Button43})
        Me.GroupBox44.Location = New Point(674, 12)
        Me.GroupBox44.Size = New Size(325, 249)
        Me.GroupBox44.Text = "GroupBox44"
        Me.Label45.Location = New Point(6, 20)
        Me.Label45.Text = "Label45"
        Me.Label46.Location = New Point(114, 20)
        Me.Label46.Text = "Label46"
        Me.Label47.Location = New Point(6, 51)
        Me.Label47.Text = "Label47"
        Me.TextBox48.Location = New Point(114, 51)
        Me.Button49.Location = New Point(222, 51)
        Me.Button49.Text = "Button49"
        Me.Button50.Location = New Point(6, 82)
        Me.Button50.Text = "Button50"
        Me.Label51.Location = New Point(89, 82)
        Me.Label51.Text = "Label51"
        Me.Button52.Location = New Point(197, 82)
        Me.Button52.Text = "Button52"
        Me.Button53.Location = New Point(6, 113)
        Me.Button53.Text = "Button53"
        Me.Label54.Location = New Point(89, 113)
        Me.Label54.Text = "Label54"
        Me.ListBox55.Location = New Point(197, 113)
        Me.Label56.Location = New Point(6, 216)
        Me.Label56.Text = "Label56"
        Me.GroupBox44.Controls.AddRange(New Control() {Me.Label45, Me.Label46, Me.Label47, Me.TextBox48, Me.Button49, Me.Button50, Me.Label51, Me.Button52, Me.Button53, Me.Label54, Me.ListBox55, Me.Label56})
        Me.GroupBox57.Location = New Point(674, 269)
        Me.GroupBox57.Size = New Size(325, 80)
        Me.GroupBox57.Text = "GroupBox57"
        Me.Button58.Location = New Point(6, 20)
        Me.Button58.Text = "Button58"
        Me.PictureBox59.Location = New Point(89, 20)
        Me.GroupBox57.Controls.AddRange(New Control() {Me.Button58, Me.PictureBox59})
        Me.GroupBox60.Location = New Point(343, 282)
        Me.GroupBox60.Size = New Size(325, 208)
        Me.GroupBox60.Text = "GroupBox60"
        Me.Label61.Location = New Point(6, 20)
        Me.Label61.Text = "Label61"
        Me.Label62.Location = New Point(114, 20)
        Me.Label62.Text = "Label62"
        Me.Label63.Location = New Point(6, 51)
        Me.Label63.Text = "Label63"
        Me.Label64.Location = New Point(114, 51)
        Me.Label64.Text = "Label64"
        Me.Label65.Location = New Point(6, 82)
        Me.Label65.Text = "Label65"
        Me.Label66.Location = New Point(114, 82)
        Me.Label66.Text = "Label66"
        Me.Label67.Location = New Point(6, 113)
        Me.Label67.Text = "Label67"
        Me.Label68.Location = New Point(114, 113)
        Me.Label68.Text = "Label68"
        Me.Button69.Location = New Point(222, 113)
        Me.Button69.Text = "Button69"
        Me.Label70.Location = New Point(6, 144)
        Me.Label70.Text = "Label70"
        Me.Label71.Location = New Point(114, 144)
        Me.Label71.Text = "Label71"
        Me.Button72.Location = New Point(222, 144)
        Me.Button72.Text = "Button72"
        Me.Label73.Location = New Point(6, 175)
        Me.Label73.Text = "Label73"
        Me.Label74.Location = New Point(114, 175)
        Me.Label74.Text = "Label74"
        Me.Button75.Location = New Point(222, 175)
        Me.Button75.Text = "Button75"
        Me.GroupBox60.Controls.AddRange(New Control() {Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Button69, Me.Label70, Me.Label71, Me.Button72, Me.Label73, Me.Label74, Me.Button75})
        Me.GroupBox76.Location = New Point(674, 357)
        Me.GroupBox76.Size = New Size(325, 316)
        Me.GroupBox76.Text = "GroupBox76"
        Me.Button77.Location = New Point(6, 20)
        Me.Button77.Text = "Button77"
        Me.Label78.Location = New Point(89, 20)
        Me.Label78.Text = "Label78"
        Me.Label79.Location = New Point(197, 20)
        Me.Label79.Text = "Label79"
        Me.PictureBox80.Location = New Point(6, 51)
        Me.PictureBox81.Location = New Point(114, 51)
        Me.Button82.Location = New Point(222, 51)
        Me.Button82.Text = "Button82"
        Me.PictureBox83.Location = New Point(6, 109)
        Me.Button84.Location = New Point(114, 109)
        Me.Button84.Text = "Button84"
        Me.Label85.Location = New Point(197, 109)
        Me.Label85.Text = "Label85"
        Me.Label86.Location = New Point(6, 167)
        Me.Label86.Text = "Label86"
        Me.Button88.Location = New Point(114, 167)
        Me.Button88.Text = "Button88"
        Me.PictureBox89.Location = New Point(197, 167)
        Me.Label90.Location = New Point(6, 225)
        Me.Label90.Text = "Label90"
        Me.Label91.Location = New Point(114, 225)
        Me.Label91.Text = "Label91"
        Me.PictureBox92.Location = New Point(6, 256)
        Me.Button96.Location = New Point(114, 256)
        Me.Button96.Text = "Button96"
        Me.GroupBox76.Controls.AddRange(New Control() {Me.Button77, Me.Label78, Me.Label79, Me.PictureBox80, Me.PictureBox81, Me.Button82, Me.PictureBox83, Me.Button84, Me.Label85, Me.Label86, Me.Button88, Me.PictureBox89, Me.Label90, Me.Label91, Me.PictureBox92, Me.Button96})
        Me.ToolStripMenuItem98.Text = "ToolStripMenuItem98"
        Me.ToolStripMenuItem99.Text = "ToolStripMenuItem99"
        Me.ToolStripMenuItem100.Text = "ToolStripMenuItem100"
        Me.ToolStripMenuItem102.Text = "ToolStripMenuItem102"
        Me.ToolStripMenuItem103.Text = "ToolStripMenuItem103"
        Me.ToolStripMenuItem104.Text = "ToolStripMenuItem104"
        Me.ToolStripMenuItem106.Text = "ToolStripMenuItem106"
        Me.ToolStripMenuItem107.Text = "ToolStripMenuItem107"
        Me.ToolStripMenuItem108.Text = "ToolStripMenuItem108"
        Me.ToolStripMenuItem109.Text = "ToolStripMenuItem109"
        Me.ToolStripMenuItem110.Text = "ToolStripMenuItem110"
        Me.ToolStripMenuItem113.Text = "ToolStripMenuItem113"
        Me.ToolStripMenuItem114.Text = "ToolStripMenuItem114"
        Me.ContextMenuStrip97.Items.AddRange(New ToolStripItem() {Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripSeparator101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripSeparator105, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripMenuItem108, Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripSeparator111, Me.ToolStripSeparator112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114})
        Me.Button02.Location = New Point(12, 681)
        Me.Button02.Text = "Button02"
        Me.Button115.Location = New Point(95, 681)
        Me.Button115.Text = "Button115"
        Me.Controls.AddRange(New Control() {Me.Button02, Me.GroupBox03, Me.GroupBox26, Me.GroupBox44, Me.GroupBox57, Me.GroupBox60, Me.GroupBox76, Me.Button115})
        Me.ContextMenuStrip = Me.ContextMenuStrip97
        Me.ClientSize = New Size(1011, 716)
        Me.Text = "MainWindow"
    End Sub
End Class
