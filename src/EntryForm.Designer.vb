<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Component definitions"
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
#End Region

    Private Sub InitializeComponent()
        Me.OptionsGroup = New GroupBox()
        Me.NameTextBox = New TextBox()
        Me.NameLabel = New Label()
        Me.TypeComboBox = New ComboBox()
        Me.TypeLabel = New Label()
        Me.ValueTextBox = New TextBox()
        Me.ValueLabel = New Label()
        Me.NoteTextBox = New TextBox()
        Me.NoteLabel = New Label()
        Me.PathTextBox = New TextBox()
        Me.PathLabel = New Label()
        Me.OkButton = New Button()
        Me.OptionsGroup.Location = New Point(12, 12)
        Me.OptionsGroup.Size = New Size(250, 162)
        Me.OptionsGroup.Text = "Options"
        Me.NameLabel.Location = New Point(10, 22)
        Me.NameLabel.Text = "Name:"
        Me.NameTextBox.Location = New Point(115, 20)
        Me.TypeLabel.Location = New Point(10, 50)
        Me.TypeLabel.Text = "Type:"
        Me.TypeComboBox.Location = New Point(115, 48)
        Me.ValueLabel.Location = New Point(10, 78)
        Me.ValueLabel.Text = "Value:"
        Me.ValueTextBox.Location = New Point(115, 76)
        Me.NoteLabel.Location = New Point(10, 106)
        Me.NoteLabel.Text = "Note:"
        Me.NoteTextBox.Location = New Point(115, 104)
        Me.PathLabel.Location = New Point(10, 134)
        Me.PathLabel.Text = "Path:"
        Me.PathTextBox.Location = New Point(115, 132)

        Me.OptionsGroup.Controls.AddRange(New Control() {Me.NameLabel, Me.NameTextBox, Me.TypeLabel, Me.TypeComboBox, Me.ValueLabel, Me.ValueTextBox, Me.NoteLabel, Me.NoteTextBox, Me.PathLabel, Me.PathTextBox})
        Me.OkButton.Location = New Point(187, 184)
        Me.OkButton.Text = "OK"
        Me.OkButton.DialogResult = DialogResult.OK
        Me.Controls.AddRange(New Control() {Me.OptionsGroup, Me.OkButton})
        Me.ClientSize = New Size(274, 219)
        Me.Text = "Entry"
    End Sub
End Class
