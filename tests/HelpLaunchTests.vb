''' <summary>
''' Checks that the Help menu, and F1 in the browser's dialogs, start the help viewer with a page
''' argument, and that Update opens the updates address in a new tab. HelpViewers yields the
''' recorded viewer command lines, and each Assert.Single expects exactly one line that ends in the
''' viewer name and the given argument. F1Starts opens a dialog from a menu item, presses F1, checks
''' the launch, and closes the dialog before the next one.
''' </summary>
Public Class HelpLaunchTests

    <Fact>
    Public Sub TheHelpMenuStartsTheViewerAndChecksForUpdates()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.ContentsToolStripMenuItem.PerformClick())
        Assert.Single(HelpViewers(), Function(l) l.EndsWith("Help.exe /Main"))
        Act(main, Sub() main.SearchToolStripMenuItem1.PerformClick())
        Assert.Single(HelpViewers(), Function(l) l.EndsWith("Help.exe /Search"))
        Act(main, Sub() main.UpdateToolStripMenuItem.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 2 AndAlso CurrentPage(main).Url IsNot Nothing AndAlso CurrentPage(main).Url.ToString() = "http://updates.example/webplaza.php", "the updates address in a new tab")
    End Sub

    ''' <summary>
    ''' Opens a dialog, presses F1 in it and checks the help viewer's argument; closes the dialog.
    ''' </summary>
    Private Shared Sub F1Starts(ByVal main As MelvaVel.fMain, ByVal menu As ToolStripMenuItem, ByVal dialogType As Type, ByVal argument As String)
        Act(main, Sub() menu.PerformClick())
        ' LastOrDefault takes the most recently opened visible form of that type.
        Dim dialog As Form = WaitFor(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.GetType() Is dialogType), dialogType.Name)
        Press(dialog, "F1")
        Assert.Single(HelpViewers(), Function(l) l.EndsWith("Help.exe " & argument))
        Act(dialog, Sub() dialog.Close())
        ' Waiting for the dialog to hide keeps the next F1Starts call from finding it.
        WaitUntil(main, Function() Not dialog.Visible, dialogType.Name & " to close")
    End Sub

    <Fact>
    Public Sub F1InTheDialogsStartsTheViewerOnTheirPages()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        F1Starts(main, main.HistoryToolStripMenuItem1, GetType(MelvaVel.fHistory), "/History")
        F1Starts(main, main.CustomizeToolStripMenuItem1, GetType(MelvaVel.fCustome), "/Customize")
        F1Starts(main, main.OptionsToolStripMenuItem1, GetType(MelvaVel.fSettings), "/Settings")
        F1Starts(main, main.TabSummaryToolStripMenuItem1, GetType(MelvaVel.fTabs), "/Tabs")
        F1Starts(main, main.ToolStripMenuItem13, GetType(MelvaVel.fWhatsNew), "/WhatsNew")
    End Sub
End Class
