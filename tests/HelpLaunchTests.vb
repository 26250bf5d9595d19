Public Class HelpLaunchTests

    <Fact>
    Public Sub TopicsStartsTheHelpViewerWithMain()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.ContentsToolStripMenuItem.PerformClick())
        Assert.Single(Ui.HelpViewers(), Function(l) l.EndsWith("Help.exe /Main"))
    End Sub
End Class
