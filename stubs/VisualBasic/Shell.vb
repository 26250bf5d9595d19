' Stand-in for Visual Basic's Shell (stubs/), compiled into the browser, where it comes before
' Microsoft.VisualBasic's. Mono's Shell starts a program by its Windows path as written, so
' "...\Help Desk\Help.exe /Main" runs with backslashes in its path, and Mono then finds no .config
' beside the help viewer, which can't load its resources without it. This one first turns the path
' into this machine's form and, as Windows does, takes the longest part of the unquoted command line
' that names an existing file as the program; the rest are its arguments.
Imports System.Diagnostics

Friend Module ShellStandIn

    Friend Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        Dim line As String = PathName.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Dim cut As Integer = line.Length
        Do While cut > 0 AndAlso Not IO.File.Exists(line.Substring(0, cut))
            cut = line.LastIndexOf(" "c, cut - 1)
        Loop
        If cut <= 0 Then Return Interaction.Shell(PathName, Style, Wait, Timeout)
        Dim program As Process = Process.Start(New ProcessStartInfo(line.Substring(0, cut), line.Substring(cut).Trim()) With {.UseShellExecute = False})
        If Wait Then program.WaitForExit(Timeout)
        Return program.Id
    End Function
End Module
