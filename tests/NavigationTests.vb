''' <summary>
''' Checks navigation in the main window. Typed and served addresses load with their titles, zones
''' and history entries, and an unreachable address gives the error page. Back, Forward, Refresh and
''' Stop follow the tab's own history, and Set as homepage followed by Home opens the stored page in
''' a new tab. Pages come from WritePage files and from Serve, whose second argument is a delay.
''' WaitTitle waits for the tab title, and StoredHistory reads the saved history list, newest first.
''' </summary>
Public Class NavigationTests

    <Fact>
    Public Sub TypedAddressesLoadWithTheirTitlesAndGoToTheHistory()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim file As String = WritePage("first.htm", "First page", "<p>One</p>")
        Browse(main, file)
        WaitTitle(main, "First page")
        ' The window caption is the page title followed by the program's suffix.
        Assert.Equal("First page : Alrotro WebPlaza", Read(main, Function() main.Text))
        Assert.Equal("First page", Read(main, Function() main.ltitle.Text))
        WaitUntil(main, Function() main.lzone.Text = "Local File", "the zone of a file")

        Dim served As String = Serve("Served page")
        Act(main, Sub()
                      main.cmbAdd.Text = served
                      main.bGo.PerformClick()
                  End Sub)
        WaitTitle(main, "Served page")
        WaitUntil(main, Function() main.lzone.Text = "Internet", "the zone of a served page")
        Assert.Equal(served, Read(main, Function() main.cmbAdd.Text))
        Assert.Equal("Done", Read(main, Function() main.lStatus.Text))
        Dim history = StoredHistory(main)
        Assert.Equal(served, history(0))
        ' History is newest first, and a file is stored in its Uri form, not as the path WritePage
        ' returned.
        Assert.Equal(New Uri(file).ToString(), history(1))
        Assert.Contains(served, Read(main, Function() main.cmbAdd.AutoCompleteCustomSource.Cast(Of String)().ToList()))

        ' A page visited again moves to the top of the history and stays there once.
        Browse(main, file)
        WaitTitle(main, "First page")
        history = StoredHistory(main)
        Assert.Equal({New Uri(file).ToString(), served}, history.Take(2))
        Assert.Single(history, New Uri(file).ToString())
    End Sub

    <Fact>
    Public Sub AnAddressThatCannotBeLoadedGivesLoadingError()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("good.htm", "Good page", ""))
        WaitTitle(main, "Good page")
        ' Port 9 on the loopback address is expected to refuse the connection, so the load fails.
        Browse(main, "http://127.0.0.1:9/nothing.htm")
        WaitTitle(main, "Loading error !")
        Assert.Equal("Loading error ! : Alrotro WebPlaza", Read(main, Function() main.Text))
        Assert.Equal("Loading error !", Read(main, Function() main.ltitle.Text))
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndStopFollowTheTabsHistory()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim first As String = WritePage("a.htm", "Page A", "")
        Dim second As String = WritePage("b.htm", "Page B", "")
        Browse(main, first)
        WaitTitle(main, "Page A")
        Browse(main, second)
        WaitTitle(main, "Page B")
        WaitUntil(main, Function() main.BBack.Enabled AndAlso Not main.BForward.Enabled, "Back enabled, Forward not")

        Act(main, Sub() main.BBack.PerformClick())
        WaitTitle(main, "Page A")
        WaitUntil(main, Function() main.BForward.Enabled, "Forward enabled")
        Act(main, Sub() main.GoForwardToolStripMenuItem1.PerformClick())
        WaitTitle(main, "Page B")
        WaitUntil(main, Function() Not main.BForward.Enabled, "Forward disabled at the newest page")

        ' Rewriting the same file with a new title shows that Refresh reloads from the source
        ' instead of keeping the old page.
        WritePage("b.htm", "Page B again", "")
        Act(main, Sub() main.BRefresh.PerformClick())
        WaitTitle(main, "Page B again")

        Browse(main, Serve("Too late", 3000))
        Act(main, Sub() main.BStop.PerformClick())
        ' Stop is clicked while the answer is still delayed; four seconds is longer than the 3000
        ' passed to Serve, and the tab must still show the earlier page.
        Thread.Sleep(4000)
        Assert.Equal("Page B again", Read(main, Function() main.TabC.SelectedTab.Text))
    End Sub

    <Fact>
    Public Sub SetAsHomepageThenHomeOpensItInANewTab()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim home As String = WritePage("home.htm", "My home", "")
        Browse(main, home)
        WaitTitle(main, "My home")
        Dim address As String = Read(main, Function() main.cmbAdd.Text)
        Act(main, Sub() main.ToolStripMenuItem12.PerformClick())
        Assert.Equal("Home page assigned to " & address, Message("HOME Page : Alrotro WebPlaza"))
        Assert.Equal(address, Read(main, Function() MelvaVel.My.MySettings.Default.Home))

        Browse(main, WritePage("other.htm", "Other", ""))
        WaitTitle(main, "Other")
        ' Home opens the stored page in a new tab instead of replacing the current one.
        Act(main, Sub() main.BHome.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 2, "a second tab")
        WaitTitle(main, "My home")
    End Sub
End Class
