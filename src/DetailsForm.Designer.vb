<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FieldOneLabel As System.Windows.Forms.Label
    Friend WithEvents FieldTwoLabel As System.Windows.Forms.Label
    Friend WithEvents FieldThreeLabel As System.Windows.Forms.Label
    Friend WithEvents ThumbPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.CloseButton = New Button()
        Me.DetailsGroup = New GroupBox()
        Me.TitleLabel = New Label()
        Me.EditButton = New Button()
        Me.DeleteButton = New Button()
        Me.SearchTextBox = New TextBox()
        Me.FieldOneLabel = New Label()
        Me.FieldTwoLabel = New Label()
        Me.FieldThreeLabel = New Label()
        Me.ThumbPictureBox = New PictureBox()
        Me.PreviewPictureBox = New PictureBox()
        Me.StatusLabel = New Label()
        Me.SearchTextBox.Location = New Point(12, 12)
        Me.SearchTextBox.Size = New Size(360, 20)
        Me.DetailsGroup.Location = New Point(12, 40)
        Me.DetailsGroup.Size = New Size(360, 176)
        Me.DetailsGroup.Text = "Details"
        Me.TitleLabel.Location = New Point(10, 20)
        Me.TitleLabel.Text = "Title"
        Me.FieldOneLabel.Location = New Point(10, 50)
        Me.FieldOneLabel.Text = "Field One"
        Me.FieldTwoLabel.Location = New Point(10, 80)
        Me.FieldTwoLabel.Text = "Field Two"
        Me.FieldThreeLabel.Location = New Point(10, 110)
        Me.FieldThreeLabel.Text = "Field Three"
        Me.ThumbPictureBox.Location = New Point(120, 20)
        Me.ThumbPictureBox.Size = New Size(64, 64)
        Me.PreviewPictureBox.Location = New Point(200, 20)
        Me.PreviewPictureBox.Size = New Size(150, 146)
        Me.DetailsGroup.Controls.AddRange(New Control() {Me.TitleLabel, Me.FieldOneLabel, Me.FieldTwoLabel, Me.FieldThreeLabel, Me.ThumbPictureBox, Me.PreviewPictureBox})
        Me.StatusLabel.Location = New Point(12, 224)
        Me.StatusLabel.Size = New Size(360, 23)
        Me.StatusLabel.Text = "Status"
        Me.EditButton.Location = New Point(135, 256)
        Me.EditButton.Text = "Edit"
        Me.DeleteButton.Location = New Point(216, 256)
        Me.DeleteButton.Text = "Delete"
        Me.CloseButton.Location = New Point(297, 256)
        Me.CloseButton.Text = "Close"
        Me.Controls.AddRange(New Control() {Me.SearchTextBox, Me.DetailsGroup, Me.StatusLabel, Me.EditButton, Me.DeleteButton, Me.CloseButton})
        Me.ClientSize = New Size(384, 291)
        Me.Text = "Details"
    End Sub
End Class
