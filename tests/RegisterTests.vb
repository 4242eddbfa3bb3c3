''' <summary>The Register screen (Form3), opened from the main screen's menu on an unregistered copy.</summary>
Public Class RegisterTests
    <Fact>
    Public Sub AWrongUnlockCodeIsRefusedAndTheCopyStaysUnregistered()
        Ui.Run(Sub()
                   App.Forms.Form1.Show()
                   App.Forms.Form1.MenuItem4.PerformClick()
                   Assert.True(App.Forms.Form3.Visible)
                   Assert.Equal(Net.Dns.GetHostName(), App.Forms.Form3.UID.Text)
                   ' A host name of three characters or more, so that the code is compared at all.
                   App.Forms.Form1.regdata = "pulse-test-host"
                   App.Forms.Form3.UNLOCK.Text = "not a code"
                   App.Forms.Form3.Button2.PerformClick()
                   Assert.Equal("Error", Ui.Captions.Last())
                   Assert.Equal(0, App.Forms.Form1.statuscode)
                   Assert.Equal("000000", File.ReadAllText(Ui.Saved("ep-reg.txt")))
                   App.Forms.Form3.Button1.PerformClick()
                   Assert.True(App.Forms.Form1.Visible)
                   Assert.Equal("UNREGISTERED COPY", App.Forms.Form1.REGSTATUS.Text)
               End Sub)
    End Sub
End Class
