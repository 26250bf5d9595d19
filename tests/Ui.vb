''' <summary>
''' Drives the programs as a user does, from the test's thread: the programs run on a UI thread of
''' their own, started through their own entry points. Act runs a user's action on the UI thread
''' without waiting for it (it may open a modal dialog); Read waits for a value from the UI thread.
''' </summary>
Friend Module Ui

    Friend Const Patience As Integer = 30000

    Friend Sub Start(ByVal program As Type, ByVal ParamArray args As String())
        Dim ui As New Thread(Sub() program.Assembly.EntryPoint.Invoke(Nothing, New Object() {args}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
    End Sub

    ''' <summary>
    ''' Starts the browser as MelvaVel.exe does, passes the trial gate with "Start DEMO" and closes
    ''' What's New with OK; returns the main window.
    ''' </summary>
    Friend Function OpenBrowser(ByVal ParamArray args As String()) As MelvaVel.fMain
        Start(GetType(MelvaVel.fMain), args)
        Dim gate = WaitForm(Of MelvaVel.fReg)()
        Act(gate, Sub() gate.bsave.PerformClick())
        Dim news = WaitForm(Of MelvaVel.fWhatsNew)()
        Act(news, Sub() news.bOk.PerformClick())
        Dim main = WaitForm(Of MelvaVel.fMain)()
        WaitUntil(main, Function() Not news.Visible AndAlso main.TabC.TabCount > 0 AndAlso CurrentPage(main).ReadyState = WebBrowserReadyState.Complete, "the main window with its first page")
        Return main
    End Function

    Friend Function WaitForm(Of T As Form)() As T
        Return WaitFor(Function() Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible), GetType(T).Name)
    End Function

    Friend Function WaitForm(ByVal caption As String) As Form
        Return WaitFor(Function() Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = caption), caption)
    End Function

    ''' <summary>
    ''' Polls until find gives something; the open forms may change while they are read.
    ''' </summary>
    Friend Function WaitFor(Of R As Class)(ByVal find As Func(Of R), ByVal what As String) As R
        Dim until As Date = Date.Now.AddMilliseconds(Patience)
        Do
            Try
                Dim found As R = find()
                If found IsNot Nothing Then Return found
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(100)
        Loop While Date.Now < until
        Throw New TimeoutException("Waited in vain for " & what & "; open: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name & If(f.Visible, "+", "-"))))
    End Function

    Friend Sub WaitUntil(ByVal ui As Control, ByVal condition As Func(Of Boolean), ByVal what As String)
        Dim until As Date = Date.Now.AddMilliseconds(Patience)
        Do Until Read(ui, condition)
            If Date.Now > until Then Throw New TimeoutException("Waited in vain for " & what)
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Acts at a person's pace: Mono ends a modal dialog's loop a moment after the dialog closes.
    ''' An exception from the action is written to the error output, which a failing test shows;
    ''' Mono's BeginInvoke would drop it unseen.
    ''' </summary>
    Friend Sub Act(ByVal ui As Control, ByVal action As Action)
        Thread.Sleep(300)
        ui.BeginInvoke(New MethodInvoker(Sub()
                                             Try
                                                 action()
                                             Catch ex As Exception
                                                 Console.Error.WriteLine(ex)
                                             End Try
                                         End Sub))
    End Sub

    Friend Function Read(Of R)(ByVal ui As Control, ByVal value As Func(Of R)) As R
        Return CType(ui.Invoke(value), R)
    End Function

    ''' <summary>
    ''' Waits for the message box with this caption, reads its text and closes it with its first
    ''' button, as a user does.
    ''' </summary>
    Friend Function Message(ByVal caption As String) As String
        Dim box As Form = WaitForm(caption)
        Dim text As String = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        Dim buttons = CType(box.GetType().GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box), Button())
        Act(box, Sub() buttons(0).PerformClick())
        Return text
    End Function

    ''' <summary>
    ''' Presses keys (xdotool's names) on the window of this form, through the X server.
    ''' </summary>
    Friend Sub Press(ByVal form As Form, ByVal keys As String)
        XDoTool("key --window " & Read(form, Function() form.Handle.ToInt64()) & " " & keys)
    End Sub

    ''' <summary>
    ''' Clicks with the mouse (count times) at a point of this control, through the X server.
    ''' </summary>
    Friend Sub Click(ByVal control As Control, ByVal x As Integer, ByVal y As Integer, Optional ByVal count As Integer = 1)
        Dim at As Drawing.Point = Read(control, Function() control.PointToScreen(New Drawing.Point(x, y)))
        XDoTool("mousemove " & at.X & " " & at.Y & " click --repeat " & count & " --delay 80 1")
    End Sub

    ''' <summary>
    ''' Presses the mouse at a point of this control, moves it by dx, dy and releases it.
    ''' </summary>
    Friend Sub Drag(ByVal control As Control, ByVal x As Integer, ByVal y As Integer, ByVal dx As Integer, ByVal dy As Integer)
        Dim at As Drawing.Point = Read(control, Function() control.PointToScreen(New Drawing.Point(x, y)))
        XDoTool("mousemove " & at.X & " " & at.Y & " mousedown 1 mousemove " & (at.X + dx) & " " & (at.Y + dy) & " mouseup 1")
    End Sub

    ''' <summary>
    ''' Moves the mouse to a point of the screen.
    ''' </summary>
    Friend Sub MoveMouse(ByVal x As Integer, ByVal y As Integer)
        XDoTool("mousemove " & x & " " & y)
    End Sub

    Private Function XDoTool(ByVal arguments As String) As String
        Thread.Sleep(300)
        Dim command As New Diagnostics.ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        Using p = Diagnostics.Process.Start(command)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' Where the X server shows these controls (their windows' places and sizes on the screen):
    ''' what a user sees, which Mono's Bounds do not always tell.
    ''' </summary>
    Friend Function OnScreen(ByVal ParamArray controls As Control()) As String
        Return String.Join(" | ", controls.Select(Function(c) c.Name & ": " & String.Join(" ", XDoTool("getwindowgeometry " & Read(c, Function() c.Handle.ToInt64())).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Skip(1))))
    End Function

    ''' <summary>
    ''' Types an address into the address box and presses Enter, as a user does.
    ''' </summary>
    Friend Sub Browse(ByVal main As MelvaVel.fMain, ByVal address As String)
        Read(main, Function()
                       main.cmbAdd.Focus()
                       main.cmbAdd.Text = address
                       Return main.cmbAdd.Focused
                   End Function)
        Press(main, "Return")
    End Sub

    ''' <summary>
    ''' Waits until the selected tab has finished loading the page with this title.
    ''' </summary>
    Friend Sub WaitTitle(ByVal main As MelvaVel.fMain, ByVal title As String)
        WaitUntil(main, Function() main.TabC.SelectedTab.Text = title AndAlso CurrentPage(main).ReadyState = WebBrowserReadyState.Complete, "the page " & title)
    End Sub

    ''' <summary>
    ''' The history list as the browser stores it (the setting HistoryList).
    ''' </summary>
    Friend Function StoredHistory(ByVal main As MelvaVel.fMain) As List(Of String)
        Return Read(main, Function() MelvaVel.My.MySettings.Default.HistoryList.Cast(Of String)().ToList())
    End Function

    Friend Function CurrentPage(ByVal main As MelvaVel.fMain) As WebBrowser
        Return CType(main.TabC.SelectedTab.Controls(0), WebBrowser)
    End Function

    ''' <summary>
    ''' Writes a page into a folder of the test's own and returns its path.
    ''' </summary>
    Friend Function WritePage(ByVal name As String, ByVal title As String, ByVal body As String) As String
        Dim path As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), name)
        IO.File.WriteAllText(path, "<html><head><title>" & title & "</title></head><body>" & body & "</body></html>")
        Return path
    End Function

    ''' <summary>
    ''' Serves a page with this title on 127.0.0.1 and returns its address.
    ''' </summary>
    Friend Function Serve(ByVal title As String, Optional ByVal delay As Integer = 0) As String
        Dim listener As New Net.HttpListener()
        Dim port As Integer = New Random().Next(20000, 60000)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim server As New Thread(Sub()
                                     Do
                                         Dim context = listener.GetContext()
                                         Thread.Sleep(delay)
                                         Dim page As Byte() = Text.Encoding.UTF8.GetBytes("<html><head><title>" & title & "</title></head><body>Served</body></html>")
                                         context.Response.ContentType = "text/html; charset=utf-8"
                                         context.Response.OutputStream.Write(page, 0, page.Length)
                                         context.Response.Close()
                                     Loop
                                 End Sub)
        server.IsBackground = True
        server.Start()
        Return "http://127.0.0.1:" & port & "/served.htm"
    End Function

    ''' <summary>
    ''' The command lines of the help viewers that run within the seconds given, read from /proc;
    ''' each is stopped.
    ''' </summary>
    Friend Function HelpViewers(Optional ByVal seconds As Integer = 10) As List(Of String)
        Dim found As New List(Of String)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do While found.Count = 0 AndAlso Date.Now < until
            Thread.Sleep(200)
            For Each folder As String In IO.Directory.GetDirectories("/proc")
                Dim line As String = ""
                Try
                    line = IO.File.ReadAllText(folder & "/cmdline").Replace(ChrW(0), " ")
                Catch ex As IO.IOException
                Catch ex As UnauthorizedAccessException
                End Try
                If line.Contains(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help Desk", "Help.exe")) Then
                    found.Add(line.Trim())
                    Diagnostics.Process.GetProcessById(CInt(IO.Path.GetFileName(folder))).Kill()
                End If
            Next
        Loop
        Return found
    End Function
End Module
