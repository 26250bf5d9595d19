''' <summary>
''' Checks the History window fHistory: adding, editing, deleting and saving addresses, opening one
''' in a new tab by button or by double-click, clearing all, and navigating by choosing from the
''' main address box. OpenHistory opens the window from the menu. AddressDialog clicks Add or Edit,
''' types into the fAddText dialog, confirms, waits until the address is listed, and returns the
''' dialog's title. Listed reads the list. Bsave writes the list back, while BDelHis acts at once.
''' </summary>
Public Class HistoryTests

    Friend Shared Function OpenHistory(ByVal main As MelvaVel.fMain) As MelvaVel.fHistory
        Act(main, Sub() main.HistoryToolStripMenuItem1.PerformClick())
        Return WaitForm(Of MelvaVel.fHistory)()
    End Function

    Friend Shared Function AddressDialog(ByVal history As MelvaVel.fHistory, ByVal button As Button, ByVal address As String) As String
        Act(history, Sub() button.PerformClick())
        Dim dialog = WaitForm(Of MelvaVel.fAddText)()
        Dim title As String = Read(dialog, Function() dialog.lTitle.Text)
        Act(dialog, Sub()
                        dialog.tURL.Text = address
                        dialog.bOk.PerformClick()
                    End Sub)
        ' Waiting for the address to appear ensures the dialog's result has reached the list
        ' before the caller reads it.
        WaitUntil(history, Function() history.ListB.Items.Contains(address), "the address in the list")
        Return title
    End Function

    Private Shared Function Listed(ByVal history As MelvaVel.fHistory) As List(Of String)
        Return Read(history, Function() history.ListB.Items.Cast(Of String)().ToList())
    End Function

    <Fact>
    Public Sub AddEditDeleteAndSaveTheList()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
        Dim history = OpenHistory(main)
        Dim stored = StoredHistory(main)
        Assert.Equal(stored, Listed(history))

        Act(history, Sub() history.bEdit.PerformClick())
        ' Edit with nothing selected shows a message instead of the dialog.
        Assert.Equal("Select a URL to edit", Message("Edit A URL"))

        Assert.Equal("Add a URL", AddressDialog(history, history.bAdd, "http://added.example/"))
        Assert.Equal("http://added.example/", Listed(history).Last())
        Act(history, Sub() history.ListB.SelectedIndex = 0)
        ' Edit replaces the selected entry in place, so entry 0 becomes the new address.
        Assert.Equal("Edit URL", AddressDialog(history, history.bEdit, "http://edited.example/"))
        Assert.Equal("http://edited.example/", Listed(history)(0))
        Act(history, Sub()
                         history.ListB.SelectedIndex = 1
                         history.bDel.PerformClick()
                     End Sub)
        ' After one address is added and one deleted, the count is back to the stored count.
        WaitUntil(history, Function() history.ListB.Items.Count = stored.Count, "one address fewer")
        Dim kept = Listed(history)

        Act(history, Sub() history.Bsave.PerformClick())
        WaitUntil(main, Function() Not history.Visible, "History to close")
        ' Bsave pushes the kept list to the stored history, to the address box items and to its
        ' suggestions alike.
        Assert.Equal(kept, StoredHistory(main))
        Assert.Equal(kept, Read(main, Function() main.cmbAdd.Items.Cast(Of String)().ToList()))
        Assert.Equal(kept, Read(main, Function() main.cmbAdd.AutoCompleteCustomSource.Cast(Of String)().ToList()))
    End Sub

    <Fact>
    Public Sub BrowseOpensInANewTabAndClearAllEmptiesTheHistory()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        ' The Uri form is used because that is how the list holds the page, so SelectedItem and
        ' IndexOf can find it.
        Dim page As String = New Uri(WritePage("a.htm", "Page A", "")).ToString()
        Browse(main, page)
        WaitTitle(main, "Page A")
        Browse(main, WritePage("b.htm", "Page B", ""))
        WaitTitle(main, "Page B")

        Dim history = OpenHistory(main)
        Act(history, Sub()
                         history.ListB.SelectedItem = page
                         history.bBrowse.PerformClick()
                     End Sub)
        WaitUntil(main, Function() main.TabC.TabCount = 2 AndAlso Not history.Visible, "a new tab, History closed")
        WaitTitle(main, "Page A")

        history = OpenHistory(main)
        Dim row As Integer = Read(history, Function() history.ListB.Items.IndexOf(page))
        Dim height As Integer = Read(history, Function() history.ListB.ItemHeight)
        ' The double-click lands in the middle of the row: for row 2 with an ItemHeight of 16, y
        ' is 2 * 16 + 8 = 40.
        Click(history.ListB, 20, row * height + height \ 2, 2)
        WaitUntil(main, Function() main.TabC.TabCount = 3 AndAlso Not history.Visible, "a third tab from a double-click")
        WaitTitle(main, "Page A")

        history = OpenHistory(main)
        Act(history, Sub() history.BDelHis.PerformClick())
        WaitUntil(history, Function() history.ListB.Items.Count = 0, "an empty list")
        Assert.Empty(StoredHistory(main))
        ' BDelHis empties the stored history and the suggestions without a Save.
        Assert.Equal(0, Read(main, Function() main.cmbAdd.AutoCompleteCustomSource.Count))
    End Sub

    <Fact>
    Public Sub ChoosingAnAddressFromTheAddressBoxNavigates()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Dim page As String = New Uri(WritePage("a.htm", "Page A", "")).ToString()
        Browse(main, page)
        WaitTitle(main, "Page A")
        Browse(main, WritePage("b.htm", "Page B", ""))
        WaitTitle(main, "Page B")
        Act(main, Sub()
                      main.cmbAdd.Focus()
                      main.cmbAdd.SelectedItem = page
                  End Sub)
        WaitTitle(main, "Page A")
    End Sub
End Class
