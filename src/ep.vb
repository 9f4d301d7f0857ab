''' <summary>
''' Called by StreamUtilities.RequireStream; hands back the stream it is given and decodes nothing.
''' </summary>
Friend NotInheritable Class ep

    Friend Shared Function dpz(ByVal stream As System.IO.Stream) As System.IO.Stream

        Return stream

    End Function

End Class
