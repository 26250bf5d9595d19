''' <summary>
''' Checks the help viewer program: its start page, how it handles arguments, topic navigation with
''' Back, Forward and Refresh, the search that ignores case, and its borderless move, resize and
''' close. OpenHelp starts another copy of the viewer in this process and returns the first visible
''' window that was not open before, so repeated starts within one test each get their own window.
''' WaitPage waits until the web control has finished loading a page with the given title.
''' </summary>
Public Class HelpViewerTests

    Private Shared Function OpenHelp(ByVal ParamArray args As String()) As Help_Desk.fMain
        ' The snapshot is taken before Start so the new window can be told apart from windows
        ' opened earlier.
        Dim before = Application.OpenForms.OfType(Of Help_Desk.fMain)().ToList()
        Start(GetType(Help_Desk.fMain), args)
        Return WaitFor(Function() Application.OpenForms.OfType(Of Help_Desk.fMain)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f)), "a new help window")
    End Function

    Private Shared Sub WaitPage(ByVal help As Help_Desk.fMain, ByVal title As String)
        ' The title is checked only once ReadyState is Complete and Document exists, so a title
        ' taken from a page that is still loading does not count.
        WaitUntil(help, Function() help.web.ReadyState = WebBrowserReadyState.Complete AndAlso help.web.Document IsNot Nothing AndAlso help.web.DocumentTitle = title, "the help page " & title)
    End Sub

    <Fact>
    Public Sub StartShowsWelcomeAndAnArgumentPicksThePageOrTheSearch()
        If Child.Spawned() Then Return
        WaitPage(OpenHelp(), "Welcome")
        WaitPage(OpenHelp("/Customize"), "Customize")
        Dim search = OpenHelp("/Search")
        ' /Search opens on the second tab with the focus in tFind, instead of loading a topic.
        WaitUntil(search, Function() search.tabC.SelectedIndex = 1 AndAlso search.tFind.Focused, "the Search tab, ready for a word")
    End Sub

    <Fact>
    Public Sub TopicsOpenTheirPagesAndBackForwardFollow()
        If Child.Spawned() Then Return
        Dim help = OpenHelp()
        WaitPage(help, "Welcome")
        Act(help, Sub() help.TreeV.SelectedNode = help.TreeV.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "History management"))
        WaitPage(help, "History management")
        Act(help, Sub() help.BBack.PerformClick())
        WaitPage(help, "Welcome")
        Act(help, Sub() help.BForward.PerformClick())
        WaitPage(help, "History management")
        Act(help, Sub() help.BRefresh.PerformClick())
        WaitPage(help, "History management")
        Act(help, Sub() help.TreeV.SelectedNode = help.TreeV.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Updates"))
        ' Updates and Online load remote addresses, so only the Url is compared, not a title.
        WaitUntil(help, Function() help.web.Url IsNot Nothing AndAlso help.web.Url.ToString() = "http://webplaza-updates.example/webplaza.php", "the updates address")
        Act(help, Sub() help.TreeV.SelectedNode = help.TreeV.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Online"))
        WaitUntil(help, Function() help.web.Url IsNot Nothing AndAlso help.web.Url.ToString() = "http://webplaza-updates.example/", "the online address")
    End Sub

    <Fact>
    Public Sub SearchListsThePagesHoldingTheWordWithCaseIgnored()
        If Child.Spawned() Then Return
        Dim help = OpenHelp("/Search")
        Act(help, Sub() help.tFind.Text = "THUMBNAIL")
        ' Text in tFind enables bSearch and makes it the AcceptButton, so pressing Return clicks
        ' it.
        WaitUntil(help, Function() help.bSearch.Enabled AndAlso help.AcceptButton Is help.bSearch, "Search ready")
        Press(help, "Return")
        ' "THUMBNAIL" in capitals still finds the page that holds the word, and only that page,
        ' listed by its topic name.
        WaitUntil(help, Function() help.ListB.Enabled AndAlso help.ListB.Items.Cast(Of String)().SequenceEqual({"TabSummary"}), "TabSummary alone")
        Act(help, Sub() help.ListB.SelectedIndex = 0)
        WaitPage(help, "Tab summary")

        Act(help, Sub()
                      help.tFind.Text = "qqzzxx"
                      help.bSearch.PerformClick()
                  End Sub)
        ' A word that no page holds gives the single entry "No results found", with the list
        ' disabled.
        WaitUntil(help, Function() Not help.ListB.Enabled AndAlso help.ListB.Items.Cast(Of String)().SequenceEqual({"No results found"}), "No results found")
        Act(help, Sub() help.tFind.Text = "")
        ' An empty box turns bSearch off and clears AcceptButton, so pressing Return no longer
        ' searches.
        WaitUntil(help, Function() Not help.bSearch.Enabled AndAlso help.AcceptButton Is Nothing, "Search off for an empty box")
    End Sub

    <Fact>
    Public Sub TheWindowMovesByDragAndResizesByItsGripAndCloseEndsTheProgram()
        If Child.Spawned() Then Return
        Dim help = OpenHelp()
        WaitPage(help, "Welcome")
        Dim before As Drawing.Rectangle = Read(help, Function() help.Bounds)
        Drag(help, 450, 70, 30, 20)
        WaitUntil(help, Function() help.Left = before.Left + 30 AndAlso help.Top = before.Top + 20, "the window moved by the drag")
        Drag(help.bResize, 5, 5, 40, 30)
        WaitUntil(help, Function() help.Width = before.Width + 40 AndAlso help.Height = before.Height + 30, "the window resized by the grip")
        Act(help, Sub() help.bclose.PerformClick())
        Thread.Sleep(5000)
        ' Reaching the Throw means the viewer's process outlived bclose by five seconds.
        Throw New Exception("Close did not end the help viewer")
    End Sub
End Class
