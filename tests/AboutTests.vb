Imports Microsoft.VisualBasic

Public Class AboutTests

    <Fact>
    Public Sub AboutShowsTheProductAndRefreshesTheMemoryEverySecond()
        ' In the test host, Spawned reruns this method in a child process with a fresh HOME and
        ' returns True, so only the child gets past this line.
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.AboutToolStripMenuItem1.PerformClick())
        Dim about = WaitForm(Of MelvaVel.fAbout)()
        ' About shows the running program's My.Application.Info; here the tests' executable runs.
        Dim running As New ApplicationServices.AssemblyInfo(Reflection.Assembly.GetEntryAssembly())
        Assert.Equal(": " & running.ProductName, Read(about, Function() about.lProduct.Text))
        Assert.Equal(": " & running.Version.ToString(), Read(about, Function() about.lVersion.Text))
        Assert.Equal(running.Description, Read(about, Function() about.lDes.Text))
        Assert.Equal(running.Copyright, Read(about, Function() about.lcopyright.Text))
        ' The About labels describe the entry assembly, so the browser assembly's own attributes
        ' are checked here directly.
        Dim browser As New ApplicationServices.AssemblyInfo(GetType(MelvaVel.fMain).Assembly)
        Assert.Equal("Alrotro WebPlaza", browser.ProductName)
        Assert.Equal("1.0.0.0", browser.Version.ToString())
        Assert.Equal("A tabbed web browser with history, tab summary and page tools.", browser.Description)
        Assert.Equal("Copyright © Alrotro", browser.Copyright)
        ' TrimStart drops the leading colon and space so that Val can read the number. For ":
        ' 12.5", Val gets "12.5" and returns 12.5; on the untrimmed text it would stop at the
        ' colon and return 0.
        Assert.True(Val(Read(about, Function() about.lSize.Text).TrimStart(":"c, " "c)) > 0)
        ' Blanking the label and then waiting for a positive value again shows that the form
        ' rewrites the memory figure by itself, not only when it opens.
        Act(about, Sub() about.lSize.Text = "")
        WaitUntil(about, Function() Val(about.lSize.Text.TrimStart(":"c, " "c)) > 0, "the memory shown again")
    End Sub
End Class
