<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AvatarPickerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents OptionImage1 As PictureBox
    Friend WithEvents OptionImage2 As PictureBox
    Friend WithEvents OptionImage3 As PictureBox
    Friend WithEvents OptionButton1 As RadioButton
    Friend WithEvents OptionButton2 As RadioButton
    Friend WithEvents OptionButton3 As RadioButton
    Friend WithEvents OptionButton4 As RadioButton
    Friend WithEvents OptionImage4 As PictureBox
    Friend WithEvents OptionButton5 As RadioButton
    Friend WithEvents OptionImage5 As PictureBox
    Friend WithEvents OptionButton6 As RadioButton
    Friend WithEvents OptionImage6 As PictureBox
    Friend WithEvents OptionButton7 As RadioButton
    Friend WithEvents OptionImage7 As PictureBox
    Friend WithEvents OptionButton8 As RadioButton
    Friend WithEvents OptionImage8 As PictureBox
    Friend WithEvents OptionButton9 As RadioButton
    Friend WithEvents OptionImage9 As PictureBox
    Friend WithEvents DescriptionLabel As Label

    Private Sub InitializeComponent()
        Me.OkButton = New Button()
        Me.CancelButton = New Button()
        Me.OptionsGroup = New GroupBox()
        Me.OptionButton1 = New RadioButton()
        Me.OptionImage1 = New PictureBox()
        Me.OptionButton2 = New RadioButton()
        Me.OptionImage2 = New PictureBox()
        Me.OptionButton3 = New RadioButton()
        Me.OptionImage3 = New PictureBox()
        Me.OptionButton4 = New RadioButton()
        Me.OptionImage4 = New PictureBox()
        Me.OptionButton5 = New RadioButton()
        Me.OptionImage5 = New PictureBox()
        Me.OptionButton6 = New RadioButton()
        Me.OptionImage6 = New PictureBox()
        Me.OptionButton7 = New RadioButton()
        Me.OptionImage7 = New PictureBox()
        Me.OptionButton8 = New RadioButton()
        Me.OptionImage8 = New PictureBox()
        Me.OptionButton9 = New RadioButton()
        Me.OptionImage9 = New PictureBox()
        Me.DescriptionLabel = New Label()
        Me.OptionsGroup.Location = New Point(12, 12)
        Me.OptionsGroup.Size = New Size(520, 196)
        Me.OptionsGroup.Text = "Options"
        Me.OptionImage1.Location = New Point(10, 20)
        Me.OptionImage1.Size = New Size(48, 48)
        Me.OptionButton1.Location = New Point(64, 32)
        Me.OptionButton1.Text = "Option 1"
        Me.OptionImage2.Location = New Point(180, 20)
        Me.OptionImage2.Size = New Size(48, 48)
        Me.OptionButton2.Location = New Point(234, 32)
        Me.OptionButton2.Text = "Option 2"
        Me.OptionImage3.Location = New Point(350, 20)
        Me.OptionImage3.Size = New Size(48, 48)
        Me.OptionButton3.Location = New Point(404, 32)
        Me.OptionButton3.Text = "Option 3"
        Me.OptionImage4.Location = New Point(10, 78)
        Me.OptionImage4.Size = New Size(48, 48)
        Me.OptionButton4.Location = New Point(64, 90)
        Me.OptionButton4.Text = "Option 4"
        Me.OptionImage5.Location = New Point(180, 78)
        Me.OptionImage5.Size = New Size(48, 48)
        Me.OptionButton5.Location = New Point(234, 90)
        Me.OptionButton5.Text = "Option 5"
        Me.OptionImage6.Location = New Point(350, 78)
        Me.OptionImage6.Size = New Size(48, 48)
        Me.OptionButton6.Location = New Point(404, 90)
        Me.OptionButton6.Text = "Option 6"
        Me.OptionImage7.Location = New Point(10, 136)
        Me.OptionImage7.Size = New Size(48, 48)
        Me.OptionButton7.Location = New Point(64, 148)
        Me.OptionButton7.Text = "Option 7"
        Me.OptionImage8.Location = New Point(180, 136)
        Me.OptionImage8.Size = New Size(48, 48)
        Me.OptionButton8.Location = New Point(234, 148)
        Me.OptionButton8.Text = "Option 8"
        Me.OptionImage9.Location = New Point(350, 136)
        Me.OptionImage9.Size = New Size(48, 48)
        Me.OptionButton9.Location = New Point(404, 148)
        Me.OptionButton9.Text = "Option 9"

        Me.OptionsGroup.Controls.AddRange(New Control() {Me.OptionImage1, Me.OptionButton1, Me.OptionImage2, Me.OptionButton2, Me.OptionImage3, Me.OptionButton3, Me.OptionImage4, Me.OptionButton4, Me.OptionImage5, Me.OptionButton5, Me.OptionImage6, Me.OptionButton6, Me.OptionImage7, Me.OptionButton7, Me.OptionImage8, Me.OptionButton8, Me.OptionImage9, Me.OptionButton9})
        Me.DescriptionLabel.Location = New Point(12, 216)
        Me.DescriptionLabel.Size = New Size(520, 23)
        Me.DescriptionLabel.Text = "Description"
        Me.OkButton.Location = New Point(376, 248)
        Me.OkButton.Text = "OK"
        Me.OkButton.DialogResult = DialogResult.OK
        Me.CancelButton.Location = New Point(457, 248)
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {Me.OptionsGroup, Me.DescriptionLabel, Me.OkButton, Me.CancelButton})
        Me.ClientSize = New Size(544, 283)
        Me.Text = "Avatar"
    End Sub
End Class
