Public Class HelpLaunchTests

    ''' <summary>
    ''' The command lines of the help viewers running now, read from /proc; each is stopped.
    ''' </summary>
    Private Shared Function HelpViewers() As List(Of String)
        Dim found As New List(Of String)
        Dim until As Date = Date.Now.AddSeconds(10)
        Do While found.Count = 0 AndAlso Date.Now < until
            Thread.Sleep(200)
            For Each folder As String In IO.Directory.GetDirectories("/proc")
                Dim line As String = ""
                Try
                    line = IO.File.ReadAllText(folder & "/cmdline").Replace(ChrW(0), " ")
                Catch ex As IO.IOException
                Catch ex As UnauthorizedAccessException
                End Try
                If line.Contains("Help Desk/Help.exe") Then
                    found.Add(line.Trim())
                    Diagnostics.Process.GetProcessById(CInt(IO.Path.GetFileName(folder))).Kill()
                End If
            Next
        Loop
        Return found
    End Function

    <Fact>
    Public Sub TopicsStartsTheHelpViewerWithMain()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.ContentsToolStripMenuItem.PerformClick())
        Assert.Single(HelpViewers(), Function(l) l.EndsWith("Help.exe /Main"))
    End Sub
End Class
