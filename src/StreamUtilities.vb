Imports System.IO

Friend NotInheritable Class StreamUtilities

    Friend Shared Function RequireStream(ByVal stream As Stream) As Stream

        If stream Is Nothing Then

            Throw New InvalidOperationException()

        End If

        Return ep.dpz(stream)

    End Function

End Class
