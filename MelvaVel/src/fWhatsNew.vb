''' <summary>
''' Shows the WhatsNew.htm page from the executable's folder in the browser control w, and lets the
''' user change the WhtsNew setting through chkNew, which is saved only when OK is pressed. The form
''' can be dragged by its body: the press point is kept in the Text of X and Y, and sys stays
''' disabled while a drag is under way until the mouse is released. F1 or the help button starts the
''' external help program at its WhatsNew topic when that program exists.
''' </summary>
Public Class fWhatsNew

    Private Sub fWhatsNew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'accept help box
        If e.KeyCode = Keys.F1 Then bhelp_Click(sender, e)
    End Sub

    Private Sub fWhatsNew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkNew.Checked = My.Settings.WhtsNew
        Dim txtfilepath As String

        txtfilepath = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
        w.Navigate(txtfilepath & "\WhatsNew.htm")

        Dim IcoOK As New Icon(My.Resources.OK, 3, 3)
        bOk.Image = IcoOK.ToBitmap

        Dim icohelp As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = icohelp.ToBitmap

        Breload_Click(sender, e)

    End Sub
#Region "Moving the form"
    Private Sub fWhatsNew_MouseDown(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fWhatsNew_MouseUp(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Text is converted to a number here, so pressing at X 10 and releasing at X 60 moves
            ' the form 50 pixels right.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub
#End Region

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' Closing through bclose instead leaves the stored setting unchanged.
        My.Settings.WhtsNew = chkNew.Checked
        My.Settings.Save()
        bclose_Click(sender, e)
    End Sub
    Private Sub Breload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReload.Click
        Dim txtfilepath As String

        txtfilepath = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
        w.Navigate(txtfilepath & "\WhatsNew.htm")

    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click

        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            ' Wait is False, so this returns at once and the form does not block while help runs.
            Shell(fMain.currpath & "\Help Desk\Help.exe /WhatsNew", AppWinStyle.NormalFocus, False, -1)
        End If

    End Sub
End Class
