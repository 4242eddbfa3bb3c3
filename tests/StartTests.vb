<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The disclaimer (Form5), the run form, and Pulse Select (Form2), which it leads to.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheDisclaimerAndIDisagreeEndsTheProgram()
        ' These are set inside the Shown handler on the UI thread and read only after Ui.Run has
        ' joined that thread.
        Dim disclaimer As String = Nothing, agree As String = Nothing, disagree As String = Nothing
        Ui.Run(Sub()
                   ' Shown fires once the disclaimer is up inside Main, so the texts are read and
                   ' I Disagree is clicked from within it; Main has to return for Ui.Run's join to
                   ' finish.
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
        ' Disagreeing writes no preference file.
        Assert.False(File.Exists(Ui.Saved("ep-pref.txt")))
    End Sub

    <Fact>
    Public Sub IAgreeOnAFirstRunSavesNoCountAndOpensPulseSelect()
        Ui.Run(Sub()
                   App.Forms.Form5.Show()
                   App.Forms.Form5.Button1.PerformClick()
                   ' On a first run with no preference file, I Agree writes the file without a
                   ' beat count and opens Pulse Select, whose label names START.
                   Assert.Equal("000000", File.ReadAllText(Ui.Saved("ep-pref.txt")))
                   Assert.True(App.Forms.Form2.Visible)
                   Assert.False(App.Forms.Form5.Visible)
                   Assert.Contains("START", App.Forms.Form2.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub IAgreeOnALaterRunOpensTheMainScreenWithTheSavedCount()
        Ui.Run(Sub()
                   ' With a saved count of 40, I Agree skips Pulse Select, and the count reaches
                   ' both the Beats box and Form2.Setpulse.
                   File.WriteAllText(Ui.Saved("ep-pref.txt"), "40")
                   App.Forms.Form5.Show()
                   App.Forms.Form5.Button1.PerformClick()
                   Assert.True(App.Forms.Form1.Visible)
                   Assert.Equal("40", App.Forms.Form1.Beats.Text)
                   Assert.Equal(40, App.Forms.Form2.Setpulse)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row pairs a Pulse Select button name with the count on its face; the names do not
    ''' follow count order.
    ''' </summary>
    <Theory>
    <InlineData("Button3", 20)>
    <InlineData("Button2", 30)>
    <InlineData("Button1", 40)>
    <InlineData("Button4", 60)>
    Public Sub ChoosingABeatCountSavesItAndReadiesTheMainScreen(button As String, beats As Integer)
        Ui.Run(Sub()
                   App.Forms.Form2.Show()
                   ' Pulse Select is moved to (30, 40) so the test can check that the main screen
                   ' opens at the same spot.
                   App.Forms.Form2.Location = New Drawing.Point(30, 40)
                   ' Controls is looked up by control name, so the names in InlineData must match
                   ' the form's.
                   Dim chosen = CType(App.Forms.Form2.Controls(button), Button)
                   Assert.Equal(CStr(beats), chosen.Text)
                   chosen.PerformClick()
                   Assert.Equal(CStr(beats), File.ReadAllText(Ui.Saved("ep-pref.txt")))
                   Assert.Equal(CStr(beats), App.Forms.Form1.Beats.Text)
                   Assert.Equal("Ready", App.Forms.Form1.STATUS.Text)
                   Assert.True(App.Forms.Form1.Visible)
                   Assert.Equal(New Drawing.Point(30, 40), App.Forms.Form1.Location)
               End Sub)
    End Sub
End Class
