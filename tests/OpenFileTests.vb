''' <summary>
''' Checks that a file chosen in the Open dialog opens in a new tab when a page is shown, and in the
''' new tab page itself when that tab is selected. Choose fills the dialog's name box and clicks
''' Open.
''' </summary>
Public Class OpenFileTests

    ''' <summary>
    ''' Chooses a file in the Open dialog: its name typed into the file name box, then Open.
    ''' </summary>
    Private Shared Sub Choose(ByVal main As MelvaVel.fMain, ByVal file As String)
        Act(main, Sub() main.OpenToolStripMenuItem1.PerformClick())
        Dim dialog = WaitForm("Open")
        ' The fields are non-public controls of the FileDialog behind main.OpenD, reached by name
        ' through reflection. An unknown name makes GetField return Nothing, and the call then
        ' fails.
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main.OpenD)
        Act(dialog, Sub()
                        CType(field("fileNameComboBox"), ComboBox).Text = file
                        CType(field("openSaveButton"), Button).PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheFileInANewTabOrInTheNewTabPage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Choose(main, WritePage("opened.htm", "Opened file", ""))
        WaitUntil(main, Function() main.TabC.TabCount = 2, "a new tab for the file")
        WaitTitle(main, "Opened file")

        Act(main, Sub() main.NewT.PerformClick())
        WaitTitle(main, "New tab")
        Choose(main, WritePage("again.htm", "Opened again", ""))
        WaitTitle(main, "Opened again")
        ' Three tabs, not four, because the second file replaced the new tab page.
        Assert.Equal(3, Read(main, Function() main.TabC.TabCount))
    End Sub
End Class
