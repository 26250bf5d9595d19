''' <summary>
''' Checks the Customize dialog fCustome: how its home-page and new-tab choices reach the stored
''' settings, its fill-in buttons, Cancel, and its immediate history delete. Customize opens the
''' dialog from the main menu. Save applies the choices and clicks bsave inside one Act, then waits
''' for the dialog to hide, after which the tests read MySettings through the main form. An address
''' is stored only when the matching fixed or custom option is chosen; the other options keep the
''' address that was stored before.
''' </summary>
Public Class CustomizeTests

    Friend Shared Function Customize(ByVal main As MelvaVel.fMain) As MelvaVel.fCustome
        Act(main, Sub() main.CustomizeToolStripMenuItem1.PerformClick())
        Return WaitForm(Of MelvaVel.fCustome)()
    End Function

    ''' <summary>
    ''' Because choose runs in the same Act as bsave, the controls are set and saved together.
    ''' Waiting on Visible instead of a fixed delay lets the assertions that follow read the
    ''' settings once the dialog has closed.
    ''' </summary>
    Friend Shared Sub Save(ByVal main As MelvaVel.fMain, ByVal options As MelvaVel.fCustome, ByVal choose As Action)
        Act(options, Sub()
                         choose()
                         options.bsave.PerformClick()
                     End Sub)
        WaitUntil(main, Function() Not options.Visible, "Customize to close")
    End Sub

    <Fact>
    Public Sub TheHomePageIsStoredOnlyForAFixedPage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Dim current As String = Read(main, Function() main.cmbAdd.Text)
        Dim options = Customize(main)
        ' bcurrent fills the home box with the current address, so saving stores the page's cmbAdd
        ' text as Home.
        Save(main, options, Sub() options.bcurrent.PerformClick())
        Assert.Equal(current, Read(main, Function() MelvaVel.My.MySettings.Default.Home))

        options = Customize(main)
        Assert.Equal(current, Read(options, Function() options.cmbAdd.Text))
        ' With rblast chosen, the typed address is not stored: Home keeps the earlier page, and
        ' lastURL becomes True.
        Save(main, options, Sub()
                                options.rblast.Checked = True
                                options.cmbAdd.Text = "http://not.stored.example/"
                            End Sub)
        Assert.Equal(current, Read(main, Function() MelvaVel.My.MySettings.Default.Home))
        Assert.True(Read(main, Function() MelvaVel.My.MySettings.Default.lastURL))

        Dim typed As String = WritePage("b.htm", "Page B", "")
        ' Under the last-page option, browsing keeps Home following the latest page, so Home
        ' becomes this page's address as it was typed.
        Browse(main, typed)
        WaitTitle(main, "Page B")
        Assert.Equal(typed, Read(main, Function() MelvaVel.My.MySettings.Default.Home))
    End Sub

    <Fact>
    Public Sub TheTabAddressIsStoredOnlyForASpecificPageAndNewTabsFollowIt()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim page As String = WritePage("tab.htm", "Tab page", "")
        Dim options = Customize(main)
        Assert.True(Read(options, Function() options.rbtabSystem.Checked))
        Save(main, options, Sub()
                                options.rbtabCustom.Checked = True
                                options.cmbtadd.Text = page
                            End Sub)
        ' Choosing rbtabCustom stores TabType 0 together with the custom address; rbtabBlank below
        ' stores 2.
        Assert.Equal(0, Read(main, Function() MelvaVel.My.MySettings.Default.TabType))
        Act(main, Sub() main.NewT.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 2, "a new tab")
        WaitTitle(main, "Tab page")

        options = Customize(main)
        Save(main, options, Sub()
                                options.rbtabBlank.Checked = True
                                options.cmbtadd.Text = "http://not.stored.example/"
                            End Sub)
        Assert.Equal(2, Read(main, Function() MelvaVel.My.MySettings.Default.TabType))
        ' tabURL still holds the custom page because the blank option does not overwrite it.
        Assert.Equal(page, Read(main, Function() MelvaVel.My.MySettings.Default.tabURL))
        Act(main, Sub() main.NewT.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 3, "a third tab")
        ' The pause after the third tab opens gives a blank tab time to show that no page loads:
        ' the tab stays "Untitled" and the address box stays empty.
        Thread.Sleep(1000)
        Assert.Equal("Untitled", Read(main, Function() main.TabC.SelectedTab.Text))
        Assert.Equal("", Read(main, Function() main.cmbAdd.Text))
    End Sub

    <Fact>
    Public Sub ButtonsFillTheFormCancelDropsAndDeleteHistoryActsAtOnce()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim options = Customize(main)
        Act(options, Sub() options.bblank.PerformClick())
        WaitUntil(options, Function() options.cmbAdd.Text = "about:blank", "a blank home page")
        Act(options, Sub() options.bdefURL.PerformClick())
        WaitUntil(options, Function() options.cmbAdd.Text = "http://homepage.example", "the default home page")
        Act(options, Sub()
                         options.rbtabBlank.Checked = True
                         options.chksound.Checked = True
                         options.bDefault.PerformClick()
                     End Sub)
        ' bDefault resets the tab option to system, turns sound off and sets the home option to
        ' rbHome.
        WaitUntil(options, Function() options.rbtabSystem.Checked AndAlso Not options.chksound.Checked AndAlso options.rbHome.Checked, "the defaults")
        Act(options, Sub()
                         options.chksound.Checked = True
                         options.BDelHis.PerformClick()
                         ' BDelHis and bcan run in one step. Cancel discards the sound choice and
                         ' the filled-in home address, yet the stored history is already empty.
                         options.bcan.PerformClick()
                     End Sub)
        WaitUntil(main, Function() Not options.Visible, "Customize to close")
        Assert.False(Read(main, Function() MelvaVel.My.MySettings.Default.sound))
        ' Home keeps its starting value, which differs from the address that bdefURL fills in.
        Assert.Equal("http://www.home-page.example", Read(main, Function() MelvaVel.My.MySettings.Default.Home))
        Assert.Empty(StoredHistory(main))
    End Sub

    <Fact>
    Public Sub UseCurrentMakesTheCurrentPageTheNewTabsPage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Dim options = Customize(main)
        ' btcurr starts disabled. PerformClick does nothing on a disabled button, so in the Save
        ' call below it only acts because rbtabCustom is checked first.
        Assert.False(Read(options, Function() options.btcurr.Enabled))
        Save(main, options, Sub()
                                options.rbtabCustom.Checked = True
                                options.btcurr.PerformClick()
                            End Sub)
        Act(main, Sub() main.NewT.PerformClick())
        WaitUntil(main, Function() main.TabC.TabCount = 2, "a new tab")
        WaitTitle(main, "Page A")
    End Sub
End Class
