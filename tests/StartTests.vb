<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The disclaimer (Form5), the run form.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheDisclaimerAndIDisagreeEndsTheProgram()
        Dim disclaimer As String = Nothing, agree As String = Nothing, disagree As String = Nothing
        Ui.Run(Sub()
                   AddHandler App.Forms.Form5.Shown,
                       Sub()
                           disclaimer = App.Forms.Form5.DISCLAIM.Text
                           agree = App.Forms.Form5.Button1.Text
                           disagree = App.Forms.Form5.Button2.Text
                           App.Forms.Form5.Button2.PerformClick()
                       End Sub
                   EasyPulsePPC.Form5.Main()
               End Sub)
        Assert.Contains("This application is for educational use only.", disclaimer)
        Assert.Equal("I Agree", agree)
        Assert.Equal("I Disagree", disagree)
        Assert.False(File.Exists(Ui.Saved("ep-pref.txt")))
    End Sub
End Class
