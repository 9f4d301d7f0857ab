''' <summary>
''' Draws a 100-by-20 bar at value 25 of 0 to 100 into a bitmap and checks that x 10 is painted red
''' while x 60, past the filled quarter, is not.
''' </summary>
Public Class ValueProgressBarTests

    <Fact>
    Public Sub PaintsTheShareOfValueFromTheLeft()
        Dim bar As New App.ValueProgressBar() With {.Size = New Size(100, 20), .Minimum = 0, .Maximum = 100, .Value = 25, .BarColor = Color.Red}
        Using bitmap As New Bitmap(100, 20)
            bar.DrawToBitmap(bitmap, New Rectangle(0, 0, 100, 20))
            Assert.Equal(Color.Red.ToArgb(), bitmap.GetPixel(10, 10).ToArgb())
            Assert.NotEqual(Color.Red.ToArgb(), bitmap.GetPixel(60, 10).ToArgb())
        End Using
    End Sub

End Class
