''' <summary>
''' Closes this form when CloseButton raises Click, wired through the Handles clause.
''' </summary>
Public Class DetailsForm

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
