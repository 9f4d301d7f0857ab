Imports System.Drawing.Drawing2D
Imports System.ComponentModel

<System.Drawing.ToolboxBitmap(GetType(ProgressBar))> _
Public Class ValueProgressBar
    Inherits System.Windows.Forms.Control
    Dim _startAlpha As Int32
    Dim _endAlpha As Int32
    Dim _cornerRadius As Int32
    Dim _transparentColor As Drawing.Color

#Region "Public Eigenschaften"
    <CategoryAttribute("Werte")>
    Public Overloads Property Value As Int32

    <CategoryAttribute("Werte")>
    Public Overloads Property Minimum As Int32

    <CategoryAttribute("Werte")>
    Public Overloads Property Maximum As Int32

    Public Overloads Property BarColor As Color

#End Region


End Class
