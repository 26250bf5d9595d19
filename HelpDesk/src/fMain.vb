''' <summary>
''' A help viewer that shows .htm pages from the program's own folder in the web browser control. A
''' page is chosen by a command-line switch at startup, by a node in TreeV, or by a result of the
''' text search on the second tab. The title-bar buttons minimise, maximise or close the window.
''' Dragging the form or bResize moves or resizes the window through paired MouseDown and MouseUp
''' handlers. These handlers share state: the press point is kept in the X and Y controls, and
''' sys.Enabled is cleared to mark a drag in progress.
''' </summary>
Public Class fMain
    ''' <summary>
    ''' Folder holding the executable; every local page path is built by appending a file name to
    ''' it.
    ''' </summary>
    Dim currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'navigation buttons icon
        BBack.BackgroundImage = My.Resources.back.ToBitmap
        BForward.BackgroundImage = My.Resources.forward.ToBitmap
        BRefresh.BackgroundImage = My.Resources.brefresh.ToBitmap

        ' The welcome page loads first; a matching switch then issues a later navigation, while
        ' /Search only changes the tab.
        web.Navigate(currPath + "\welcome.htm")

        'Command line args
        For Each arg As String In My.Application.CommandLineArgs
            ' Matches are exact and case-sensitive, unknown arguments are ignored, and /HistoryMsg
            ' opens the same page as /History.
            If arg = "/Main" Then
                web.Navigate(currPath + "\MainWindow.htm")
            ElseIf arg = "/Search" Then
                tabC.SelectedIndex = 1
            ElseIf arg = "/Customize" Then
                web.Navigate(currPath + "\Customize.htm")
            ElseIf arg = "/History" Then
                web.Navigate(currPath + "\History.htm")
            ElseIf arg = "/HistoryMsg" Then
                web.Navigate(currPath + "\History.htm")
            ElseIf arg = "/Settings" Then
                web.Navigate(currPath + "\Settings.htm")
            ElseIf arg = "/Tabs" Then
                web.Navigate(currPath + "\TabSummary.htm")
            ElseIf arg = "/BodyText" Then
                web.Navigate(currPath + "\BodyText.htm")
            ElseIf arg = "/WhatsNew" Then
                web.Navigate(currPath + "\WhatsNew.htm")
            End If
        Next

    End Sub

#Region "Mousemove"
    ''' <summary>
    ''' The press point is kept as text so MouseUp can compute the offset; disabling sys marks the
    ''' drag as started.
    ''' </summary>
    Private Sub fMain_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The move is applied once at release: pressed at (10,5) and released at (60,25), the
            ' form shifts 50 right and 20 down.
            Me.Left += e.Location.X - CDbl(X.Text)
            Me.Top += e.Location.Y - CDbl(Y.Text)
            sys.Enabled = True
        End If
    End Sub
#End Region

#Region "title bar"
    Private Sub bclose_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub bclose_Click_1(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub bmax_Click(sender As Object, e As EventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else : Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub bmin_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

#Region "Buttons"
    Private Sub BBack_Click(sender As Object, e As EventArgs) Handles BBack.Click
        ' Each navigation button hands focus back to the browser after acting.
        web.GoBack()
        web.Focus()
    End Sub
    Private Sub BForward_Click(sender As Object, e As EventArgs) Handles BForward.Click
        web.GoForward()
        web.Focus()
    End Sub
    Private Sub BRefresh_Click(sender As Object, e As EventArgs) Handles BRefresh.Click
        web.Refresh()
        web.Focus()
    End Sub
#End Region

    Private Sub TreeV_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeV.AfterSelect
        Try
            ' Tag holds a file name relative to currPath; a node whose Tag is Nothing makes
            ' ToString throw, and the Catch lets such nodes navigate nowhere locally.
            web.Navigate(currPath + "\" + TreeV.SelectedNode.Tag.ToString)
        Catch ex As Exception
        End Try

        ' Checked after the Tag navigation, so these two node texts end on an online page instead.
        If TreeV.SelectedNode.Text = "Updates" Then
            web.Navigate("http://webplaza-updates.example/webplaza.php")
        ElseIf TreeV.SelectedNode.Text = "Online" Then
            web.Navigate("http://webplaza-updates.example/")
        End If
    End Sub

    Private Sub bclose_Click_2(sender As Object, e As EventArgs) Handles bclose.Click
        End
    End Sub

    Private Sub bMin_Click_1(sender As Object, e As EventArgs) Handles bMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub bMax_Click_1(sender As Object, e As EventArgs) Handles bMax.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else : Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub bResize_Click(sender As Object, e As EventArgs) Handles bResize.Click
    End Sub

    ''' <summary>
    ''' Same press-point and sys flag pattern as the form drag, but the offset feeds the size
    ''' instead of the position.
    ''' </summary>
    Private Sub bResize_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
    End Sub

    Private Sub bResize_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseUp
        If sys.Enabled = False Then
            ' Pressed at (3,3) and released at (43,13), the window grows 40 wider and 10 taller.
            Me.Width += e.Location.X - CDbl(X.Text)
            Me.Height += e.Location.Y - CDbl(Y.Text)
            sys.Enabled = True
        End If
    End Sub

#Region "Search"
    Private Sub tFind_TextChanged(sender As Object, e As EventArgs) Handles tFind.TextChanged
        ' Empty text counts as Nothing here, so an empty box disables search and removes it as the
        ' Enter-key default.
        If tFind.Text <> Nothing Then
            bSearch.Enabled = True
            AcceptButton = bSearch
        Else
            bSearch.Enabled = False
            AcceptButton = Nothing
        End If
    End Sub
    Private Sub bSearch_Click(sender As Object, e As EventArgs) Handles bSearch.Click
        ListB.Items.Clear()
        ListB.Enabled = True
        ' Only .htm files directly in the folder are scanned, and both page and query are
        ' lowercased for a case-insensitive substring match.
        For Each pagePath As String In My.Computer.FileSystem.GetFiles( _
                                        currPath, _
                                        FileIO.SearchOption.SearchTopLevelOnly, "*.htm")
            Dim content As String = My.Computer.FileSystem.ReadAllText(pagePath).ToLower
            If content.Contains(tFind.Text.ToLower) Then
                Dim fileName As String = My.Computer.FileSystem.GetFileInfo(pagePath).Name
                ' Drops the four-character ".htm" ending, turning "Settings.htm" into "Settings";
                ' the selection handler appends it again.
                fileName = fileName.Remove(fileName.Length - 4, 4)
                ListB.Items.Add(fileName)
            End If
        Next
        ' The placeholder goes into a disabled list, so it cannot be picked as a page.
        If ListB.Items.Count = 0 Then
            ListB.Enabled = False
            ListB.Items.Add("No results found")
        End If
    End Sub
    Private Sub ListB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListB.SelectedIndexChanged
        ' Clearing the list for a new search leaves no item selected, and the page stays.
        If ListB.SelectedItem IsNot Nothing Then web.Navigate(currPath + "/" + ListB.SelectedItem + ".htm")
    End Sub
    Private Sub tabC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabC.SelectedIndexChanged
        ' Index 1 is the search tab, the same one /Search selects, so typing can start at once.
        If tabC.SelectedIndex = 1 Then tFind.Focus()
    End Sub
#End Region

End Class
