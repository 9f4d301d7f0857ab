''' <summary>
''' Sealed, assembly-only class that MainForm shows modally, then disposes once closed.
''' </summary>
Friend NotInheritable Class AboutForm

End Class
