' Windows Forms window class holding two private per-instance fields, key and tempkey.
Partial Friend Class MainWindow
    Inherits System.Windows.Forms.Form
    Dim key As TokenTable
    Dim tempkey As VersionInfo
End Class
