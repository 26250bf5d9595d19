''' <summary>
''' Checks the text window opened from the page menu, and copying the page's text to the clipboard.
''' PageWithText opens a fresh browser on a page whose body mixes bold text, an entity and a script.
''' It hands the window back both by reference and as its result.
''' </summary>
Public Class TextTests

    Private Shared Function PageWithText(ByRef main As MelvaVel.fMain) As MelvaVel.fMain
        main = OpenBrowser()
        Browse(main, WritePage("text.htm", "Text page", "<p>Hello <b>world</b> &amp; more</p><script>var hidden = 1;</script>"))
        WaitTitle(main, "Text page")
        Return main
    End Function

    <Fact>
    Public Sub BodyTextAndHtmlShowInTheTextWindow()
        If Child.Spawned() Then Return
        Dim main As MelvaVel.fMain = Nothing
        PageWithText(main)
        Act(main, Sub() main.ExtractBodyToolStripMenuItem.PerformClick())
        Dim text = WaitForm(Of MelvaVel.fText)()
        ' The script is left out, and &amp; comes back as a plain ampersand.
        Assert.Equal("Hello world & more", Read(text, Function() text.tBody.Text))
        Assert.Equal("Body text : Text page", Read(text, Function() text.lTitle.Text))

        Act(text, Sub() text.bHTML.PerformClick())
        ' The HTML view shows the body's markup as the page wrote it, starting with its body tag.
        WaitUntil(text, Function() text.tBody.Text.StartsWith("<body><p>Hello <b>world</b>"), "the body's HTML")
        Act(text, Sub() text.BGetBody.PerformClick())
        WaitUntil(text, Function() text.tBody.Text = "Hello world & more", "the body text again")
        Act(text, Sub()
                      text.bSelectAll.PerformClick()
                      text.Bcopy.PerformClick()
                  End Sub)
        WaitUntil(text, Function() Clipboard.GetText() = "Hello world & more", "the selected text on the clipboard")

        Press(text, "ctrl+a")
        ' Ctrl+a starts no help viewer within three seconds, while F1 starts exactly one, at the
        ' BodyText page.
        Assert.Empty(Ui.HelpViewers(3))
        Press(text, "F1")
        Assert.Single(Ui.HelpViewers(), Function(l) l.EndsWith("/BodyText"))
    End Sub

    <Fact>
    Public Sub CopyAllPutsThePageTextOnTheClipboardAndSelectAllShowsItSelected()
        If Child.Spawned() Then Return
        Dim main As MelvaVel.fMain = Nothing
        PageWithText(main)
        Act(main, Sub() main.ToolStripMenuItem16.PerformClick())
        WaitUntil(main, Function() Clipboard.GetText() = "Hello world & more", "the page text on the clipboard")
        ' A page that could not be loaded has no text to copy: the clipboard keeps what it held.
        Browse(main, "http://127.0.0.1:9/nothing.htm")
        WaitTitle(main, "Loading error !")
        ' Read is used rather than Act, so the click has finished before the clipboard is read.
        Read(main, Function()
                       main.ToolStripMenuItem16.PerformClick()
                       Return True
                   End Function)
        Assert.Equal("Hello world & more", Read(main, Function() Clipboard.GetText()))
        Act(main, Sub() main.SelectAllToolStripMenuItem1.PerformClick())
        Dim text = WaitForm(Of MelvaVel.fText)()
        ' Select all selects the whole text in the window's box.
        Assert.Equal(Read(text, Function() text.tBody.TextLength), Read(text, Function() text.tBody.SelectionLength))
    End Sub
End Class
