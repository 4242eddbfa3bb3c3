''' <summary>The main screen (Form1): counting a pulse and the registration status.</summary>
Public Class MainScreenTests
    <Fact>
    Public Sub CountingAPulseGivesTheRateFromTheSecondsShown()
        Ui.Run(Sub()
                   App.Forms.Form2.Show()
                   ' Button2 on Pulse Select picks 30 beats, and the rate check below depends on
                   ' that count.
                   App.Forms.Form2.Button2.PerformClick()
                   ' Each message box now stays open 5200 ms before the timer closes it, so the
                   ' seconds shown come to five or more, inside the checked range of 5 to 7.
                   Ui.AnswerAfterMs = 5200
                   App.Forms.Form1.Button1.PerformClick()
                   Dim seconds = CInt(App.Forms.Form1.SEC.Text)
                   Assert.InRange(seconds, 5, 7)
                   ' The rate is 30 beats scaled to a minute and rounded: at 6 seconds, 30 × 60 /
                   ' 6 = 300.
                   Assert.Equal(CStr(Math.Round(30 * 60 / seconds)), App.Forms.Form1.HR.Text)
                   Assert.Equal("Done", App.Forms.Form1.STATUS.Text)
                   Assert.NotEqual("N/A", App.Forms.Form1.TSTOP.Text)
                   ' Only the welcome box from loading the main screen and the counting box
                   ' appear, with no error box.
                   Assert.Equal({"Welcome to EasyPulse", "Counting..."}, Ui.Captions)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutABeatCountAsksForOne()
        Ui.Run(Sub()
                   App.Forms.Form1.Show()
                   ' With no beat count chosen, Start raises an error box and leaves both the
                   ' status and the start time empty.
                   App.Forms.Form1.Button1.PerformClick()
                   Assert.Equal("Error", Ui.Captions.Last())
                   Assert.Equal("", App.Forms.Form1.STATUS.Text)
                   Assert.Equal("", App.Forms.Form1.TSTART.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OkUnderFiveSecondsIsAnErrorWithNoRate()
        Ui.Run(Sub()
                   App.Forms.Form2.Show()
                   ' Button3 picks 20 beats; with AnswerAfterMs left at 0, the counting box closes
                   ' at the first 50 ms tick, well under five seconds, so an error box follows.
                   App.Forms.Form2.Button3.PerformClick()
                   App.Forms.Form1.Button1.PerformClick()
                   Assert.Equal({"Welcome to EasyPulse", "Counting...", "Error"}, Ui.Captions)
                   Assert.Equal("ERROR", App.Forms.Form1.STATUS.Text)
                   Assert.Equal("", App.Forms.Form1.HR.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFirstLoadWelcomesAndSavesAnUnregisteredCode()
        Ui.Run(Sub()
                   App.Forms.Form1.Show()
                   Assert.Equal({"Welcome to EasyPulse"}, Ui.Captions)
                   ' With no registration file present, the load writes one and shows only the
                   ' welcome box.
                   Assert.Equal("000000", File.ReadAllText(Ui.Saved("ep-reg.txt")))
                   Assert.Equal("UNREGISTERED COPY", App.Forms.Form1.REGSTATUS.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ALaterLoadWithAWrongCodeSaysNotRegistered()
        Ui.Run(Sub()
                   ' With the file already present, the load shows the unregistered box instead of
                   ' the welcome box, and statuscode stays 0.
                   File.WriteAllText(Ui.Saved("ep-reg.txt"), "000000")
                   App.Forms.Form1.Show()
                   Assert.Equal({"UNREGISTERED COPY"}, Ui.Captions)
                   Assert.Equal("UNREGISTERED COPY", App.Forms.Form1.REGSTATUS.Text)
                   Assert.Equal(0, App.Forms.Form1.statuscode)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangeAndTheDisclaimerMenuOpenTheirScreens()
        Ui.Run(Sub()
                   App.Forms.Form1.Show()
                   ' Button2 (Change) opens Pulse Select and hides the main screen, and MenuItem7
                   ' does the same for the disclaimer.
                   App.Forms.Form1.Button2.PerformClick()
                   Assert.True(App.Forms.Form2.Visible)
                   Assert.False(App.Forms.Form1.Visible)
                   App.Forms.Form1.Show()
                   App.Forms.Form1.MenuItem7.PerformClick()
                   Assert.True(App.Forms.Form5.Visible)
                   Assert.False(App.Forms.Form1.Visible)
               End Sub)
    End Sub
End Class
