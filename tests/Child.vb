Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.CompilerServices

''' <summary>
''' Runs each test's body in a child process of this executable, with its own HOME, so that the
''' settings and the trial counter start fresh, the programs find their files beside the executable
''' (Mono takes the program's folder from the command line), and End in a program ends only the child.
''' </summary>
Public Class Child

    Private Shared inChild As Boolean

    ''' <summary>
    ''' In the test host: runs the calling test in a child process, fails if the child fails, and
    ''' returns True. In the child: returns False, so the test's body runs.
    ''' </summary>
    Public Shared Function Spawned(<CallerMemberName> Optional test As String = Nothing, <CallerFilePath> Optional file As String = Nothing) As Boolean
        If inChild Then Return False
        Dim home As String = Path.Combine(Path.GetTempPath(), "webplaza-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        Dim info As New ProcessStartInfo("mono", "--debug """ & New Uri(GetType(Child).Assembly.CodeBase).LocalPath & """ " & Path.GetFileNameWithoutExtension(file) & " " & test)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("MONO_BROWSER_ENGINE") = "webkit"
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        ' Programs that the test starts inherit the output streams, so the streams are read as
        ' they come, not to their end.
        Dim output As New Text.StringBuilder()
        Using p As New Process()
            p.StartInfo = info
            AddHandler p.OutputDataReceived, Sub(s, e) output.AppendLine(e.Data)
            AddHandler p.ErrorDataReceived, Sub(s, e) output.AppendLine(e.Data)
            p.Start()
            p.BeginOutputReadLine()
            p.BeginErrorReadLine()
            Dim finished As Boolean = p.WaitForExit(180000)
            If Not finished Then p.Kill()
            Thread.Sleep(200)
            Assert.True(finished AndAlso p.ExitCode = 0, test & " failed in its child process:" & vbLf & output.ToString())
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The child leaves at once when the test or the program (End) ends it: Mono's shutdown would
    ''' finalize the X-bound drawing objects that are still open, and can crash on them.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc", EntryPoint:="_exit")>
    Private Shared Sub LeaveAtOnce(ByVal code As Integer)
    End Sub

    <STAThread>
    Public Shared Function Main(ByVal args As String()) As Integer
        inChild = True
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(sender, e) LeaveAtOnce(Environment.ExitCode)
        ' An exception that escapes the programs' handlers fails the test, with its stack.
        AddHandler Application.ThreadException, Sub(sender, e)
                                                    Console.Error.WriteLine(e.Exception)
                                                    Environment.Exit(1)
                                                End Sub
        Dim type As Type = GetType(Child).Assembly.GetType("WebPlaza.Tests." & args(0))
        Try
            type.GetMethod(args(1)).Invoke(Activator.CreateInstance(type), Nothing)
        Catch ex As Reflection.TargetInvocationException
            Console.Error.WriteLine(ex.InnerException)
            Environment.Exit(1)
        End Try
        ' The programs' own threads may still run; the test is over.
        Environment.Exit(0)
        Return 0
    End Function
End Class
