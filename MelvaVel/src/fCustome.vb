''' <summary>
''' Edits the browser's start-page, new-tab, sound and history preferences and writes them to
''' My.Settings. Load copies the saved settings and fMain's address list into the controls. The
''' buttons and radio handlers only change the form until bsave_Click stores the choices, saves
''' them, calls fMain.bHis_Click and closes the form. BDelHis_Click is the exception: it clears and
''' saves the history at once. Pressing and releasing the mouse on the form moves the window, using
''' the X and Y controls and sys.Enabled as drag state.
''' </summary>
Public Class fCustome

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub fCustome_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the same help page as the help button, with the key event passed on as the
            ' sender and arguments.
            Call bhelp_Click(sender, e)
        End If
    End Sub

    Private Sub fCustome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        rblast.Checked = My.Settings.lastURL
        cmbAdd.Text = My.Settings.Home
        ' TabType 0 selects the custom tab page and 1 the system page. Any other stored value
        ' falls through to the blank-tab option, which matches the 2 that bsave_Click writes.
        If My.Settings.TabType = 0 Then
            rbtabCustom.Checked = True
        ElseIf My.Settings.TabType = 1 Then
            rbtabSystem.Checked = True
        Else
            rbtabBlank.Checked = True
        End If
        cmbtadd.Text = My.Settings.tabURL
        chksound.Checked = My.Settings.sound

        ' Both combo boxes get the same entries from the main window's address box, so either
        ' address can be picked from known URLs.
        For Each str As String In fMain.cmbAdd.Items
            Me.cmbAdd.Items.Add(str)
            Me.cmbtadd.Items.Add(str)
        Next

        Dim ic As New Icon(My.Resources.Save, 3, 3)
        bsave.Image = ic.ToBitmap

        Dim icH As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = icH.ToBitmap

    End Sub

    Private Sub fCustome_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is kept as text in X and Y. sys being disabled marks a drag in progress
        ' for MouseUp.
        X.Text = (e.Location.X)
        Y.Text = (e.Location.Y)
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fCustome_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The window moves by how far the pointer travelled between press and release. For
            ' example, a press at (10, 20) and a release at (40, 25) moves it 30 right and 5 down.
            ' The text is converted back to numbers implicitly.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bblank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bblank.Click
        cmbAdd.Text = "about:blank"
        rbHome.Checked = True
    End Sub

    Private Sub bdefURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bdefURL.Click
        cmbAdd.Text = "http://homepage.example"
        rbHome.Checked = True

    End Sub

    Friend Sub bcurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcurrent.Click
        cmbAdd.Text = fMain.cmbAdd.Text
        rbHome.Checked = True

    End Sub

    Private Sub btcurr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcurr.Click
        cmbtadd.Text = fMain.cmbAdd.Text
        rbtabCustom.Checked = True
    End Sub

    Private Sub btbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btbrowse.Click
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then
            cmbtadd.Text = OpenD.FileName
        End If
    End Sub

    Private Sub cmbAdd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdd.SelectedIndexChanged

    End Sub

    Private Sub cmbAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdd.TextChanged

    End Sub

    Private Sub cmbtab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtadd.SelectedIndexChanged

    End Sub

    Private Sub cmbtab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtadd.TextChanged

    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        Call bclose_Click(sender, e)
    End Sub

    Private Sub bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsave.Click
        ' With the last-URL option, the Home value is left as it was and only the flag changes.
        ' Otherwise the typed address becomes the new home.
        If rblast.Checked = True Then
            My.Settings.lastURL = True
        Else
            My.Settings.lastURL = False
            My.Settings.Home = cmbAdd.Text
        End If

        ' tabURL is written only for the custom tab type, so choosing system or blank keeps the
        ' earlier custom address.
        If rbtabCustom.Checked = True Then
            My.Settings.TabType = 0
            My.Settings.tabURL = cmbtadd.Text
        ElseIf rbtabSystem.Checked = True Then
            My.Settings.TabType = 1
        Else
            My.Settings.TabType = 2
        End If


        My.Settings.sound = chksound.Checked
        ' The settings are persisted before fMain is called and the form closes.
        My.Settings.Save()

        Call fMain.bHis_Click(sender, e)
        Call bclose_Click(sender, e)
    End Sub

    Private Sub rblast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rblast.CheckedChanged
        ' While the last-URL option is checked, every home-address control is disabled, because
        ' bsave_Click ignores that address in this case.
        If rblast.Checked = True Then
            cmbAdd.Enabled = False
            bblank.Enabled = False
            bcurrent.Enabled = False
            bdefURL.Enabled = False
        Else
            cmbAdd.Enabled = True
            bblank.Enabled = True
            bcurrent.Enabled = True
            bdefURL.Enabled = True
        End If
    End Sub

    Private Sub rbtabCustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtabCustom.CheckedChanged
        ' The tab address box, browse button and current-page button are usable only when the
        ' custom tab type is chosen.
        If rbtabCustom.Checked = True Then
            cmbtadd.Enabled = True
            btbrowse.Enabled = True
            btcurr.Enabled = True
        Else
            cmbtadd.Enabled = False
            btbrowse.Enabled = False
            btcurr.Enabled = False
        End If
    End Sub

    Private Sub bDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDefault.Click
        ' Restoring the defaults only changes the controls; nothing is stored until Save is
        ' pressed.
        rbHome.Checked = True
        cmbAdd.Text = "http://homepage.example"
        rbtabSystem.Checked = True
        chksound.Checked = False
    End Sub

    Private Sub BDelHis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelHis.Click
        ' The history is cleared and saved immediately, even if the dialog is later cancelled. The
        ' main address box's autocomplete list is emptied as well.
        My.Settings.HistoryList.Clear()
        fMain.cmbAdd.AutoCompleteCustomSource.Clear()
        My.Settings.Save()
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' When the help program is absent, nothing happens and no message is shown.
        If My.Computer.FileSystem.FileExists(fMain.currpath + "\Help Desk\Help.exe") Then
            Shell(fMain.currpath + "\Help Desk\Help.exe /Customize", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
