' Stand-in (stubs/) for StartMenuWebX.exe, the Windows helper that the browser's Tools > "Start menu
' Internet" starts from its folder to make the browser the Start menu's Internet program. This
' machine has no Start menu to change: the stand-in registers nothing and only reports, on its
' standard output, the browser it would register, MelvaVel.exe beside it.
Module StartMenuWebX

    Sub Main()
        ' The full path, as Mono gives it when the browser starts this by its Windows path.
        Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(Reflection.Assembly.GetExecutingAssembly().Location))
        Console.WriteLine("Start menu Internet: " & IO.Path.Combine(folder, "MelvaVel.exe"))
    End Sub
End Module
