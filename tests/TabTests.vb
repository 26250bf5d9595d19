''' <summary>
''' Checks the tab strip of the main window. New tabs open on the new tab page, switching wraps at
''' both ends, and the last tab cannot be closed. Closing a loading or focused tab leaves the other
''' tabs alone. Each test waits on the selected tab's title or on the tab count, read on the UI
''' thread, before asserting.
''' </summary>
Public Class TabTests

    <Fact>
    Public Sub NewTabShowsTheNewTabPageWithAnEmptyAddressBox()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Act(main, Sub() main.NewT.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 2 AndAlso main.TabC.SelectedIndex = 1, "a second tab, selected")
        WaitTitle(main, "New tab")
        Assert.Equal("", Read(main, Function() main.cmbAdd.Text))
        ' With two tabs the remove tab button is shown; with one tab it is hidden.
        Assert.True(Read(main, Function() main.bRemT.Visible))
    End Sub

    <Fact>
    Public Sub SwitchingWrapsAndSelectingShowsTheTabsPageAndTheLastTabNeverCloses()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim page As String = WritePage("a.htm", "Page A", "")
        Browse(main, page)
        WaitTitle(main, "Page A")
        Act(main, Sub() main.NewToolStripMenuItem1.PerformClick())
        WaitTitle(main, "New tab")
        Act(main, Sub() main.NewTabToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 3 AndAlso main.TabC.SelectedIndex = 2, "a third tab, selected")
        WaitTitle(main, "New tab")
        ' A dialog disables the window behind it, and Mono then refreshes the pages.
        Act(main, Sub() main.AboutToolStripMenuItem1.PerformClick())
        Dim about = WaitForm(Of MelvaVel.fAbout)()
        Act(about, Sub() about.Close())
        WaitUntil(main, Function() Not about.Visible, "About to close")

        ' Forward from the third tab, index 2, wraps to index 0.
        Act(main, Sub() main.SwitchTabForwardToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.SelectedIndex = 0, "the first tab after the last")
        ' New Uri turns the local path into the file address that the box shows.
        Assert.Equal(New Uri(page).ToString(), Read(main, Function() main.cmbAdd.Text))
        Assert.Equal("Page A : Alrotro WebPlaza", Read(main, Function() main.Text))
        ' Backward from index 0 wraps to the last tab, index 2.
        Act(main, Sub() main.SwitchTabBackwardToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.SelectedIndex = 2, "the last tab before the first")
        Act(main, Sub() main.SwitchTabBackwardToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.SelectedIndex = 1, "the middle tab")

        ' Three closes on three tabs, yet the last tab must stay.
        For closing As Integer = 1 To 3
            Act(main, Sub() main.CloseTabToolStripMenuItem.PerformClick())
        Next
        ' Each Act only queues its click, so this pause lets the last click run before the count
        ' is read.
        Thread.Sleep(500)
        Assert.Equal(1, Read(main, Function() main.TabC.TabCount))
        Assert.False(Read(main, Function() main.bRemT.Visible))
    End Sub

    <Fact>
    Public Sub ClosingATabWhileItsPageLoadsLeavesTheShownTabsTitleAndTheHistoryAlone()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Act(main, Sub() main.NewT.PerformClick())
        WaitTitle(main, "New tab")
        ' The served page answers after 3000 ms, long enough to close its tab while it is still
        ' loading.
        Dim slow As String = Serve("Slow page", 3000)
        Browse(main, slow)
        WaitUntil(main, Function() main.pprogress.Visible, "the slow page loading")
        Act(main, Sub() main.CloseTabToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 1, "one tab left")
        ' This is longer than the server's delay, so the late page has had time to arrive and
        ' change the title or the history if it could.
        Thread.Sleep(5000)
        Assert.Equal("Page A : Alrotro WebPlaza", Read(main, Function() main.Text))
        Assert.Equal("Page A", Read(main, Function() main.ltitle.Text))
        Assert.DoesNotContain(slow, StoredHistory(main))
    End Sub

    <Fact>
    Public Sub ClosingTheLastTabWhileItsPageHasTheFocusKeepsTheBrowser()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.NewT.PerformClick())
        WaitTitle(main, "New tab")
        Dim page = CurrentPage(main)
        ' A click through the X server gives the page the keyboard focus, so ctrl+w is pressed
        ' while the page holds it.
        Click(page, 100, 100)
        WaitUntil(main, Function() page.Focused, "the page focused")
        Press(main, "ctrl+w")
        WaitUntil(main, Function() main.TabC.TabCount = 1 AndAlso main.TabC.SelectedIndex = 0 AndAlso Not main.bRemT.Visible, "the first tab left")
        ' After a pause the same first tab page is still selected, so nothing removed it late.
        Thread.Sleep(1000)
        Assert.Same(main.TabC.TabPages(0), Read(main, Function() main.TabC.SelectedTab))
    End Sub

    <Fact>
    Public Sub ABlankNewTabFromTheFocusedAddressBoxKeepsThePage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        ' This is set in memory before ctrl+t, so the new tab is made with this tab type.
        MelvaVel.My.MySettings.Default.TabType = 2
        Dim page As String = New Uri(WritePage("a.htm", "Page A", "")).ToString()
        Browse(main, page)
        WaitTitle(main, "Page A")
        Click(main.cmbAdd, 20, 10)
        ' A chosen item of the box's list, not just typed text, is what holds the focus here.
        WaitUntil(main, Function() main.cmbAdd.Focused AndAlso main.cmbAdd.SelectedIndex >= 0, "the page's address chosen in the focused box")
        Press(main, "ctrl+t")
        WaitUntil(main, Function() main.TabC.TabCount = 2 AndAlso main.TabC.SelectedIndex = 1, "a second tab, selected")
        Thread.Sleep(1000)
        ' The new tab is blank, with an empty address and the title Untitled, while the first tab
        ' keeps its title and address.
        Assert.Equal("", Read(main, Function() main.cmbAdd.Text))
        Assert.Equal("Untitled", Read(main, Function() main.TabC.SelectedTab.Text))
        Assert.Equal("Page A", Read(main, Function() main.TabC.TabPages(0).Text))
        Assert.Equal(page, Read(main, Function() CType(main.TabC.TabPages(0).Controls(0), WebBrowser).Url.ToString()))
    End Sub
End Class
