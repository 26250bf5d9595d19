Public Class BrowserStartTests

    <Fact>
    Public Sub StartShowsTheGateThenTheMainWindowWithATab()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Assert.Equal(1, Read(main, Function() main.TabC.TabCount))
        Assert.True(Read(main, Function() main.Visible))
    End Sub
End Class
