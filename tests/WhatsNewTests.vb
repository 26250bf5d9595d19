''' <summary>
''' Test of the start-up path from fMain through the fReg gate to fWhatsNew. It loads and reloads
''' the page, then unchecks chkNew and clicks OK so that WhtsNew is stored as false. A second start
''' must show no What's New form, and opening it from the menu shows chkNew unchecked.
''' </summary>
Public Class WhatsNewTests

    <Fact>
    Public Sub WhatsNewShowsItsPageAndShowAtStartIsStoredOnOk()
        If Child.Spawned() Then Return
        Start(GetType(MelvaVel.fMain))
        Dim gate = WaitForm(Of MelvaVel.fReg)()
        Act(gate, Sub() gate.bsave.PerformClick())
        Dim news = WaitForm(Of MelvaVel.fWhatsNew)()
        WaitUntil(news, Function() news.w.Document IsNot Nothing AndAlso news.w.DocumentTitle = "What is new in WebPlaza", "the What's New page")
        Act(news, Sub() news.bReload.PerformClick())
        WaitUntil(news, Function() news.w.Document IsNot Nothing AndAlso news.w.DocumentTitle = "What is new in WebPlaza", "the page reloaded")
        Act(news, Sub()
                      news.chkNew.Checked = False
                      news.bOk.PerformClick()
                  End Sub)
        Dim main = WaitForm(Of MelvaVel.fMain)()
        WaitUntil(main, Function() Not news.Visible AndAlso Not MelvaVel.My.MySettings.Default.WhtsNew, "show at start stored off")

        Start(GetType(MelvaVel.fMain))
        ' The first gate may still be among the open forms, so the last visible fReg is taken.
        gate = WaitFor(Function() Application.OpenForms.OfType(Of MelvaVel.fReg)().LastOrDefault(Function(f) f.Visible), "the gate")
        Act(gate, Sub() gate.bsave.PerformClick())
        ' Absence can only be asserted after a pause long enough for the form to have appeared.
        Thread.Sleep(3000)
        Assert.Empty(Application.OpenForms.OfType(Of MelvaVel.fWhatsNew)().Where(Function(f) f.Visible))

        Act(main, Sub() main.ToolStripMenuItem13.PerformClick())
        news = WaitForm(Of MelvaVel.fWhatsNew)()
        Assert.False(Read(news, Function() news.chkNew.Checked))
    End Sub
End Class
