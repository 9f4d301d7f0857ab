' A control that draws its own bar in BarColor, starting at the left edge and filling a share of
' the client width. That share is how far Value lies between Minimum and Maximum. Only setting
' Value triggers a repaint, because Minimum, Maximum and BarColor are plain auto-properties.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(ProgressBar))> _
Public Class ValueProgressBar
    Inherits System.Windows.Forms.Control
    Dim _startAlpha As Int32
    Dim _endAlpha As Int32
    Dim _cornerRadius As Int32
    Dim _transparentColor As Drawing.Color
    Dim _value As Int32

#Region "Public Eigenschaften"
    <CategoryAttribute("Werte")>
    Public Overloads Property Value As Int32
        Get
            Return _value
        End Get
        Set(ByVal value As Int32)
            ' Invalidate only schedules a repaint, so OnPaint later draws with the new value.
            _value = value
            Me.Invalidate()
        End Set
    End Property

    <CategoryAttribute("Werte")>
    Public Overloads Property Minimum As Int32

    <CategoryAttribute("Werte")>
    Public Overloads Property Maximum As Int32

    Public Overloads Property BarColor As Color

#End Region

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Skips drawing when the range is zero or reversed, which also avoids dividing by zero.
        If Me.Maximum > Me.Minimum Then
            Using brush As New SolidBrush(Me.BarColor)
                ' VB's / divides as Double and CInt rounds the result. For example, width 200 with
                ' Minimum 0, Maximum 100 and Value 25 gives 200 * 25 / 100 = 50 pixels.
                e.Graphics.FillRectangle(brush, 0, 0, CInt(Me.ClientSize.Width * (Me.Value - Me.Minimum) / (Me.Maximum - Me.Minimum)), Me.ClientSize.Height)
            End Using
        End If
    End Sub

End Class
