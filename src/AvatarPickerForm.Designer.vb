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
End Class
