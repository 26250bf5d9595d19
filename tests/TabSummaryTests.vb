''' <summary>
''' Drives the tab summary window: a thumbnail switches to its tab, a small x closes one, and
''' closing the last tab is expected to end the program. Summary opens the window and waits for one
''' entry per tab. Entry finds an entry's button by the tab's name and the button's width.
''' </summary>
Public Class TabSummaryTests

    Private Shared Function Summary(ByVal main As MelvaVel.fMain) As MelvaVel.fTabs
        Act(main, Sub() main.TabSummaryToolStripMenuItem1.PerformClick())
        Dim tabs = WaitForm(Of MelvaVel.fTabs)()
        WaitUntil(tabs, Function() tabs.FlowP.Controls.Count = main.TabC.TabCount, "a thumbnail per tab")
        Return tabs
    End Function

    ''' <summary>
    ''' The thumbnail (150 wide) or the small x (13 wide) of the summary's entry for this tab.
    ''' </summary>
    Private Shared Function Entry(ByVal tabs As MelvaVel.fTabs, ByVal tabName As String, ByVal width As Integer) As Button
        ' First throws when no button matches, and Invoke rethrows that on the test's thread.
        Return Read(tabs, Function() tabs.FlowP.Controls.Cast(Of Control)().SelectMany(Function(p) p.Controls.Cast(Of Button)()).First(Function(b) b.Name = tabName AndAlso b.Width = width))
    End Function

    <Fact>
    Public Sub ThumbnailsSwitchAndCloseTabsAndClosingTheLastEndsTheProgram()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.NewT.PerformClick())
        WaitTitle(main, "New tab")
        Dim names = Read(main, Function() main.TabC.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name).ToList())

        Dim tabs = Summary(main)
        Act(tabs, Sub() Entry(tabs, names(0), 150).PerformClick())
        WaitUntil(main, Function() main.TabC.SelectedIndex = 0 AndAlso Not tabs.Visible, "the first tab, summary closed")

        tabs = Summary(main)
        ' Width 13 picks the x of the second tab, which closes both the tab and its thumbnail.
        Act(tabs, Sub() Entry(tabs, names(1), 13).PerformClick())
        WaitUntil(tabs, Function() tabs.FlowP.Controls.Count = 1 AndAlso main.TabC.TabCount = 1, "one tab and one thumbnail left")
        Act(tabs, Sub() Entry(tabs, names(0), 13).PerformClick())
        ' The program has five seconds to end after the last x is clicked; if the test is still
        ' running then, it fails.
        Thread.Sleep(5000)
        Throw New Exception("Closing the last thumbnail did not end the program")
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowWithSeveralTabsShowsTheSummary()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.NewT.PerformClick())
        WaitTitle(main, "New tab")
        Act(main, Sub() main.bclose.PerformClick())
        Dim tabs = WaitForm(Of MelvaVel.fTabs)()
        WaitUntil(tabs, Function() tabs.FlowP.Controls.Count = 2 AndAlso tabs.bcan.Visible, "the summary of both tabs, with its Cancel")
        ' The main window is still visible behind the summary and its Cancel.
        Assert.True(Read(main, Function() main.Visible))
    End Sub
End Class
