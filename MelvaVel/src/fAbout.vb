Public Class fAbout

  Private Sub BSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
    ' WorkingSet is in bytes, and each branch divides by its unit and keeps at most five
    ' characters of the number, e.g. 3,500,000 bytes gives 3.337860107421875, shown as ": 3.337
    ' MB".
    Dim Size As Double = My.Application.Info.WorkingSet
    If (Size < 1024) Then
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes" Else lSize.Text = ": " & lSize.Text & " Bytes"
    ElseIf (Size < 1048576) Then
      Size = Size / 1024
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB" Else lSize.Text = ": " & lSize.Text & " KB"
    ElseIf (Size < 1073741824) Then
      Size = Size / 1048576
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB" Else lSize.Text = ": " & lSize.Text & " MB"
    Else
      Size = Size / 1073741824
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then
        ' The five-character cut applies only while the decimal point is within the first five
        ' characters; under a culture with a comma separator IndexOf returns -1, which also takes
        ' this branch.
        If (lSize.Text.IndexOf(".") < 5) Then
          lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
        Else
          ' Here the whole integer part is kept and only the fraction is dropped.
          lSize.Text = ": " & lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
        End If
      Else
        lSize.Text = ": " & lSize.Text & " GB"
      End If
    End If
  End Sub

  Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
    Me.Close()
  End Sub

  Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
    ' The close button behaves the same as the OK button.
    bOk_Click(sender, e)
  End Sub

  Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
    ' Each tick refreshes the working-set readout as if the size button had been clicked.
    BSize_Click(sender, e)
  End Sub

  Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    lDes.Text = My.Application.Info.Description
    lProduct.Text = ": " & My.Application.Info.ProductName
    lVersion.Text = ": " & My.Application.Info.Version.ToString
    lcopyright.Text = My.Application.Info.Copyright
    ' Uses the same scaling and five-character cut as BSize_Click, e.g. 5,000 bytes becomes ":
    ' 4.882 KB".
    Dim Size As Double = My.Application.Info.WorkingSet
    If (Size < 1024) Then
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes" Else lSize.Text = ": " & lSize.Text & " Bytes"
    ElseIf (Size < 1048576) Then
      Size = Size / 1024
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB" Else lSize.Text = ": " & lSize.Text & " KB"
    ElseIf (Size < 1073741824) Then
      Size = Size / 1048576
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB" Else lSize.Text = ": " & lSize.Text & " MB"
    Else
      Size = Size / 1073741824
      lSize.Text = Size.ToString
      If (lSize.Text.Length > 5) Then
        If (lSize.Text.IndexOf(".") < 5) Then
          lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
        Else
          lSize.Text = ": " & lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
        End If
      Else
        lSize.Text = ": " & lSize.Text & " GB"
      End If
    End If
    Dim Icono As Icon = System.Drawing.Icon.ExtractAssociatedIcon(Application.ExecutablePath)
    pIcon.BackgroundImage = Icono.ToBitmap
    ' ToBitmap returns a new Bitmap, so the icon can be disposed once the image is assigned.
    Icono.Dispose()
    ' Takes the image from the OK resource icon whose size is closest to 3 by 3 pixels.
    Dim s As Icon = New System.Drawing.Icon(My.Resources.OK, 3, 3)
    bOk.Image = s.ToBitmap
    s.Dispose()
  End Sub

  Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
    X.Text = e.Location.X
    Y.Text = e.Location.Y
    ' Clearing sys.Enabled marks a drag as pending, and MouseUp moves the form only while it is
    ' false.
    sys.Enabled = False
    Me.Cursor = Cursors.SizeAll
  End Sub

  Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
    If sys.Enabled = False Then
      Me.Cursor = Cursors.Arrow
      ' Moves the form by the offset between press and release, e.g. a press at (10, 20) and
      ' release at (60, 25) moves it 50 right and 5 down.
      Me.Left = Me.Left + (e.Location.X - CDbl(X.Text))
      Me.Top = Me.Top + (e.Location.Y - CDbl(Y.Text))
      sys.Enabled = True
    End If
  End Sub
End Class
