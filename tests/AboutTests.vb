''' <summary>The About screen (Form4), opened from the main screen's menu.</summary>
Public Class AboutTests
    <Fact>
    Public Sub AboutShowsThePictureAndLeadsBackOrToTheDisclaimer()
        Ui.Run(Sub()
                   App.Forms.Form1.Show()
                   ' MenuItem5 on the main screen opens About; the 28 by 24 picture size shows
                   ' that the expected image was loaded.
                   App.Forms.Form1.MenuItem5.PerformClick()
                   Assert.True(App.Forms.Form4.Visible)
                   Assert.Equal(New Drawing.Size(28, 24), App.Forms.Form4.PictureBox1.Image.Size)
                   ' Button2 goes back to the main screen and hides About, while Button1, once
                   ' About is reopened, leads to the disclaimer.
                   App.Forms.Form4.Button2.PerformClick()
                   Assert.True(App.Forms.Form1.Visible)
                   Assert.False(App.Forms.Form4.Visible)
                   App.Forms.Form1.MenuItem5.PerformClick()
                   App.Forms.Form4.Button1.PerformClick()
                   Assert.True(App.Forms.Form5.Visible)
               End Sub)
    End Sub
End Class
