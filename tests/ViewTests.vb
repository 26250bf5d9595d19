''' <summary>
''' Tests for the browser window's View menu and security item, run only when Child.Spawned() is
''' false. The first test hides the title and zone labels, then opens a second browser to check that
''' the hidden state carries over and that showing the title sets ShwTitle again. The second test
''' serves a plain page and reads the text of the security message box.
''' </summary>
Public Class ViewTests

    <Fact>
    Public Sub HiddenTitleAndZoneStayHiddenAtTheNextStart()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub()
                      main.TitleToolStripMenuItem1.PerformClick()
                      main.ZoneToolStripMenuItem1.PerformClick()
                  End Sub)
        WaitUntil(main, Function() Not main.ltitle.Visible AndAlso Not main.lzone.Visible, "title and zone hidden")
        Act(main, Sub() main.ToolStripMenuItem10.PerformClick())
        WaitUntil(main, Function() Not main.TitleToolStripMenuItem1.Checked AndAlso Not main.ZoneToolStripMenuItem1.Checked, "the View menu unchecked")

        ' The second browser must start with both labels hidden, taking its state from the stored
        ' settings.
        Dim nextStart = OpenBrowser()
        Assert.False(Read(nextStart, Function() nextStart.ltitle.Visible))
        Assert.False(Read(nextStart, Function() nextStart.lzone.Visible))
        Act(nextStart, Sub() nextStart.TitleToolStripMenuItem1.PerformClick())
        ' Waiting on ShwTitle as well checks that the stored setting follows the menu back on.
        WaitUntil(nextStart, Function() nextStart.ltitle.Visible AndAlso MelvaVel.My.MySettings.Default.ShwTitle, "the title shown again")
    End Sub

    <Fact>
    Public Sub SecurityShowsTheEncryptionOfThePage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, Serve("Plain page"))
        WaitTitle(main, "Plain page")
        ' bSec stays hidden for this served page, and the security item then reports Insecure in
        ' the message box with the given caption.
        Assert.False(Read(main, Function() main.bSec.Visible))
        Act(main, Sub() main.ToolStripMenuItem21.PerformClick())
        Assert.Equal("Security encription is Insecure", Message("Security encription : Alrotro WebPlaza"))
    End Sub
End Class
