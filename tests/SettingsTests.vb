''' <summary>
''' Checks the Settings dialog. Saved choices apply only to the next start's main window, and Cancel
''' stores nothing. A further test stores a home page and a history entry, starts the program again
''' in this process, and finds both there.
''' </summary>
Public Class SettingsTests

    Private Shared Function Options(ByVal main As MelvaVel.fMain) As MelvaVel.fSettings
        Act(main, Sub() main.OptionsToolStripMenuItem1.PerformClick())
        Return WaitForm(Of MelvaVel.fSettings)()
    End Function

    <Fact>
    Public Sub SavedTabPositionAndHiddenStatusApplyAtTheNextStart()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim dialog = Options(main)
        ' These are the values the dialog shows at first: the first tab position, the status
        ' shown, and an update interval of 500.
        Assert.Equal(0, Read(dialog, Function() dialog.cmbTabPos.SelectedIndex))
        Assert.True(Read(dialog, Function() dialog.chkStatus.Checked))
        Assert.Equal(500D, Read(dialog, Function() dialog.nUpdate.Value))
        Act(dialog, Sub() dialog.bZColour.PerformClick())
        Dim colours = WaitForm("Color")
        ' The panel and OK button are non-public fields of the ColorDialog behind dialog.ColorD,
        ' reached by name through reflection.
        Dim part = Function(name As String) GetType(ColorDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog.ColorD)
        Act(colours, Sub()
                         CType(part("selectedColorPanel"), Panel).BackColor = Drawing.Color.Red
                         CType(part("okButton"), Button).PerformClick()
                     End Sub)
        ' ToArgb compares the colour values, since a named Color and the same colour from another
        ' source need not be Equal.
        WaitUntil(dialog, Function() dialog.bZColour.BackColor.ToArgb() = Drawing.Color.Red.ToArgb(), "the zone colour chosen")
        Act(dialog, Sub()
                        dialog.cmbTabPos.SelectedIndex = 1
                        dialog.chkStatus.Checked = False
                        dialog.nUpdate.Value = 1000
                        dialog.bsave.PerformClick()
                    End Sub)
        ' This is polled through main, since the closed dialog may no longer have a window handle
        ' to invoke on.
        WaitUntil(main, Function() Not dialog.Visible, "Settings to close")
        ' The window that is already open keeps its tabs at the top.
        Assert.Equal(TabAlignment.Top, Read(main, Function() main.TabC.Alignment))

        Dim nextStart = OpenBrowser()
        ' OpenBrowser starts a second main window in this process, and it must be a new one.
        Assert.NotSame(main, nextStart)
        ' Index 1 of the position list comes back as tabs at the bottom. The status label is
        ' hidden, the zone label is shown in red, and the timer interval is 1000.
        Assert.Equal(TabAlignment.Bottom, Read(nextStart, Function() nextStart.TabC.Alignment))
        Assert.False(Read(nextStart, Function() nextStart.lStatus.Visible))
        Assert.True(Read(nextStart, Function() nextStart.lzone.Visible))
        Assert.Equal(Drawing.Color.Red.ToArgb(), Read(nextStart, Function() nextStart.lzone.ForeColor.ToArgb()))
        Assert.Equal(1000, Read(nextStart, Function() nextStart.tstatus.Interval))
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim dialog = Options(main)
        Act(dialog, Sub()
                        ' Each value set here differs from what the settings are asserted to hold
                        ' afterwards, so anything stored would show.
                        dialog.cmbTabPos.SelectedIndex = 3
                        dialog.chkTitle.Checked = False
                        dialog.chkFull.Checked = True
                        dialog.bcan.PerformClick()
                    End Sub)
        WaitUntil(main, Function() Not dialog.Visible, "Settings to close")
        Assert.Equal(0, Read(main, Function() MelvaVel.My.MySettings.Default.TabPos))
        Assert.True(Read(main, Function() MelvaVel.My.MySettings.Default.ShwTitle))
        Assert.False(Read(main, Function() MelvaVel.My.MySettings.Default.FullS))
    End Sub

    <Fact>
    Public Sub TheHomePageAndTheHistoryAreStoredForTheNextStart()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("home.htm", "My home", ""))
        WaitTitle(main, "My home")
        Dim options = CustomizeTests.Customize(main)
        CustomizeTests.Save(main, options, Sub() options.bcurrent.PerformClick())
        Dim history = HistoryTests.OpenHistory(main)
        HistoryTests.AddressDialog(history, history.bAdd, "http://added.example/")
        Act(history, Sub() history.Bsave.PerformClick())
        WaitUntil(main, Function() Not history.Visible, "History to close")

        ' The next start reads the settings from their file, as a new process does.
        MelvaVel.My.MySettings.Default.Reload()
        ' Start is used rather than OpenBrowser, because its WaitForm for the main window could
        ' return the first window, which is still open.
        Start(GetType(MelvaVel.fMain))
        ' Only a gate whose label counts one usage matches.
        Dim gate = WaitFor(Function() Application.OpenForms.OfType(Of MelvaVel.fReg)().FirstOrDefault(Function(f) f.Visible AndAlso f.lPre.Text = "1 of 15"), "the gate counting one usage")
        Act(gate, Sub() gate.bsave.PerformClick())
        Dim news = WaitForm(Of MelvaVel.fWhatsNew)()
        Act(news, Sub() news.bOk.PerformClick())
        Dim nextStart = WaitFor(Function() Application.OpenForms.OfType(Of MelvaVel.fMain)().FirstOrDefault(Function(f) f.Visible AndAlso f IsNot main), "the next main window")
        ' The home page stored above is the first page of the next start.
        WaitTitle(nextStart, "My home")
        history = HistoryTests.OpenHistory(nextStart)
        Assert.Contains("http://added.example/", Read(history, Function() history.ListB.Items.Cast(Of String)().ToList()))
    End Sub
End Class
