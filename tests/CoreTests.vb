''' <summary>
''' Checks that the assembly's entry point is declared on MainWindow and that a new MainWindow uses
''' ContextMenuStrip97 as its form context menu. It also checks that RequireStream throws
''' InvalidOperationException for Nothing and otherwise returns a MemoryStream still holding the
''' bytes 1, 2, 3.
''' </summary>
Public Class CoreTests

    <Fact>
    Public Sub StartIsMainWindowWithItsRightClickMenu()
        Assert.Equal(GetType(App.MainWindow), GetType(App.MainWindow).Assembly.EntryPoint.DeclaringType)
        Using window As New App.MainWindow()
            Assert.Same(window.ContextMenuStrip97, window.ContextMenuStrip)
        End Using
    End Sub

    <Fact>
    Public Sub RequireStreamRefusesNothingAndHandsBackTheStream()
        Assert.Throws(Of InvalidOperationException)(Function() App.StreamUtilities.RequireStream(Nothing))
        Dim result = App.StreamUtilities.RequireStream(New System.IO.MemoryStream(New Byte() {1, 2, 3}))
        Assert.Equal(New Byte() {1, 2, 3}, DirectCast(result, System.IO.MemoryStream).ToArray())
    End Sub

End Class
