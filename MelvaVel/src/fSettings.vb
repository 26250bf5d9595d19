''' <summary>
''' Lets the user view and change the browser's stored settings. Load copies each setting into its
''' control, the colour buttons collect new colours, and only Save writes everything back to
''' My.Settings, stores it and closes; Cancel and Close just close the form. F1 and the help button
''' both open the help viewer on its Settings page. The window can be dragged by any free spot:
''' MouseDown stores the press point and MouseUp moves the form by the distance travelled.
''' </summary>
Public Class fSettings

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub fSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' The key arguments are passed on, but bhelp_Click never reads them.
            Call bhelp_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored values of the settings that fMain_Load applies at start-up. Each colour is
    ''' held as the back colour of its button until Save.
    ''' </summary>
    Private Sub fSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TabPos 0 top, 1 bottom, 2 left, 3 right: the same order as the items of cmbTabPos.
        If My.Settings.TabPos >= 0 And My.Settings.TabPos <= 3 Then
            cmbTabPos.SelectedIndex = My.Settings.TabPos
        End If
        chkTitle.Checked = My.Settings.ShwTitle
        chkZone.Checked = My.Settings.ShwZone
        chkStatus.Checked = My.Settings.ShwStatus
        bTColour.BackColor = My.Settings.TColur
        bZColour.BackColor = My.Settings.ZColour
        bSColour.BackColor = My.Settings.Scolour
        ' NumericUpDown.Value throws if it is given a value outside Minimum..Maximum, so the
        ' stored value is clamped first. For example, a stored 0 with a minimum of 1 shows as 1.
        nUpdate.Value = Math.Min(Math.Max(My.Settings.Update, nUpdate.Minimum), nUpdate.Maximum)
        chkFull.Checked = My.Settings.FullS

        ' Asking for a 3×3 icon picks the smallest image in the icon resource.
        Dim ic As New Icon(My.Resources.Save, 3, 3)
        bsave.Image = ic.ToBitmap

        Dim icH As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = icH.ToBitmap
    End Sub

    Private Sub fSettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = (e.Location.X)
        Y.Text = (e.Location.Y)
        ' Setting sys.Enabled to False marks a drag in progress, and MouseUp acts only while it is
        ' False.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fSettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The stored coordinates are read back from text. Pressing at (10,5) and releasing at
            ' (40,25) moves the form 30 right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTColour.Click, bZColour.Click, bSColour.Click
        ' The dialog opens on the button's current colour. Cancelling leaves the button unchanged.
        ColorD.Color = CType(sender, Button).BackColor
        If ColorD.ShowDialog = Windows.Forms.DialogResult.OK Then
            CType(sender, Button).BackColor = ColorD.Color
        End If
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        Call bclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Stores the edits; the main window applies them in fMain_Load at its next start.
    ''' </summary>
    Private Sub bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsave.Click
        ' SelectedIndex is -1 when Load found a TabPos outside 0..3, and in that case the old
        ' value is kept.
        If cmbTabPos.SelectedIndex >= 0 Then
            My.Settings.TabPos = cmbTabPos.SelectedIndex
        End If
        My.Settings.ShwTitle = chkTitle.Checked
        My.Settings.ShwZone = chkZone.Checked
        My.Settings.ShwStatus = chkStatus.Checked
        My.Settings.TColur = bTColour.BackColor
        My.Settings.ZColour = bZColour.BackColor
        My.Settings.Scolour = bSColour.BackColor
        My.Settings.Update = nUpdate.Value
        My.Settings.FullS = chkFull.Checked
        ' Save raises SettingsSaving, whose handler reassigns every setting before the values are
        ' written.
        My.Settings.Save()

        Call bclose_Click(sender, e)
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' If the help viewer is missing, nothing happens.
        If My.Computer.FileSystem.FileExists(fMain.currpath + "\Help Desk\Help.exe") Then
            Shell(fMain.currpath + "\Help Desk\Help.exe /Settings", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
