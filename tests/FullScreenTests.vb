Public Class FullScreenTests

    <Fact>
    Public Sub FullScreenHidesThePanelBelowItShowsItForTheAddressAndComesBack()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim tabs As Drawing.Size = Read(main, Function() main.TabC.Size)
        Act(main, Sub() main.bFull.PerformClick())
        WaitUntil(main, Function() main.TabC.Dock = DockStyle.Fill AndAlso main.pcontrol.Dock = DockStyle.Top AndAlso Not main.MainMenu.Visible AndAlso Not main.bf.Enabled, "full screen")
        Dim bottom As Drawing.Point = Read(main, Function() main.PointToScreen(New Drawing.Point(main.ClientSize.Width \ 2, main.ClientSize.Height - 20)))
        MoveMouse(bottom.X, bottom.Y)
        WaitUntil(main, Function() Not main.pcontrol.Visible, "the control panel hidden")
        Act(main, Sub() main.ToolStripMenuItem15.PerformClick())
        WaitUntil(main, Function() main.pcontrol.Visible AndAlso main.bFull2.Visible AndAlso main.cmbAdd.Focused, "the control panel back for the address")
        Act(main, Sub() main.ToolStripMenuItem22.PerformClick())
        WaitUntil(main, Function() main.TabC.Dock = DockStyle.None AndAlso main.MainMenu.Visible AndAlso Not main.bFull2.Visible AndAlso main.TabC.Size = tabs, "the window as before")
    End Sub
End Class
