''' <summary>
''' Wraps one mutable string: the constructor sets it, SetName replaces it and GetName returns it.
''' </summary>
Friend NotInheritable Class NameHolder
    Private _name As String

    Public Function GetName() As String
        Return _name
    End Function

    Public Sub SetName(name As String)
        _name = name
    End Sub

    Public Sub New(name As String)
        _name = name
    End Sub

End Class
