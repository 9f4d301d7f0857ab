''' <summary>
''' Declares per-frame entries (a name, path and index), a timer whose events this class can handle,
''' bitmap and brush arrays, and frame counters plus angle, speed, scale and bounds values.
''' </summary>
Friend NotInheritable Class AnimatedPictureForm

    Friend Structure FrameEntry
        Dim Name As String
        Dim Path As String
        Dim Index As Integer
    End Structure

    Private _active As Boolean
    Private WithEvents ElapsedTimer As System.Timers.Timer
    Private _frameIndex As Integer
    Private _frameCount As Integer
    Private _step As Integer
    Private _frames As System.Collections.Generic.List(Of AnimatedPictureForm.FrameEntry)
    Private _bitmaps As Bitmap()
    Private _brushes As Drawing.SolidBrush()
    Private _brush As Drawing.SolidBrush
    Private _angle As Double
    Private _speed As Double
    Private _scale As Double
    Private _bounds As Rectangle

End Class
