''' <summary>
''' About opens AboutForm modally, owned by this form, and disposes it once closed; Exit closes this
''' form.
''' </summary>
Public Class MainForm

    Private Sub AboutMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMenuItem.Click
        Using about As New AboutForm()
            about.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click
        Me.Close()
    End Sub

End Class
