''' <summary>
''' Sealed, assembly-only class declaring one private flag, _Created, which starts False.
''' </summary>
Friend NotInheritable Class EntryForm
#Region "Component class functionality"
    Private _Created As Boolean
#End Region

End Class
