<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnimatedPictureForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents UiTimer As System.Windows.Forms.Timer
    Friend WithEvents Canvas As System.Windows.Forms.PictureBox

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UiTimer = New Timer(Me.components)
        Me.Canvas = New PictureBox()
        Me.Canvas.Dock = DockStyle.Fill
        Me.Controls.Add(Me.Canvas)
        Me.ClientSize = New Size(320, 240)
        Me.Text = "Animated Picture"
    End Sub
End Class
