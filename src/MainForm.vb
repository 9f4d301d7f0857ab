''' <summary>
''' Menu and toolbar items are WithEvents in the designer half, enabling Handles here.
''' </summary>
Public Class MainForm

End Class
