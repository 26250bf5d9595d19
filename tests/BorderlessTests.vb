''' <summary>
''' Checks in a child process that dragging the main window moves it by the drag's offset, dragging
''' bResize grows it by the same offset, and bclose with a single tab ends the process; the Throw is
''' reached only if the program is still running five seconds later.
''' </summary>
Public Class BorderlessTests

    <Fact>
    Public Sub TheMainWindowMovesByDragAndResizesByItsGripAndCloseWithOneTabEnds()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim before As Drawing.Rectangle = Read(main, Function() main.Bounds)
        Drag(main, 500, 35, 30, 20)
        WaitUntil(main, Function() main.Left = before.Left + 30 AndAlso main.Top = before.Top + 20, "the window moved by the drag")
        Drag(main.bResize, 5, 5, 40, 30)
        WaitUntil(main, Function() main.Width = before.Width + 40 AndAlso main.Height = before.Height + 30, "the window resized by the grip")
        Act(main, Sub() main.bclose.PerformClick())
        Thread.Sleep(5000)
        Throw New Exception("Close with one tab did not end the program")
    End Sub
End Class
