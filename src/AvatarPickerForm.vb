''' <summary>
''' Class whose only declared state is one private string.
''' </summary>
Public Class AvatarPickerForm
    ''' <summary>
    ''' Starts as Nothing until something assigns it a value.
    ''' </summary>
    Private selectedOption As String
End Class
