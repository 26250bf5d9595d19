' Shows text taken from the web page in the main window's selected tab and lets the user copy it.
' On load the dialog titles itself from the page's document title. Two buttons fill tBody with the
' focused element's outer text or outer HTML, and the copy and select-all buttons then work on
' tBody. The form is dragged by its body: MouseDown stores the press point in X and Y and disables
' sys, and MouseUp moves the form and re-enables sys.
Option Explicit On
Public Class fText

    ''' <summary>
    ''' KeyPreview is on, so F1 pressed anywhere in the dialog launches help.
    ''' </summary>
    Private Sub fText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then bhelp_Click(sender, e)
    End Sub

    Private Sub fText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each control on the selected tab is read as a WebBrowser, so the title comes from the
        ' last one enumerated.
        For Each wb As WebBrowser In fMain.TabC.SelectedTab.Controls
            lTitle.Text = "Body text : " + wb.Document.Title
        Next

        ' The Icon constructor picks the image in the resource whose size is closest to 3x3, which
        ' is then turned into a button bitmap.
        Dim ima As New Icon(My.Resources.OK, 3, 3)
        bOk.Image() = ima.ToBitmap
        Bcopy.Image() = fMain.CopyToolStripMenuItem.Image
        Dim imah As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image() = imah.ToBitmap
    End Sub

    Private Sub fText_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' A disabled sys marks a drag in progress, and MouseUp acts on the release only while it
        ' stays disabled.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fText_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The form moves by the release point minus the press point. For example, a press at
            ' (10,20) and a release at (40,25) move it 30 right and 5 down.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub Bcopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bcopy.Click
        Try
            ' SetText throws when nothing is selected, because the text is empty. The empty Catch
            ' ignores that, so the clipboard is left unchanged.
            My.Computer.Clipboard.SetText(tBody.SelectedText)
        Catch ex As Exception

        End Try
        tBody.Focus()
    End Sub

    Private Sub bSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSelectAll.Click
        tBody.SelectAll()
        tBody.Focus()
    End Sub

    Private Sub BGetBody_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BGetBody.Click
        For Each wb As WebBrowser In fMain.TabC.SelectedTab.Controls
            ' ActiveElement is the element with focus in the page, so the result may be less than
            ' the whole body.
            tBody.Text = wb.Document.ActiveElement.OuterText
        Next
        tBody.Focus()
    End Sub

    Private Sub bHTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHTML.Click
        For Each wb As WebBrowser In fMain.TabC.SelectedTab.Controls
            tBody.Text = wb.Document.ActiveElement.OuterHtml
        Next
        tBody.Focus()
    End Sub

    Private Sub tBody_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBody.TextChanged

    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            ' The help program gets the /BodyText switch. If the file is missing, nothing happens.
            Call Shell(fMain.currpath & "\Help Desk\Help.exe /BodyText", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
