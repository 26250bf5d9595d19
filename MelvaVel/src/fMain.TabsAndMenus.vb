' Runs the main browser form's tabs, menus and window buttons. NewT_Click builds each new tab as a
' TabPage holding one docked WebBrowser, and many menu handlers act on the browser inside
' TabC.SelectedTab. Many menu items only forward to a toolbar-button handler or to another menu
' handler, so most behaviour sits in a few places such as NewT_Click, BRemt_Click, bclose_Click
' and bFull2_Click. Secondary forms are shown after disposing their default instance, so the next
' access builds a fresh one. Handlers share the tabs counter, the saved layout fields for leaving
' full screen, bf.Enabled as the marker that full screen is off, and My.Settings values.
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region "Tab Manipulation"


    Friend Sub NewT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewT.Click
        ' The counter only grows here, so page and browser names stay unique even after tabs are
        ' closed. For example, with tabs at 3, the new page is "tab4" and its browser is "web4".
        tabs = tabs + 1

        Dim NT As New TabPage
        NT.Name = "tab" & tabs.ToString
        NT.Text = "Untitled"
        NT.ImageIndex = 0


        Dim web As New WebBrowser
        web.Name = "web" & tabs.ToString

        ' TabType 0 opens the configured URL and 1 opens NewTab.mht from currpath. Any other value
        ' starts no navigation and empties the address box, so the user can type an address.
        If My.Settings.TabType = 0 Then
            web.Navigate(My.Settings.tabURL)
        ElseIf My.Settings.TabType = 1 Then
            web.Navigate(currpath & "\NewTab.mht")
        Else
            Me.cmbAdd.Text = Nothing
        End If
        web.Dock = DockStyle.Fill


        CheckForIllegalCrossThreadCalls = False
        ' These three handlers tie the browser's navigation and load events to the form's address,
        ' title and progress updates. Every tab built here gets the same handlers.
        AddHandler web.Navigated, AddressOf web_Changed
        AddHandler web.Navigating, AddressOf web_Changing
        AddHandler web.DocumentCompleted, AddressOf web_completed

        NT.ImageIndex = 0
        web.ScriptErrorsSuppressed = False
        NT.Controls.Add(web)
        ' Adding the page before selecting it is required, since SelectedTab only accepts a page
        ' already in the control.
        TabC.Controls.Add(NT)
        TabC.SelectedTab = NT
        ' The empty Then branch means the close-tab button is shown only when more than one page
        ' exists, and it is never hidden here.
        If TabC.Controls.Count = 1 Then Else bRemT.Visible = True
    End Sub
    Private Sub BRemt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRemT.Click
        ' A single remaining tab is never closed; the button just hides itself.
        If TabC.Controls.Count = 1 Then
            bRemT.Visible = False
        Else
            ' The tab control takes the focus first: Mono moves the focus from a removed page
            ' through the tab control's old selected index.
            TabC.Focus()
            Dim closed As TabPage = TabC.SelectedTab
            TabC.Controls.Remove(TabC.SelectedTab)
            ' Disposing the browser stops its engine, so a page still loading raises no events.
            closed.Dispose()
            ' Each remaining page is selected in turn, so the last page ends up selected. For
            ' example, closing B from A, B, C selects A and then C, leaving C active.
            For Each x As TabPage In TabC.Controls
                TabC.SelectedTab = x
            Next
        End If
        If TabC.Controls.Count = 1 Then
            bRemT.Visible = False
        End If
    End Sub
    Private Sub bFull2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFull2.Click
        ' Puts back the window state saved in wins when full screen was entered. It is set again
        ' below once the layout has been restored.
        WindowState = wins
        pcontrol.Visible = True
        bclose.Visible = True
        bMax.Visible = True
        bMin.Visible = True
        bFull.Visible = True
        ' Anchoring first undocks at the docked bounds: Mono's undocking alone takes back the
        ' bounds of before without moving the windows, which the places and sizes below then do.
        TabC.Anchor = tabL
        TabC.Dock = DockStyle.None
        pcontrol.Anchor = conl
        pcontrol.Dock = DockStyle.None

        bFull2.Visible = False
        WindowState = wins
        TabC.Location = tabP
        pcontrol.Location = conP
        ' The sizes come from the text boxes tW, tH, cW and cH and are converted implicitly from
        ' text. Text that is not numeric throws InvalidCastException.
        TabC.Width = tW.Text
        TabC.Height = tH.Text
        pcontrol.Width = cW.Text
        pcontrol.Height = cH.Text
        ' bf.Enabled = True marks that full screen is off. ToolStripMenuItem22_Click reads it to
        ' choose between entering and leaving full screen.
        bf.Enabled = True
        lCaption.Visible = True
        MainMenu.Visible = True
    End Sub
#End Region
#Region "Menu"

    ''' <summary>
    ''' Re-syncs the check marks with the saved settings whenever any main-menu item is clicked, so
    ''' the View entries match what the toggles last saved.
    ''' </summary>
    Private Sub MainMenu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu.ItemClicked
        TitleToolStripMenuItem1.Checked = My.Settings.ShwTitle
        ZoneToolStripMenuItem1.Checked = My.Settings.ShwZone
    End Sub


#End Region

    ''' <summary>
    ''' Runs once per enabling because it turns its own timer off. It copies the screen area at the
    ''' form position plus TabC's offset, 25 pixels further down, into a bitmap the size of the
    ''' selected page. That bitmap becomes the page's background image.
    ''' </summary>
    Private Sub tPaint_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tPaint.Tick
        Dim gr As Graphics = TabC.SelectedTab.CreateGraphics
        Dim pagesize As Size = TabC.SelectedTab.Size
        Dim bmp As New Bitmap(pagesize.Width, pagesize.Height, gr)
        Dim grB As Graphics = Graphics.FromImage(bmp)
        grB.CopyFromScreen(Me.Left + TabC.Left, Me.Top + TabC.Top + 25, 0, 0, pagesize)
        grB.Dispose()
        gr.Dispose()
        TabC.SelectedTab.BackgroundImage = bmp
        tPaint.Enabled = False
    End Sub

    Private Sub bSec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSec.Click
        ' The message shown is whatever was last stored in bSec.Tag.
        MsgBox(bSec.Tag, MsgBoxStyle.Information, "Security encription : Alrotro WebPlaza")
    End Sub

#Region "Tab Summary"

    Private Sub TabsummaryToolStripMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabsummaryToolStripMenu.Click
        ' Disposing the default instance makes the next fTabs access create a new form. The cancel
        ' and exit buttons are hidden here, while bclose_Click leaves them as the fresh form has
        ' them. bLoad_Click fills the list before the dialog opens.
        fTabs.Dispose()
        fTabs.bcan.Visible = False
        fTabs.bex.Visible = False
        fTabs.bLoad_Click(sender, e)
        fTabs.ShowDialog()
    End Sub
    Private Sub TabSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabSummaryToolStripMenuItem.Click
        TabsummaryToolStripMenu_Click(sender, e)
    End Sub


#End Region

#Region "History"

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click

        fHistory.Dispose()
        fHistory.ShowDialog()
    End Sub
    Friend Sub bHis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHis.Click
        ' Clearing first stops entries from doubling up when the button is pressed again. The box
        ' then lists My.Settings.HistoryList in its stored order.
        cmbAdd.Items.Clear()
        For Each w As String In My.Settings.HistoryList
            Me.cmbAdd.Items.Add(w)
        Next
    End Sub
    Private Sub cmbAdd_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdd.SelectedValueChanged
        ' Only a selection made by the user navigates. Changes made in code while the box is
        ' unfocused, or that leave no item selected, are ignored.
        If cmbAdd.Focused = True And cmbAdd.SelectedItem IsNot Nothing Then
            ' The For Each casts each child control of the page to WebBrowser. A page built by
            ' NewT_Click holds exactly one, so this navigates that browser once.
            For Each web As WebBrowser In TabC.SelectedTab.Controls
                pprogress.Visible = True
                web.Navigate(cmbAdd.SelectedItem)
                web.Focus()
            Next
        End If
    End Sub


#End Region

#Region "Mainmenu Pop"


    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        fInfo.Dispose()
        fInfo.ShowDialog()
    End Sub

    Private Sub bMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub bMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMax.Click
        ' The tooltip always names the action the next click will take.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            ToolTip.SetToolTip(bMax, "Maximize")
        Else
            Me.WindowState = FormWindowState.Maximized
            ToolTip.SetToolTip(bMax, "Restore")
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' With more than one tab open, closing goes through the tab summary dialog instead. With a
        ' single tab, End stops the process at once, without the form's closing events.
        If TabC.TabCount > 1 Then
            fTabs.Dispose()
            fTabs.bLoad_Click(sender, e)
            fTabs.ShowDialog()
        Else
            End
        End If
    End Sub

#End Region


#Region "Normal"

#Region "File"

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        Dim r As DialogResult = OpenD.ShowDialog
        If r = DialogResult.OK Then
            ' A tab whose caption reads exactly "New tab" is reused. Any other caption, including
            ' the "Untitled" that NewT_Click sets, first gets a new tab, which NewT_Click also
            ' selects.
            If TabC.SelectedTab.Text <> "New tab" Then
                NewT_Click(sender, e)
            End If
            pprogress.Visible = True
            pprogress.Refresh()
            For Each w As WebBrowser In TabC.SelectedTab.Controls
                pprogress.Visible = True
                w.Navigate(OpenD.FileName)
                TabC.SelectedTab.ResumeLayout()
                TabC.SelectedTab.Show()
                w.Focus()
            Next
        End If
    End Sub

    Private Sub CloseTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTabToolStripMenuItem.Click
        ' Only acts while the close-tab button is visible, which is the same condition under which
        ' BRemt_Click would close a tab.
        If bRemT.Visible = True Then
            BRemt_Click(sender, e)
        End If
    End Sub
    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        NewT_Click(sender, e)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.ShowPrintDialog()
        Next
    End Sub
    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem1.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.ShowPrintPreviewDialog()
        Next
    End Sub
    Private Sub PSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSetupToolStripMenuItem.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.ShowPageSetupDialog()
        Next
    End Sub
    Private Sub PPropToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PPropToolStripMenuItem.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.ShowPropertiesDialog()
        Next
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem1.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.ShowSaveAsDialog()
        Next
    End Sub
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        bclose_Click(sender, e)
    End Sub

#End Region

#Region "Edit"
    Private Sub InternetOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' Opens the Windows Internet Options control panel. The True wait argument blocks this
        ' form until that window closes.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Inetcpl.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' The home page is whatever is in the address box at this moment, typed text included. The
        ' lastURL flag is cleared and both values are saved together.
        My.Settings.Home = cmbAdd.Text
        My.Settings.lastURL = False
        My.Settings.Save()
        MsgBox("Home page assigned to " & My.Settings.Home, MsgBoxStyle.Information, "HOME Page : Alrotro WebPlaza")
    End Sub
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' bf.Enabled is True while full screen is off, so this toggles between bFull_Click and
        ' bFull2_Click.
        If bf.Enabled = True Then
            bFull_Click(sender, e)
        Else
            bFull2_Click(sender, e)
        End If
    End Sub
    Private Sub ExtractBodyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractBodyToolStripMenuItem.Click
        ' Extracts the outer text of the document's active element. That is the focused element,
        ' or the body when nothing inside has focus. With one browser per page, the loop sets the
        ' text once.
        fText.Dispose()
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            fText.tBody.Text = w.Document.ActiveElement.OuterText
        Next
        fText.ShowDialog()
    End Sub
    Private Sub ExtractHTMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtractHTMLToolStripMenuItem.Click
        fText.Dispose()
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            ' Same as the text extraction, but takes the element's outer HTML, tags included.
            fText.tBody.Text = w.Document.ActiveElement.OuterHtml
        Next
        fText.ShowDialog()
    End Sub
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            Try
                ' A page that has not loaded has no Document, and SetText throws on a Nothing or
                ' empty string; either leaves the clipboard unchanged.
                My.Computer.Clipboard.SetText(w.Document.ActiveElement.OuterText)
            Catch ex As Exception

            End Try
        Next
    End Sub

#End Region

#Region "View"

    Private Sub SwitchTabForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchTabForwardToolStripMenuItem.Click
        ' Moves one tab forward and wraps past the end. With 3 tabs, index 2 goes to 0 and index 1
        ' goes to 2.
        Dim si As Integer = TabC.SelectedIndex
        Dim x = TabC.TabCount - 1
        If si = x Then
            TabC.SelectedIndex = 0
        Else
            TabC.SelectedIndex = si + 1
        End If

    End Sub

    Private Sub TitleToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleToolStripMenuItem1.Click
        ' Flips the saved flag, applies it to the title label and persists it, so the state
        ' survives restarts. MainMenu_ItemClicked later reflects it as the check mark.
        If My.Settings.ShwTitle = True Then
            My.Settings.ShwTitle = False
        Else
            My.Settings.ShwTitle = True
        End If
        ltitle.Visible = My.Settings.ShwTitle
        My.Settings.Save()
    End Sub

    Private Sub SwitchTabBackwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchTabBackwardToolStripMenuItem.Click
        Dim si As Integer = TabC.SelectedIndex
        Dim x = TabC.TabCount - 1
        ' Moves one tab back and wraps below zero. With 3 tabs, index 0 goes to 2.
        If si = 0 Then
            TabC.SelectedIndex = x
        Else
            TabC.SelectedIndex = si - 1
        End If
    End Sub

    Private Sub ZoneToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoneToolStripMenuItem1.Click
        ' The same toggle-apply-save pattern as the title setting, applied to the zone label.
        If My.Settings.ShwZone = True Then
            My.Settings.ShwZone = False
        Else
            My.Settings.ShwZone = True
        End If
        lzone.Visible = My.Settings.ShwZone
        My.Settings.Save()
    End Sub
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        bSec_Click(sender, e)
    End Sub

#End Region

#Region "Tabbar"

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        ' Disposing first means the text comes from this extraction and not from an earlier one.
        fText.Dispose()
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            fText.tBody.Text = w.Document.ActiveElement.OuterText
        Next
        ' Same extraction as ExtractBodyToolStripMenuItem_Click, with all text preselected for copying.
        fText.tBody.SelectAll()
        fText.ShowDialog()
    End Sub

    Private Sub TabSummaryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabSummaryToolStripMenuItem1.Click
        TabsummaryToolStripMenu_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        fInfo.Dispose()
        fInfo.ShowDialog()
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        ' No dispose here, so the dialog reopens with whatever text the current fText instance
        ' holds. A form closed after ShowDialog is hidden, not disposed.
        fText.ShowDialog()
    End Sub
    Private Sub HistoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem1.Click
        fHistory.Dispose()
        fHistory.ShowDialog()
    End Sub
    Private Sub TextExtractToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextExtractToolStripMenuItem.Click
        ExtractBodyToolStripMenuItem_Click(sender, e)
    End Sub


#End Region

#Region "Tool"

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        OpenToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub CustomizeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem1.Click
        fCustome.Dispose()
        fCustome.ShowDialog()
    End Sub
    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        fSettings.Dispose()
        fSettings.ShowDialog()
    End Sub

#End Region

#Region "Help"


    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' The update page always opens in a newly created tab, which NewT_Click has just selected.
        ' The loop then navigates that tab's browser.
        NewT_Click(sender, e)

        pprogress.Visible = True
        pprogress.Refresh()
        For Each w As WebBrowser In TabC.SelectedTab.Controls
            w.Navigate("http://updates.example/webplaza.php")
            w.Focus()
        Next
    End Sub

#End Region

#End Region


#Region "Back"
    Private Sub bf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bf.Click
    End Sub
    Private Sub GoBackwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBackwardToolStripMenuItem.Click
        ' The menu acts only while the matching toolbar button is enabled, so menu and toolbar
        ' share one rule for when back and forward are possible.
        If BBack.Enabled = True Then
            BBack_Click(sender, e)
        End If
    End Sub
    Private Sub GoForwardToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoForwardToolStripMenuItem1.Click
        If BForward.Enabled = True Then
            BForward_Click(sender, e)
        End If
    End Sub
    Private Sub RefreshToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem1.Click
        BRefresh_Click(sender, e)
    End Sub
    Private Sub StopToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem1.Click
        BStop_Click(sender, e)
    End Sub
    Private Sub HomeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeToolStripMenuItem1.Click
        BHome_Click(sender, e)
    End Sub
#End Region

#Region "Startup"

    Private Sub tmrStartup_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrStartup.Tick
        ' Disabling first makes this a one-shot startup step, and keeps a second tick from firing
        ' while the modal dialogs below are open.
        tmrStartup.Enabled = False
        If My.Settings.WhtsNew = True Then
            fWhatsNew.ShowDialog()
        End If
        ' Over 50 history entries triggers the notice once. Disabling bHys stops it from coming
        ' back for as long as the button stays disabled, and the settings are saved afterwards.
        If My.Settings.HistoryList.Count > 50 Then
            If bHys.Enabled = True Then
                bHys.Enabled = False
                fHystoryMsg.ShowDialog()
                My.Settings.Save()
            End If
        End If
        ' Full screen comes last, so the window that it shows again keeps the keyboard.
        If My.Settings.FullS = True Then
            bFull_Click(sender, e)
        End If
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        fWhatsNew.Dispose()
        fWhatsNew.ShowDialog()
    End Sub

#End Region

#Region "short cut keys"

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        ' A Fill-docked TabC means full-screen layout. The thide timer is stopped and the control
        ' panel is shown with the status, progress and zone items on top, so the address box can
        ' be reached.
        If TabC.Dock = Windows.Forms.DockStyle.Fill Then
            thide.Enabled = False
            pcontrol.Show()
            lStatus.BringToFront()
            pprogress.BringToFront()
            lzone.BringToFront()
        End If
        ' Focusing and selecting all lets typing replace the current address at once.
        cmbAdd.Focus()
        cmbAdd.SelectAll()
        cmbAdd.Show()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' Help launches only when the executable exists under currpath. The /Main argument picks
        ' the contents view, and Shell returns without waiting.
        If My.Computer.FileSystem.FileExists(currpath & "\Help Desk\Help.exe") Then
            Shell(currpath & "\Help Desk\Help.exe /Main", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub SearchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem1.Click
        If My.Computer.FileSystem.FileExists(currpath & "\Help Desk\Help.exe") Then
            ' Same launcher as the contents item, with the /Search argument.
            Shell(currpath & "\Help Desk\Help.exe /Search", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub StartMenuInternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartMenuInternetToolStripMenuItem.Click
        ' The helper starts only if it sits beside the application in currpath; otherwise nothing
        ' happens.
        If My.Computer.FileSystem.FileExists(currpath & "\StartMenuWebX.exe") Then
            System.Diagnostics.Process.Start(currpath & "\StartMenuWebX.exe")
        End If
    End Sub
#End Region

End Class
