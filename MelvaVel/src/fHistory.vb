''' <summary>
''' Lets the user view and edit the saved URL history in My.Settings.HistoryList through the ListB
''' list box. Adding, editing and removing change only ListB until Bsave copies the list back into
''' the settings, saves them and rebuilds fMain's address autocomplete, so closing or cancelling
''' discards the edits. Adding and editing go through the fAddText dialog, which reports back by
''' setting accepted and MyURL on this form. Browse opens a new tab in fMain and navigates it to the
''' selected entry, and the form can be dragged by pressing and releasing the mouse on it.
''' </summary>
Public Class fHistory
    'Handles at Keydown event
    Private Sub fHistory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 opens the same help as the help button.
        If e.KeyCode = Keys.F1 Then
            bhelp_Click(sender, e)
        End If
    End Sub

    'Handles at Load event of fHistory. Used to load images of status buttons, and loads History list.
    Private Sub fHistory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ListB is filled from the saved history before the button icons are set.
        bLoad_Click(sender, e)
        ' Each icon resource is loaded at the size closest to 3 by 3 and converted to a bitmap for
        ' its button.
        Dim myIcon1 As New Icon(My.Resources.Save, 3, 3)
        Bsave.Image = myIcon1.ToBitmap
        Dim myIcon2 As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = myIcon2.ToBitmap

        Dim myIcon3 As New Icon(My.Resources.add, 3, 3)
        bAdd.Image = myIcon3.ToBitmap
        Dim myIcon4 As New Icon(My.Resources.Edit, 3, 3)
        bEdit.Image = myIcon4.ToBitmap
        Dim myIcon5 As New Icon(My.Resources.remove, 3, 3)
        bDel.Image = myIcon5.ToBitmap
        Dim myIcon6 As New Icon(My.Resources.forward, 3, 3)
        bBrowse.Image = myIcon6.ToBitmap
    End Sub

    'Handles the form with left-mouse down to move around screen.
    Private Sub fHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is kept as text in X and Y, and disabling sys marks that a drag is in
        ' progress.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub
    'Handles the form with left-mouse up to move around screen.
    Private Sub fHistory_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' The form moves by the distance between the press and release points. For example,
        ' pressing at X=10 and releasing at X=50 moves it 40 pixels right.
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoad.Click
        ListB.Items.Clear()
        For Each h As String In My.Settings.HistoryList
            ListB.Items.Add(h)
        Next
    End Sub

    Private Sub BDelHis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelHis.Click

        ' Wipes the history, the autocomplete and the list, and saves at once without asking.
        My.Settings.HistoryList.Clear()
        fMain.cmbAdd.AutoCompleteCustomSource.Clear()
        ListB.Items.Clear()
        My.Settings.Save()

    End Sub

    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' The saved list is replaced with the contents of ListB, in display order.
        My.Settings.HistoryList.Clear()
        Dim s As String
        For Each s In ListB.Items
            My.Settings.HistoryList.Add(s)
        Next
        My.Settings.Save()
        fMain.bHis_Click(sender, e)
        fMain.cmbAdd.AutoCompleteCustomSource.Clear()
        Dim h As String
        For Each h In My.Settings.HistoryList
            fMain.cmbAdd.AutoCompleteCustomSource.Add(h)
        Next

        bclose_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        bclose_Click(sender, e)
    End Sub

    Friend accepted As Boolean = False
    Friend MyURL As String
    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        ' accepted is reset so that a true value left from an earlier dialog cannot add an entry.
        accepted = False
        ' Disposing the default instance makes the next use create a fresh dialog with empty
        ' fields.
        fAddText.Dispose()
        fAddText.lTitle.Text = "Add a URL"

        fAddText.ShowDialog()
        If accepted = True Then
            ListB.Items.Add(MyURL)
            accepted = False
        End If
    End Sub

    Private Sub BEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEdit.Click
        Dim pos As Integer
        ' Editing needs a selected entry.
        If ListB.SelectedItem = Nothing Then
            MsgBox("Select a URL to edit", MsgBoxStyle.Exclamation, "Edit A URL")
            Exit Sub
        End If
        accepted = False
        fAddText.Dispose()
        fAddText.lTitle.Text = "Edit URL"
        fAddText.tURL.Text = ListB.SelectedItem
        fAddText.tURL.SelectAll()
        fAddText.ShowDialog()
        If accepted = True Then
            ' Removing and then inserting at the same index keeps the edited URL in place. For
            ' example, an entry at index 2 stays at index 2.
            pos = ListB.SelectedIndex
            ListB.Items.RemoveAt(pos)
            ListB.Items.Insert(pos, MyURL)
            accepted = False
        End If

    End Sub

    Private Sub bRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDel.Click
        Dim pos As Integer
        ' If nothing is selected, the click does nothing.
        If ListB.SelectedItem <> Nothing Then
            pos = ListB.SelectedIndex
            ListB.Items.RemoveAt(pos)
        End If
    End Sub

    Private Sub bBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBrowse.Click
        If ListB.SelectedItem <> Nothing Then
            fMain.NewT_Click(sender, e)
            For Each mybrowser As WebBrowser In fMain.TabC.SelectedTab.Controls
                mybrowser.Navigate(ListB.SelectedItem)
                Me.Close()
            Next
        End If
    End Sub

    Private Sub ListB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListB.MouseDoubleClick
        ' Double-clicking an entry browses to it.
        bBrowse_Click(sender, e)
    End Sub

    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
    End Sub

    'Runs help file.
    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' Help runs only if Help.exe exists under fMain.currpath; otherwise nothing happens. The
        ' /History argument is passed to it.
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") = True Then
            Shell(fMain.currpath & "\Help Desk\Help.exe /History", AppWinStyle.NormalFocus)

        End If
    End Sub


End Class
