''' <summary>
''' Holds two string lists, named keys and values, and one current string.
''' </summary>
Friend NotInheritable Class TokenTable
    Private _keys As Generic.List(Of String)
    Private _values As Generic.List(Of String)
    Private _current As String
End Class
