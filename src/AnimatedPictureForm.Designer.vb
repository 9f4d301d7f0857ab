<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnimatedPictureForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents UiTimer As System.Windows.Forms.Timer
    Friend WithEvents Canvas As System.Windows.Forms.PictureBox
End Class
