''' <summary>
''' Turns the sound on through the Customize dialog, checks that the stored navigation sound is a
''' RIFF file, and checks that a page still loads with the sound on.
''' </summary>
Public Class SoundTests

    <Fact>
    Public Sub WithTheSoundOnNavigationPlaysTheNaviSoundAndStillLoads()
        If Child.Spawned() Then Return
        Dim main = OpenBrowser()
        Act(main, Sub() main.CustomizeToolStripMenuItem1.PerformClick())
        Dim options = WaitForm(Of MelvaVel.fCustome)()
        Act(options, Sub()
                         options.chksound.Checked = True
                         options.bsave.PerformClick()
                     End Sub)
        WaitUntil(main, Function() Not options.Visible AndAlso MelvaVel.My.MySettings.Default.sound, "the sound stored on")
        Using navi = MelvaVel.My.Resources.Navi
            Dim header(3) As Byte
            navi.Read(header, 0, 4)
            ' The first four bytes of a RIFF container, such as a WAVE file, spell RIFF.
            Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(header))
        End Using
        Browse(main, WritePage("a.htm", "Page A", ""))
        WaitTitle(main, "Page A")
    End Sub
End Class
