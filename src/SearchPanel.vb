''' <summary>
''' The program's own panel, placed on MainWindow as SearchPanel07.
''' </summary>
Public Class SearchPanel
    Inherits System.Windows.Forms.Panel
End Class
