''' <summary>
''' Shows a use counter out of 15 with a progress bar, and lets the user either continue by counting
''' one more use or activate by typing five numbers derived from four random numbers. Both
''' continuing and activating clear fMain.quite before closing, while the close and cancel buttons
''' set it and end the process. A reset and a successful activation each write a single marker
''' character into a file under My Documents. The form is moved by pressing and releasing the mouse
''' on it.
''' </summary>
Public Class fReg
    Dim use As Integer = 0
    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Sets the flag before End terminates the whole process.
        fMain.quite = True

        End
    End Sub

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        Shell("C:\Program Files\BRILELIN BP\Alrotro WebPlaza Components/WebPlaza.exe", AppWinStyle.NormalFocus)
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the count to 10 and overwrites the marker file with "0".
        My.Settings.Reg = 10
        Dim strLocalDbFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro/WebPlaza.sni"
        My.Computer.FileSystem.WriteAllText(strLocalDbFile, "0", False)
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TabC.SelectedIndex = 1

    End Sub

    Private Sub fReg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        use = My.Settings.Reg
        ' The bar width scales with the count: with ProBack 300 pixels wide and use 6, Pro gets
        ' 300/15*6 = 120. The bar turns red above 10, and saving is disabled from 15 on.
        Pro.Width = (ProBack.Width / 15) * (use)
        lPre.Text = use & " of 15"

        If use > 10 Then
            Pro.BackColor = Color.Red
        End If

        If use > 14 Then
            bsave.Enabled = False
        End If
        ' Fills the random numbers on open so an activation check always has inputs.
        bGenerate_Click(sender, e)
    End Sub

    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' X and Y hold the press point, and sys being disabled marks that a drag is in progress.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Moves the form by the offset between press and release, so pressing at 10 and
            ' releasing at 60 shifts it 50 pixels right.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsave.Click
        ' Counts one more use before closing, so the next open shows a higher count.
        My.Settings.Reg = My.Settings.Reg + 1
        My.Settings.Save()
        fMain.quite = False
        Me.Close()
    End Sub

    Private Sub bGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGenerate.Click
        Dim a As New Random
        r1.Text = a.Next(20000, 99999)
        r2.Text = a.Next(20000, 99999)
        r3.Text = a.Next(20000, 99999)
        r4.Text = a.Next(20000, 99999)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each expected value is a fixed fraction of a random number; an r1 of 40000 gives an a4
        ' of 25000 and an a5 of 30000.
        a4.Text = CDbl(r1.Text) / 8 * 5
        a3.Text = CDbl(r2.Text) / 18 * 17
        a2.Text = CDbl(r3.Text) / 28 * 19
        a1.Text = CDbl(r4.Text) / 38 * 30
        a5.Text = CDbl(r1.Text) / 4 * 3


        ' The comparison is on text, so any fractional digits of the Double results must be typed
        ' exactly.
        If a1.Text = s1.Text And a2.Text = s2.Text And a3.Text = s3.Text And a4.Text = s4.Text And a5.Text = s5.Text Then
            Dim strLocalDbFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "/Alrotro/WebPlaza.sni"
            My.Computer.FileSystem.WriteAllText(strLocalDbFile, "a", False)
            MsgBox("Thank you for activating the product", vbInformation, "Prodct activation")
            fMain.quite = False
            Me.Close()

        Else
            MsgBox("Please enter the valid activation number", MsgBoxStyle.Exclamation, "Activation")
            s1.Focus()
        End If
    End Sub
End Class
