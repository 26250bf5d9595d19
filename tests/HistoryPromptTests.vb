''' <summary>
''' Checks the prompt shown when the browser starts with more than 50 stored addresses. Its clear
''' button empties the history and the address box, and its open button shows the full history
''' window. Prompt stores 51 addresses and saves them before starting the browser. It hands the main
''' form back through ByRef, because the prompt is what the tests act on.
''' </summary>
Public Class HistoryPromptTests

    ''' <summary>
    ''' Starts the browser with more than 50 addresses in its history; returns the prompt.
    ''' </summary>
    Private Shared Function Prompt(ByRef main As MelvaVel.fMain) As MelvaVel.fHystoryMsg
        For n As Integer = 1 To 51
            MelvaVel.My.MySettings.Default.HistoryList.Add("http://site" & n & ".example/")
        Next
        MelvaVel.My.MySettings.Default.Save()
        main = OpenBrowser()
        Return WaitForm(Of MelvaVel.fHystoryMsg)()
    End Function

    <Fact>
    Public Sub ClearHistoryEmptiesTheHistoryAndTheAddressBox()
        If Child.Spawned() Then Return
        Dim main As MelvaVel.fMain = Nothing
        Dim ask = Prompt(main)
        Act(ask, Sub() ask.Button2.PerformClick())
        WaitUntil(main, Function() Not ask.Visible, "the prompt to close")
        Assert.Empty(StoredHistory(main))
        Assert.Equal(0, Read(main, Function() main.cmbAdd.Items.Count))
    End Sub

    <Fact>
    Public Sub OpenHistoryShowsTheHistoryWindowAndOkCloses()
        If Child.Spawned() Then Return
        Dim main As MelvaVel.fMain = Nothing
        Dim ask = Prompt(main)
        Act(ask, Sub() ask.Button1.PerformClick())
        Dim history = WaitForm(Of MelvaVel.fHistory)()
        WaitUntil(history, Function() history.ListB.Items.Count > 51, "the whole history listed")
        Act(history, Sub() history.bcan.PerformClick())
        ' Closing History with bcan also closes the prompt.
        WaitUntil(main, Function() Not ask.Visible, "the prompt to close with History")
    End Sub
End Class
