''' <summary>
''' Checks full screen on the main window. Entering it docks TabC to fill and pcontrol to the top
''' and hides the menu. Moving the pointer low in the window hides pcontrol, the address command
''' brings it back, and each way out restores the windowed layout. Layout turns the on-screen state
''' of five controls into one string so the states before and after can be compared. WaitFullScreen
''' and WaitWindowed wait for the two states.
''' </summary>
Public Class FullScreenTests

    Private Shared Function Layout(ByVal main As MelvaVel.fMain) As String
        Return OnScreen(main.MainMenu, main.lCaption, main.pcontrol, main.TabC, main.lStatus)
    End Function

    Private Shared Sub PointerBelowThePanel(ByVal main As MelvaVel.fMain)
        ' This is a point in the middle of the client area, 20 pixels above its bottom, turned
        ' into screen coordinates for MoveMouse; for an 800 by 600 client area it is (400, 580).
        Dim bottom As Drawing.Point = Read(main, Function() main.PointToScreen(New Drawing.Point(main.ClientSize.Width \ 2, main.ClientSize.Height - 20)))
        MoveMouse(bottom.X, bottom.Y)
        WaitUntil(main, Function() Not main.pcontrol.Visible, "the control panel hidden")
    End Sub

    Private Shared Sub WaitFullScreen(ByVal main As MelvaVel.fMain)
        WaitUntil(main, Function() main.TabC.Dock = DockStyle.Fill AndAlso main.pcontrol.Dock = DockStyle.Top AndAlso Not main.MainMenu.Visible AndAlso Not main.bf.Enabled, "full screen")
    End Sub

    Private Shared Sub WaitWindowed(ByVal main As MelvaVel.fMain)
        WaitUntil(main, Function() main.TabC.Dock = DockStyle.None AndAlso main.MainMenu.Visible AndAlso Not main.bFull2.Visible, "the window as before")
        ' The extra second lets the layout settle after the menu returns, before Layout is read.
        Thread.Sleep(1000)
    End Sub

    <Fact>
    Public Sub FullScreenHidesThePanelBelowItShowsItForTheAddressAndEachWayOutGivesBackTheLayout()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim before As String = Layout(main)
        Act(main, Sub() main.ToolStripMenuItem22.PerformClick())
        WaitFullScreen(main)
        Act(main, Sub() main.ToolStripMenuItem22.PerformClick())
        WaitWindowed(main)
        Assert.Equal(before, Layout(main))

        Act(main, Sub() main.bFull.PerformClick())
        WaitFullScreen(main)
        PointerBelowThePanel(main)
        Act(main, Sub() main.ToolStripMenuItem15.PerformClick())
        WaitUntil(main, Function() main.pcontrol.Visible AndAlso main.bFull2.Visible AndAlso main.cmbAdd.Focused, "the control panel back for the address")
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        PointerBelowThePanel(main)
        Act(main, Sub() main.ToolStripMenuItem22.PerformClick())
        WaitWindowed(main)
        Assert.Equal(before, Layout(main))
    End Sub

    <Fact>
    Public Sub AStartWithFullScreenSavedComesUpFullScreen()
        If Child.Spawned() Then Return
        Dim windowed As String = Layout(OpenBrowser())
        ' FullS saved as True before the second OpenBrowser makes that start come up already in
        ' full screen.
        MelvaVel.My.MySettings.Default.FullS = True
        Dim main = OpenBrowser()
        WaitFullScreen(main)
        Press(main, "F4")
        WaitUntil(main, Function() main.pcontrol.Visible, "the control panel back")
        Act(main, Sub() main.bFull2.PerformClick())
        WaitWindowed(main)
        Assert.Equal(windowed, Layout(main))
    End Sub
End Class
