''' <summary>
''' Checks that the Start menu Internet item launches a helper that writes the path of the browser
''' beside the tests to its standard output.
''' </summary>
Public Class StartMenuTests

    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function dup2(ByVal oldfd As Integer, ByVal newfd As Integer) As Integer
    End Function

    <Fact>
    Public Sub StartMenuInternetStartsTheHelperBesideTheBrowser()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        ' The helper reports on the standard output that it inherits: here a file of the test's own.
        Dim report As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "report.txt")
        Using file As IO.FileStream = IO.File.Create(report)
            ' dup2 makes descriptor 1 refer to the report file, and it stays open after the
            ' FileStream is closed.
            dup2(file.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
        End Using
        Act(main, Sub() main.StartMenuInternetToolStripMenuItem.PerformClick())
        Dim browser As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MelvaVel.exe")
        ' WaitFor needs a reference result, so the report's path stands for found and Nothing for
        ' not yet.
        WaitFor(Function() If(IO.File.ReadAllText(report).Contains("Start menu Internet: " & browser), report, Nothing), "the helper's report")
    End Sub
End Class
