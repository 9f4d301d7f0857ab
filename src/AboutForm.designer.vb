<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.VersionLabel = New Label()
        Me.CopyrightLabel = New Label()
        Me.WebsiteLink = New LinkLabel()
        Me.DescriptionLabel = New Label()
        Me.VersionLabel.Location = New Point(12, 12)
        Me.VersionLabel.Text = "Version"
        Me.CopyrightLabel.Location = New Point(12, 40)
        Me.CopyrightLabel.Text = "Copyright"
        Me.WebsiteLink.Location = New Point(12, 68)
        Me.WebsiteLink.Text = "Website"
        Me.DescriptionLabel.Location = New Point(12, 96)
        Me.DescriptionLabel.Size = New Size(260, 60)
        Me.DescriptionLabel.Text = "Description"
        Me.Controls.AddRange(New Control() {Me.VersionLabel, Me.CopyrightLabel, Me.WebsiteLink, Me.DescriptionLabel})
        Me.ClientSize = New Size(284, 168)
        Me.Text = "About"
    End Sub
End Class
