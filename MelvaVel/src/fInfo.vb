''' <summary>
''' Shows facts about the page in the WebBrowser on the selected tab of fMain.TabC and lets the form
''' be dragged from its body. Load fills the labels once; a mouse press stores the grab point in the
''' X and Y labels and disables sys, and the release uses both to move the form. Both buttons close
''' the form.
''' </summary>
Public Class fInfo
    Private Sub fInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '//FENSTER ELEMENTE ZUWEISEN
        For Each tC As Windows.Forms.WebBrowser In fMain.TabC.SelectedTab.Controls
            lTitle.Text = tC.Document.Title
            lURL.Text = tC.Document.Url.ToString
            ' Dividing by 1024 yields a Double that is turned into text in the current culture, so
            ' an exact 2048 bytes gives "2", which has no separator to trim.
            lPSize.Text = tC.DocumentStream.Length / 1024
            Try
                Dim tI As Integer = lPSize.Text.IndexOf(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)
                If tI >= 0 Then
                    ' Keeps two digits after the culture's decimal separator, e.g. 12345 / 1024 =
                    ' 12.0556640625 gives "12.05"; with fewer digits Remove throws and the catch
                    ' leaves the text as is.
                    lPSize.Text = lPSize.Text.Remove(tI + 3, lPSize.Text.Length - (tI + 3))
                End If
            Catch ex As Exception
            End Try
            lPSize.Text = lPSize.Text & " KB"
            ldocType.Text = tC.DocumentType.ToString
            lencrypt.Text = tC.EncryptionLevel.ToString

            '//DOM NUTZEN => DEVELOPPERTOOLS, Internet Explorer beinhaltet eine Klasse zum untersuchen von Seitebntexten
            lEncode.Text = tC.Document.ActiveElement.Document.Encoding.ToString
            lImages.Text = tC.Document.ActiveElement.Document.Images.Count
            lChar.Text = tC.Document.ActiveElement.InnerText.Length
        Next
        '//ICON FÜR OK-BUTTON
        Dim tmpicoOk As New Icon(My.Resources.OK, 3, 3)
        bOk.Image = tmpicoOk.ToBitmap
    End Sub

    Private Sub fInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The grab point is kept as label text, and sys being disabled marks that a drag is under
        ' way.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Release minus press is added to the form's position, so pressing at 10,10 and
            ' releasing at 50,30 moves the form 40 right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub
    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub
    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' OK reuses the close handler.
        bclose_Click(sender, e)
    End Sub
End Class
