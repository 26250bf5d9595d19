''' <summary>
''' Dialog that passes a typed URL to fHistory and lets the user move the window by dragging its
''' surface; OK copies tURL's text to fHistory.MyURL and sets fHistory.accepted before closing,
''' while cancel and close leave both untouched.
''' </summary>
Public Class fAddText

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        fHistory.MyURL = tURL.Text
        fHistory.accepted = True
        bclose_Click(sender, e)
    End Sub

    Private Sub fAddText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmpIcon As New Icon(My.Resources.OK, 3, 3)
        bOk.Image = tmpIcon.ToBitmap
        tmpIcon.Dispose()
    End Sub

    Private Sub fAddText_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The press point is kept in the X and Y text, and sys is disabled to mark a drag that
        ' MouseUp checks.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
    End Sub

    Private Sub fAddText_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
            ' Shifts the form by the pointer's offset from the press point: pressing at (10,20)
            ' and releasing at (50,25) moves it 40 right and 5 down.
            Me.Left = CInt(Me.Left + (e.Location.X - CDbl(X.Text)))
            Me.Top = CInt(Me.Top + (e.Location.Y - CDbl(Y.Text)))
            sys.Enabled = True
        End If
    End Sub
End Class
