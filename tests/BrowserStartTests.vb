''' <summary>
''' Drives the browser's start-up in a child process: the splash, then the fReg gate, then fWhatsNew
''' and the main window, along with the gate's usage count, its limit of 15, a refused activation,
''' Exit at the gate, and command-line arguments. Each test starts the program through Start and
''' waits for its forms with WaitForm or WaitFor; Gate is the shared wait for the fReg form. The
''' usage count is the Reg setting, which starts at 0 because each child gets its own HOME.
''' </summary>
Public Class BrowserStartTests

    Private Shared Function Gate() As MelvaVel.fReg
        Return WaitForm(Of MelvaVel.fReg)()
    End Function

    <Fact>
    Public Sub StartShowsTheSplashThenTheGateThenTheMainWindowWithATab()
        If Child.Spawned() Then Return
        Start(GetType(MelvaVel.fMain))
        WaitForm(Of MelvaVel.splash)()
        Dim fReg = Gate()
        ' By the time the gate is visible, no splash is still visible, so the splash has closed
        ' before the gate shows.
        Assert.Empty(Application.OpenForms.OfType(Of MelvaVel.splash)().Where(Function(f) f.Visible))
        Assert.Equal("0 of 15", Read(fReg, Function() fReg.lPre.Text))
        Act(fReg, Sub() fReg.bsave.PerformClick())
        Dim news = WaitForm(Of MelvaVel.fWhatsNew)()
        Act(news, Sub() news.bOk.PerformClick())
        Dim main = WaitForm(Of MelvaVel.fMain)()
        WaitUntil(main, Function() main.TabC.TabCount = 1, "the main window with a tab")
        ' Passing the gate with bsave counts one usage, so Reg goes from 0 to 1.
        Assert.Equal(1, Read(main, Function() MelvaVel.My.MySettings.Default.Reg))
    End Sub

    <Fact>
    Public Sub TheGateCountsEachUsage()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        ' OpenBrowser's start has already counted one usage, so this second start shows the gate
        ' at "1 of 15".
        Start(GetType(MelvaVel.fMain))
        Dim second = WaitFor(Function() Application.OpenForms.OfType(Of MelvaVel.fReg)().FirstOrDefault(Function(f) f.Visible AndAlso f.lPre.Text = "1 of 15"), "the gate counting one usage")
        Assert.True(Read(second, Function() second.bsave.Enabled))
        Act(second, Sub() second.bcan.PerformClick())
    End Sub

    <Fact>
    Public Sub TheDemoCannotStartAfterFifteenUsages()
        If Child.Spawned() Then Return
        ' Setting Reg to 15 and saving it before Start puts the counter at the limit; the started
        ' program reads the saved settings, shows "15 of 15" and disables bsave.
        MelvaVel.My.MySettings.Default.Reg = 15
        MelvaVel.My.MySettings.Default.Save()
        Start(GetType(MelvaVel.fMain))
        Dim fReg = Gate()
        Assert.Equal("15 of 15", Read(fReg, Function() fReg.lPre.Text))
        Assert.False(Read(fReg, Function() fReg.bsave.Enabled))
    End Sub

    <Fact>
    Public Sub AWrongActivationNumberIsRefused()
        If Child.Spawned() Then Return
        Start(GetType(MelvaVel.fMain))
        Dim fReg = Gate()
        Act(fReg, Sub()
                      fReg.Button2.PerformClick()
                      For Each box As MaskedTextBox In {fReg.s1, fReg.s2, fReg.s3, fReg.s4, fReg.s5}
                          box.Text = "12345"
                      Next
                      fReg.Button3.PerformClick()
                  End Sub)
        ' The refusal appears as a message captioned "Activation", and the gate stays open on its
        ' second tab.
        Assert.Equal("Please enter the valid activation number", Message("Activation"))
        Assert.True(Read(fReg, Function() fReg.Visible AndAlso fReg.TabC.SelectedIndex = 1))
        ' The trial counter file in Documents still holds "0" after the refused number.
        Dim trial As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Alrotro/WebPlaza.sni")
        Assert.Equal("0", IO.File.ReadAllText(trial))
    End Sub

    <Fact>
    Public Sub ExitAtTheGateEndsTheProgram()
        If Child.Spawned() Then Return
        Start(GetType(MelvaVel.fMain))
        Dim fReg = Gate()
        Act(fReg, Sub() fReg.bcan.PerformClick())
        ' Reaching the Throw means the process outlived bcan by five seconds; if the program ends,
        ' the child ends first and the host judges it by its exit code.
        Thread.Sleep(5000)
        Throw New Exception("Exit did not end the program")
    End Sub

    <Fact>
    Public Sub EachArgumentOpensInItsOwnTabWithoutTheSplash()
        If Child.Spawned() Then Return
        Dim first As String = WritePage("one.htm", "Argument one", "")
        Dim second As String = WritePage("two.htm", "Argument two", "")
        Start(GetType(MelvaVel.fMain), first, second)
        Dim fReg = WaitFor(Function()
                               ' The Assert inside the predicate checks for a splash form while
                               ' the gate is awaited, so a splash must never appear when arguments
                               ' are given.
                               Assert.Empty(Application.OpenForms.OfType(Of MelvaVel.splash)())
                               Return Application.OpenForms.OfType(Of MelvaVel.fReg)().FirstOrDefault(Function(f) f.Visible)
                           End Function, "the gate")
        Act(fReg, Sub() fReg.bsave.PerformClick())
        Dim main = WaitForm(Of MelvaVel.fMain)()
        ' Tabs open in argument order: the first argument's page is in tab 0 and the second's in
        ' tab 1, each with its title as the tab text.
        WaitUntil(main, Function() main.TabC.TabCount = 2 AndAlso main.TabC.TabPages(0).Text = "Argument one" AndAlso main.TabC.TabPages(1).Text = "Argument two", "a tab for each argument")
    End Sub
End Class
