''' <summary>
''' Shows each web browser hosted in the main form's tab control as a thumbnail button in a flow
''' panel, from which the user can switch to a tab or close it. bLoad_Click rebuilds the thumbnails
''' from fMain.TabC when the form loads. It wires each thumbnail and its small close button to
''' web_select, web_close, web_over and web_leave, which find the matching page through the button's
''' Name, copied from the tab page's Name. The form is moved by recording the press point in X and Y
''' on MouseDown and shifting the form by the difference on MouseUp, with sys disabled in between.
''' </summary>
Public Class fTabs
#Region "Subs for tabs"
    Private Sub web_select(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectTab with a string picks the page by its Name, which matches because each thumbnail
        ' was given its tab page's Name; the chooser then closes.
        fMain.TabC.SelectTab(CType(sender, Button).Name)
        Me.Close()
    End Sub

    Private Sub web_close(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.UseWaitCursor = True
        ' When only one thumbnail holder is left, closing it ends the application through
        ' bex_Click instead of leaving the tab control empty.
        If FlowP.Controls.Count = 1 Then
            bex_Click(sender, e)
        Else
            ' Selecting the page by name first makes SelectedTab point at the page to remove, and
            ' holding it in closed lets it be disposed after removal.
            fMain.TabC.SelectTab(CType(sender, Button).Name)
            Dim closed As TabPage = fMain.TabC.SelectedTab
            fMain.TabC.Controls.Remove(fMain.TabC.SelectedTab)
            closed.Dispose()
            ' The sender sits inside its holder panel, so removing the parent drops both the
            ' thumbnail and its close button, and disposing it frees them.
            Dim holder As Control = CType(sender, Button).Parent
            FlowP.Controls.Remove(CType(sender, Button).Parent)
            holder.Dispose()
        End If
        Me.UseWaitCursor = False
    End Sub

    Private Sub web_over(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With CType(sender, Button)
            ' The highlight is drawn on the holder panel behind the thumbnail, and web_leave
            ' clears it again.
            .Parent.BackgroundImage = My.Resources.Selection
            ToolTip.Active = True
        End With
    End Sub

    Private Sub web_leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With CType(sender, Button)
            .Parent.BackgroundImage = Nothing
        End With
    End Sub
#End Region
#Region "Basic form functions"

    Private Sub fTabs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then bhelp_Click(sender, e)
    End Sub

    Private Sub fTabs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoad_Click(sender, e)
        ' The Icon constructor asks for the image in the resource closest to 3 by 3 pixels before
        ' converting it to a bitmap.
        bex.Image = New Icon(My.Resources.close, 3, 3).ToBitmap
        ToolTip.Active = True
        bhelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap
    End Sub

    Private Sub fTabs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is kept as text in X and Y; MouseUp converts it back to numbers
        ' implicitly.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' Disabling sys marks a drag in progress, and MouseUp moves the form only while it is
        ' disabled.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fTabs_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Pressing at (40, 10) and releasing at (140, 30) moves the form 100 pixels right and
            ' 20 pixels down.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bcan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bcan.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bex.Click
        End
    End Sub
#End Region
#Region "Load tabs"

    ''' <summary>
    ''' Friend, so other forms can call it to refresh the thumbnails.
    ''' </summary>
    Friend Sub bLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoad.Click
        'Clear controls from flow panel
        FlowP.Controls.Clear()
        'Add tabs images to flow pannel
        For Each mtab As TabPage In fMain.TabC.Controls
            ' One holder is built for each control inside a page, and each of those controls is
            ' treated as a WebBrowser.
            For Each page As WebBrowser In mtab.Controls
                'Load new button
                Dim nPanel As New Button

                'Load new button
                Dim newbutt As New Button
                With newbutt
                    .Name = mtab.Name
                    .Left = 15
                    .Top = 22
                    .Width = 150
                    ' Keeps the page's aspect ratio at width 150: an 800 by 600 page gives 112.5,
                    ' which becomes 112 under Visual Basic's round-half-to-even when stored as an
                    ' Integer.
                    .Height = 150 / mtab.Width * mtab.Height
                    ' Pages whose caption is "Loading error !" are described by their browser's
                    ' URL instead of their caption.
                    If mtab.Text = "Loading error !" Then ToolTip.SetToolTip(newbutt, "Switch tab" & vbNewLine & page.Url.ToString) Else ToolTip.SetToolTip(newbutt, "Switch tab" & vbNewLine & mtab.Text)
                    .Cursor = Cursors.Hand
                    .TextAlign = ContentAlignment.TopCenter
                    .FlatStyle = FlatStyle.Popup
                    .BackColor = Color.Honeydew
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .BackgroundImage = mtab.BackgroundImage
                    AddHandler newbutt.Click, AddressOf web_select
                    AddHandler newbutt.MouseHover, AddressOf web_over
                    AddHandler newbutt.MouseLeave, AddressOf web_leave
                End With

                'Load close button
                Dim newclose As New Button
                With newclose
                    .Name = mtab.Name
                    .Width = 13
                    .Height = 13
                    .Cursor = Cursors.Hand
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .FlatStyle = FlatStyle.Flat
                    .FlatAppearance.BorderSize = 0
                    .FlatAppearance.MouseOverBackColor = Color.Honeydew
                    .BackColor = Color.Transparent
                    .Top = 3
                    If mtab.Text = "Loading error !" Then ToolTip.SetToolTip(newclose, "Close tab" & vbNewLine & page.Url.ToString) Else ToolTip.SetToolTip(newclose, "Close tab" & vbNewLine & mtab.Text)
                    AddHandler newclose.Click, AddressOf web_close
                    Dim closeIcon As Icon = My.Resources.close
                    .BackgroundImage = closeIcon.ToBitmap
                End With

                'Caption text of the tab
                Dim tool As String
                'Load nPanel
                With nPanel
                    .FlatStyle = FlatStyle.Flat
                    .FlatAppearance.BorderSize = 0
                    .FlatAppearance.CheckedBackColor = Color.Transparent
                    .FlatAppearance.MouseOverBackColor = Color.Transparent
                    .BackgroundImageLayout = ImageLayout.Stretch
                    .Width = newbutt.Width + 30
                    .Height = newbutt.Height + 30
                    ' Places the close button 3 pixels from the holder's right edge: for a holder
                    ' 180 pixels wide, Left is 180 - 13 - 3 = 164.
                    newclose.Left = .Width - newclose.Width - 3
                    If mtab.Text = "Loading error !" Then
                        tool = page.Url.ToString
                    Else
                        tool = mtab.Text
                    End If
                    .TextAlign = ContentAlignment.TopLeft
                    Try
                        ' Titles of up to 25 characters stay unchanged; a 40-character title keeps
                        ' its first 25 characters plus "...".
                        If tool.Length > 25 Then tool = tool.Remove(25, tool.Length - 25) & "..."
                    Catch ex As Exception
                    End Try
                    ' The caption sits at the top left of the holder, above the thumbnail, which
                    ' starts at Top 22; the leading spaces indent it.
                    .Text = "  " & tool
                    .Controls.Add(newbutt)
                    .Controls.Add(newclose)
                    FlowP.Controls.Add(nPanel)
                End With
            Next
        Next
        FlowP.ResumeLayout(False)
    End Sub
#End Region
#Region "Help"

    Private Sub bhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bhelp.Click
        'Find Help TextBrowser
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            ' Help opens on its tabs topic, and only when the executable exists under the
            ' application's path; F1 also comes here.
            Shell(fMain.currpath & "\Help Desk\Help.exe /Tabs", AppWinStyle.NormalFocus)
        End If
    End Sub
#End Region
End Class
