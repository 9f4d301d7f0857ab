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
End Class
