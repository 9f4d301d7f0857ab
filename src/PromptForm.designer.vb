<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromptForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RememberCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox

    Private Sub InitializeComponent()
        Me.CodeTextBox = New TextBox()
        Me.LogoPictureBox = New PictureBox()
        Me.RememberCheckBox = New CheckBox()
        Me.MessageLabel = New Label()
        Me.CancelButton = New Button()
        Me.ConfirmButton = New Button()
        Me.IconPictureBox = New PictureBox()
        Me.LogoPictureBox.Location = New Point(12, 12)
        Me.LogoPictureBox.Size = New Size(48, 48)
        Me.IconPictureBox.Location = New Point(12, 68)
        Me.IconPictureBox.Size = New Size(48, 48)
        Me.MessageLabel.Location = New Point(70, 12)
        Me.MessageLabel.Size = New Size(250, 23)
        Me.MessageLabel.Text = "Message"
        Me.CodeTextBox.Location = New Point(70, 40)
        Me.CodeTextBox.Size = New Size(250, 20)
        Me.RememberCheckBox.Location = New Point(70, 68)
        Me.RememberCheckBox.Text = "Remember"
        Me.ConfirmButton.Location = New Point(164, 124)
        Me.ConfirmButton.Text = "Confirm"
        Me.ConfirmButton.DialogResult = DialogResult.OK
        Me.CancelButton.Location = New Point(245, 124)
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {Me.LogoPictureBox, Me.IconPictureBox, Me.MessageLabel, Me.CodeTextBox, Me.RememberCheckBox, Me.ConfirmButton, Me.CancelButton})
        Me.ClientSize = New Size(332, 159)
        Me.Text = "Prompt"
    End Sub
End Class
