''' <summary>
''' Offers three choices for the stored history: open the history window, wipe the saved history
''' list, or just close. It also launches an external help program. The form is moved by hand:
''' MouseDown stores the press point in the X and Y labels and disables sys as a drag flag, then
''' MouseUp shifts the form by the offset and re-enables sys.
''' </summary>
Public Class fHystoryMsg

    Private Sub fHystoryMsg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 reuses the help button's launch path.
        If e.KeyCode = Windows.Forms.Keys.F1 Then
            bhelp_Click(sender, e)
        End If
    End Sub

    Private Sub fHystoryMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = c.ToBitmap
        ' ToBitmap makes a separate bitmap, so the icon can be freed here.
        c.Dispose()
    End Sub

    Private Sub fHystoryMsg_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fHystoryMsg_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Label text converts implicitly to numbers; pressing at X=10 and releasing at X=40
            ' moves the form 30 pixels right.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        fHistory.ShowDialog()
        ' Once the modal history window returns, this dialog closes too.
        bclose_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.MySettings.Default.HistoryList.Clear()
        fMain.cmbAdd.AutoCompleteCustomSource.Clear()
        fMain.cmbAdd.Items.Clear()
        ' Saving persists the emptied list so the clear survives a restart.
        My.MySettings.Default.Save()
        bclose_Click(sender, e)
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        ' If Help.exe is absent, the click does nothing.
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            Shell(fMain.currpath & "\Help Desk\Help.exe /HistoryMsg", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
