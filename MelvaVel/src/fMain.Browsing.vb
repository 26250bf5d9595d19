' Implements the browser window's navigation, tab, startup and window-handling behaviour. The
' handlers that take a WebBrowser as sender update the caption, the tab text, the address box, the
' saved history and the progress bar as pages load. The toolbar buttons, the Enter key and the
' tstatus timer act on each WebBrowser in the selected tab's Controls. fMain_Load applies
' settings, opens the tabs, and checks a marker file before starting the timers. The mouse
' handlers move and resize the form from the offset between press and release, and bFull, thide
' and tpanel manage full-screen mode.
Imports System.Security.Permissions
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the URL to the front of HistoryList with Remove then Insert(0), so each URL is kept
    ''' once and the newest comes first. For example, [b, a] becomes [a, b] after visiting a. Save
    ''' makes the change persist between runs.
    ''' </summary>
    Private Sub web_completed(ByVal sender As Object, ByVal e As System.EventArgs)
        tPaint.Enabled = True
        ' Insecure hides bSec, and any other level shows it; the level's name is kept in bSec.Tag.
        If CType(sender, WebBrowser).EncryptionLevel = WebBrowserEncryptionLevel.Insecure Then
            bSec.Visible = False
        Else
            bSec.Visible = True
        End If
        bSec.Tag = "Security encription is " + CType(sender, WebBrowser).EncryptionLevel.ToString()
        My.Settings.HistoryList.Remove(CType(sender, WebBrowser).Url.ToString())
        My.Settings.HistoryList.Insert(0, CType(sender, WebBrowser).Url.ToString())
        My.Settings.Save()
        ' The whole saved history is copied into the address box's autocomplete list on every
        ' call.
        With My.Settings.HistoryList.GetEnumerator()
            While .MoveNext
                Dim address As String = .Current
                cmbAdd.AutoCompleteCustomSource.Add(address)
            End While
        End With
        pprogress.Visible = False
        ' The branch at the end of this method sets cmbAdd.Text again, so the value written here
        ' does not last.
        If CType(sender, WebBrowser).DocumentType <> "File" Then
            cmbAdd.Text = CType(sender, WebBrowser).Document.Url.AbsoluteUri
        End If
        If CType(sender, WebBrowser).DocumentType <> "File" Then
            ' VB's = treats Nothing as an empty string, so a page with an empty title also takes
            ' the error branch.
            If CType(sender, WebBrowser).DocumentTitle = Nothing Then
                Me.Text = "Loading error ! : Alrotro WebPlaza"
                CType(sender, WebBrowser).Parent.Text = "Loading error !"
                ltitle.Text = "Loading error !"
            Else
                Me.Text = CType(sender, WebBrowser).DocumentTitle + " : Alrotro WebPlaza"
                CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
                ltitle.Text = CType(sender, WebBrowser).DocumentTitle
                ' Remove then Insert(0) moves this URL to the top of the drop-down list rather
                ' than adding a duplicate.
                cmbAdd.Items.Remove(CType(sender, WebBrowser).Url.ToString())
                cmbAdd.Items.Insert(0, CType(sender, WebBrowser).Url.ToString())

            End If
        End If
        ' A page titled "New tab" clears the address box and gives it focus for typing; any other
        ' page takes focus itself.
        If CType(sender, WebBrowser).DocumentTitle = "New tab" Then
            cmbAdd.Text = Nothing
            cmbAdd.Focus()
        Else
            cmbAdd.Text = CType(sender, WebBrowser).Url.ToString()
            CType(sender, WebBrowser).Focus()
        End If
    End Sub

    ''' <summary>
    ''' The Navi sound plays only when the sound setting is on, and Background play returns at once.
    ''' </summary>
    Private Sub web_Changing(ByVal sender As Object, ByVal e As System.EventArgs)

        If My.Settings.sound Then
            My.Computer.Audio.Play(My.Resources.Navi, AudioPlayMode.Background)
        End If
        pprogress.Visible = True
    End Sub
    ''' <summary>
    ''' The URL is removed from the drop-down list first and is inserted again only when the page
    ''' has a title. Untitled pages therefore drop out of the list.
    ''' </summary>
    Private Sub web_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        cmbAdd.Items.Remove(CType(sender, WebBrowser).Url.ToString())
        lStatus.Text = CType(sender, WebBrowser).StatusText()
        If CType(sender, WebBrowser).DocumentTitle = Nothing Then
            Me.Text = "Loading error ! : Alrotro WebPlaza"
            CType(sender, WebBrowser).Parent.Text = "Loading error !"
            ltitle.Text = "Loading error !"
        Else
            Me.Text = CType(sender, WebBrowser).DocumentTitle + " : Alrotro WebPlaza"
            CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
            ltitle.Text = CType(sender, WebBrowser).DocumentTitle
            cmbAdd.Items.Insert(0, CType(sender, WebBrowser).Url.ToString())
        End If
        Dim cur As String = CType(sender, WebBrowser).Url.AbsoluteUri
        If cur.StartsWith("res://ieframe", StringComparison.Ordinal) Then
            TabC.SelectedTab.Text = "Alrotro WebPlaza"
            ltitle.Text = "Alrotro WebPlaza"
        End If
        ' When lastURL is set, Home is overwritten with whatever the address box holds now, so the
        ' Home button and the next start open it.
        If My.Settings.lastURL = True Then
            My.Settings.Home = cmbAdd.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Each tab is expected to hold only WebBrowser controls; any other control makes the typed For
    ''' Each throw, and the outer Try has no Catch.
    ''' </summary>
    Private Sub TabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabC.SelectedIndexChanged
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                ' Url can be Nothing on a browser that has not navigated yet, so ToString throws
                ' and the Catch clears the address box.
                Try
                    If Component.DocumentTitle = "New tab" Then
                        cmbAdd.Text = Nothing
                        cmbAdd.Focus()
                    Else
                        cmbAdd.Text = Component.Url.ToString()
                        Component.Focus()
                    End If
                Catch ex As Exception
                    cmbAdd.Text = Nothing
                End Try
                If Component.DocumentTitle = Nothing Then
                    Me.Text = "Alrotro WebPlaza"
                    ltitle.Text = Nothing
                Else
                    ' The caption is built from the tab's text, not from the document title.
                    Me.Text = TabC.SelectedTab.Text + " : Alrotro WebPlaza"
                    ltitle.Text = TabC.SelectedTab.Text

                End If

                ' The progress bar stays visible until ReadyState reaches Complete.
                If Component.ReadyState <> WebBrowserReadyState.Complete Then
                    pprogress.Visible = True
                Else
                    pprogress.Visible = False
                End If


            Next
        Finally

        End Try
    End Sub

    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        ' Refresh repaints the progress bar at once, before GoBack starts, so it shows while the
        ' navigation begins.
        pprogress.Visible = True
        pprogress.Refresh()

        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                Component.GoBack()
                Component.Focus()
            Next
        Finally

        End Try

    End Sub

    Private Sub BForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BForward.Click
        pprogress.Visible = True
        pprogress.Refresh()
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                ' Whether going forward is possible is shown by tstatus_Tick, which disables the
                ' button when CanGoForward is false.
                Component.GoForward()
                Component.Focus()
            Next
        Finally

        End Try
    End Sub

    Private Sub BRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        pprogress.Visible = True
        pprogress.Refresh()
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                Component.Refresh()
                Component.Focus()
                ' A refresh turns the tstatus timer back on, so the status and button updates
                ' resume.
                tstatus.Enabled = True
            Next
        Finally

        End Try

    End Sub

    Private Sub BStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStop.Click
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                Component.Stop()
                ' The progress value is reset and the status shows "Stopped" until the next tick
                ' or navigation event writes over it.
                pprogress.Value = 0
                lStatus.Text = "Stopped"
                Component.Focus()
            Next
        Finally

        End Try
    End Sub

    Private Sub BHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHome.Click

        ' A new tab is opened first, and Home is then loaded in whichever tab is selected after
        ' NewT_Click returns.
        NewT_Click(sender, e)
        pprogress.Visible = True
        pprogress.Refresh()
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                Component.Navigate(My.Settings.Home)
                Component.Focus()
            Next
        Finally

        End Try

    End Sub
    Private Sub web0_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
    End Sub

    Private Sub web0_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CnmAdd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Navigates the selected tab to the typed address without touching the progress bar or
    ''' AcceptButton.
    ''' </summary>
    Private Sub BGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                Component.Navigate(cmbAdd.Text)
            Next
        Finally

        End Try
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        BBack.BackgroundImage = My.Resources.back.ToBitmap()
        BForward.BackgroundImage = My.Resources.forward.ToBitmap()
        BRefresh.BackgroundImage = My.Resources.refresh.ToBitmap()
        BStop.BackgroundImage = My.Resources._stop.ToBitmap()
        BHome.BackgroundImage = My.Resources.Home.ToBitmap()
        bGo.BackgroundImage = My.Resources.go.ToBitmap()
        NewT.BackgroundImage = My.Resources.add.ToBitmap()
        bRemT.BackgroundImage = My.Resources.remove.ToBitmap()
        bFull2.BackgroundImage = My.Resources.close.ToBitmap()
        bSec.BackgroundImage = My.Resources.Secure.ToBitmap()
        ' Timer.Interval must be at least 1, so an Update setting of 0 or less throws here.
        tstatus.Interval = My.Settings.Update
        ' TabPos values 0 to 3 map to Top, Bottom, Left and Right; any other value keeps the
        ' designer's alignment.
        If My.Settings.TabPos = 0 Then
            TabC.Alignment = TabAlignment.Top
        ElseIf My.Settings.TabPos = 1 Then
            TabC.Alignment = TabAlignment.Bottom
        ElseIf My.Settings.TabPos = 2 Then
            TabC.Alignment = TabAlignment.Left
        ElseIf My.Settings.TabPos = 3 Then
            TabC.Alignment = TabAlignment.Right
        End If
        ltitle.Visible = My.Settings.ShwTitle
        lzone.Visible = My.Settings.ShwZone
        lStatus.Visible = My.Settings.ShwStatus
        ltitle.ForeColor = My.Settings.TColur
        lzone.ForeColor = My.Settings.ZColour
        lStatus.ForeColor = My.Settings.Scolour
        If My.Settings.WhtsNew = True Then

        End If
        Dim clicked As Boolean = False

        ' Each command-line argument gets its own new tab; clicked records that at least one was
        ' opened.
        For Each address As String In My.Application.CommandLineArgs


            NewT_Click(sender, e)
            Try
                For Each Component As WebBrowser In TabC.SelectedTab.Controls
                    Component.Navigate(address)
                Next
                clicked = True
            Finally

            End Try

        Next
        ' With no arguments, the splash dialog runs modally, and one tab is then opened at Home.
        If clicked = False Then
            splash.ShowDialog()
            NewT_Click(sender, e)
            Try
                For Each Component As WebBrowser In TabC.SelectedTab.Controls
                    Component.Navigate(My.Settings.Home)

                Next
            Finally

            End Try
        End If
        Try
            ' The executable's path is written to a fixed file, and any failure, such as a missing
            ' folder, is ignored.
            My.Computer.FileSystem.WriteAllText("C:\Alrotro\WebPlaza.sni", Application.ExecutablePath, False)

        Catch ex As Exception
        End Try


        TabC.ImageList = TabImages
        Dim path As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro/WebPlaza.sni"
        ' When the marker file is missing, it is created holding "0" and its folder is marked
        ' Hidden by adding that flag to the existing attributes.
        If My.Computer.FileSystem.FileExists(path) Then

        Else
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro")
            My.Computer.FileSystem.WriteAllText(path, "0", False)
            System.IO.File.SetAttributes(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro", System.IO.File.GetAttributes(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro") Or IO.FileAttributes.Hidden)
        End If
        Dim line As String = My.Computer.FileSystem.ReadAllText(path)
        ' "0" in the marker file sets quite and shows fReg modally. quite is read only after the
        ' dialog closes, so its value then decides whether Application.Exit is called.
        If line = "0" Then
            quite = True
            fReg.ShowDialog()
        End If
        If quite = True Then
            Application.Exit()
        End If
        tstatus.Enabled = True
        ' The status timer, bHis_Click and tmrStartup run last, after the tabs and the marker
        ' check.
        bHis_Click(sender, e)
        tmrStartup.Enabled = True
    End Sub

    ''' <summary>
    ''' The press point is written to X.Text and Y.Text, and sys is disabled to mark that a move is
    ''' in progress; fMain_MouseUp reads both back.
    ''' </summary>
    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub
    ''' <summary>
    ''' Only a pointer on the form's top row starts tpanel, which makes one check for whether to
    ''' show the control panel.
    ''' </summary>
    Private Sub fMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Y = 0 Then
            tpanel.Enabled = True
        End If
    End Sub
    Private Sub fMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The form moves by the offset from press to release. For example, pressing at (100,
            ' 20) and releasing at (160, 50) adds 60 to Left and 30 to Top.
            Me.Left += e.Location.X - CDbl(X.Text)
            Me.Top += e.Location.Y - CDbl(Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' The Close menu item closes a tab only while bRemT is visible, whereas ToolStripMenuItem1
        ' calls BRemt_Click without that check.
        If bRemT.Visible = True Then
            BRemt_Click(sender, e)
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        NewT_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        BRemt_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Polls the selected tab's browser on each tick to update the status text, the progress bar,
    ''' the back and forward buttons, and the zone label.
    ''' </summary>
    Private Sub tstatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstatus.Tick

        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                lStatus.Text = Component.StatusText()
                If Component.ReadyState = WebBrowserReadyState.Complete Then
                    pprogress.Visible = False
                Else
                    If Component.ReadyState = WebBrowserReadyState.Loading And _
                    Component.ReadyState = WebBrowserReadyState.Uninitialized And _
                    Component.ReadyState = WebBrowserReadyState.Interactive Then

                    End If
                End If

                ' Each button swaps between its normal image and its "2" image and is enabled to
                ' match CanGoBack or CanGoForward.
                If Component.CanGoBack Then
                    BBack.BackgroundImage = My.Resources.back.ToBitmap()
                    BBack.Enabled = True
                Else
                    BBack.BackgroundImage = My.Resources.back2.ToBitmap()
                    BBack.Enabled = False
                End If

                If Component.CanGoForward Then
                    BForward.BackgroundImage = My.Resources.forward.ToBitmap()
                    BForward.Enabled = True
                Else
                    BForward.BackgroundImage = My.Resources.forward2.ToBitmap()
                    BForward.Enabled = False
                End If

                pprogress.Refresh()
                Try

                    ' A browser with no Url throws here, and the Catch then shows "Unknown" and
                    ' hides the progress bar.
                    If Component.Url.IsFile Then
                        lzone.Text = "Local File"
                    Else
                        lzone.Text = "Internet"
                    End If

                Catch ex As Exception

                    lzone.Text = "Unknown"
                    pprogress.Visible = False
                End Try

            Next


        Finally

        End Try

    End Sub

    Private Sub cmbAdd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAdd.GotFocus
        ' While the address box has focus, Enter fires bGo through AcceptButton; bGo_Click_1 sets
        ' it back to Nothing.
        Me.AcceptButton = Me.bGo

    End Sub

    Private Sub cmbAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbAdd.KeyDown


        If cmbAdd.Focused Then
            ' Enter navigates the selected tab to the typed text and then moves focus to the page.
            If e.KeyCode = Keys.Enter Then
                Try
                    For Each Component As WebBrowser In TabC.SelectedTab.Controls
                        pprogress.Visible = True
                        Component.Navigate(cmbAdd.Text)
                        Component.Focus()
                    Next
                Finally

                End Try
            End If
        End If
    End Sub

    Private Sub cmbAdd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAdd.LostFocus
        ' Losing focus starts thide, which hides the control panel only in full-screen mode.
        thide.Enabled = True

    End Sub

    Private Sub cmbAdd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAdd.SelectedIndexChanged
    End Sub

    Private Sub bGo_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGo.Click
        Try
            For Each Component As WebBrowser In TabC.SelectedTab.Controls
                pprogress.Visible = True
                Component.Navigate(cmbAdd.Text)
                Me.AcceptButton = Nothing
                Component.Focus()
            Next
        Finally

        End Try
    End Sub

    Private Sub NewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTabToolStripMenuItem.Click
        NewToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub bFull_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFull.Click
        ' The form and its chrome are hidden, the anchors and layout are saved, the window is
        ' maximized, pcontrol is docked Top and TabC fills the rest, and then the form is shown
        ' again with bFull2 available.
        Me.Visible = False
        MainMenu.Visible = False
        lCaption.Visible = False
        pcontrol.Visible = False
        bclose.Visible = False
        bMax.Visible = False
        bMin.Visible = False
        bFull.Visible = False
        TabC.Visible = False
        ' The anchors, window state, places and sizes are saved in tabL, conl, wins, tabP, conP
        ' and the text boxes before docking changes them.
        tabL = TabC.Anchor
        conl = pcontrol.Anchor
        wins = Me.WindowState
        tabP = TabC.Location
        conP = pcontrol.Location
        tW.Text = TabC.Width
        tH.Text = TabC.Height
        cW.Text = pcontrol.Width
        cH.Text = pcontrol.Height
        Me.WindowState = FormWindowState.Maximized
        pcontrol.Dock = DockStyle.Top

        TabC.Dock = DockStyle.Fill

        bFull2.Visible = True
        bf.Enabled = False
        TabC.Visible = True
        Me.Visible = True
    End Sub

    Private Sub thide_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thide.Tick
        ' TabC docked Fill marks full-screen mode. The panel is hidden only when the pointer's
        ' screen Y is below pcontrol's height, and the status controls are sent behind the page.
        If TabC.Dock = DockStyle.Fill Then
            If MousePosition.Y > pcontrol.Height Then
                pcontrol.Visible = False
                lStatus.SendToBack()
                pprogress.SendToBack()
                lzone.SendToBack()
            End If
        End If
    End Sub

    Private Sub bResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bResize.Click
    End Sub


    Private Sub bResize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
    End Sub

    Private Sub bResize_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseUp
        If sys.Enabled = False Then
            ' The form grows by the offset from press to release. For example, pressing at (5, 5)
            ' and releasing at (45, 25) adds 40 to Width and 20 to Height.
            Me.Width += e.Location.X - CDbl(X.Text)
            Me.Height += e.Location.Y - CDbl(Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub tpanel_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpanel.Tick
        ' MousePosition is in screen coordinates, so the panel returns only while the pointer is
        ' still at the top edge of the screen. The timer then turns itself off, so this check runs
        ' once for each time it is started.
        If MousePosition.Y < 1 Then
            pcontrol.Show()
            lStatus.BringToFront()
            pprogress.BringToFront()
            lzone.BringToFront()
        End If
        tpanel.Enabled = False
    End Sub


End Class
