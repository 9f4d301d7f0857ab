''' <summary>
''' Held by MainWindow as tempkey; nothing calls a member of it.
''' </summary>
Friend NotInheritable Class VersionInfo
End Class
