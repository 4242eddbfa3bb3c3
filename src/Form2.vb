''' <summary>
''' Each of four buttons picks a beat count (20, 30, 40 or 60), stores it in Setpulse, overwrites
''' ep-pref.txt in the user's application-data folder with that number, then returns control to
''' Form1 showing the count and a "Ready" status. Form1 is reached through its default instance and
''' moved to this form's position before this form hides, so the switch looks like one window
''' changing content. Closing this form ends the whole application.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Public so other forms can read the last choice; it stays 0 until one of the buttons is
    ''' clicked.
    ''' </summary>
    Public Setpulse As Integer

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Setpulse = 30
        Dim folder As String = ""
        Dim pref2 As System.IO.StreamWriter
        Try
            ' If this lookup throws, folder stays empty and the file below is written to the
            ' rooted path "\ep-pref.txt" instead.
            folder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Catch ex As Exception
        End Try
        ' Opening with just a path creates or truncates the file, so it only ever holds the latest
        ' choice, written as the digits "30" with no newline.
        pref2 = New System.IO.StreamWriter(folder & "\ep-pref.txt")
        pref2.Write(30)
        pref2.Flush()
        ' Closing releases the file so a later click or a reader elsewhere can open it again.
        pref2.Close()

        ' The label gets the same value as text, so Form1 shows the count without reading the file
        ' back.
        Form1.Beats.Text = "30"
        Form1.STATUS.Text = "Ready"
        Form1.Show()
        ' Set after Show so Form1 appears exactly where this form was before it hides.
        Form1.Location = Me.Location
        Me.Hide()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Setpulse = 40
        Dim folder As String = ""
        Dim pref2 As System.IO.StreamWriter
        Try
            folder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Catch ex As Exception
        End Try
        pref2 = New System.IO.StreamWriter(folder & "\ep-pref.txt")
        pref2.Write(40)
        pref2.Flush()
        pref2.Close()

        Form1.Beats.Text = "40"
        Form1.STATUS.Text = "Ready"
        Form1.Show()
        Form1.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Setpulse = 60
        Dim folder As String = ""
        Dim pref2 As System.IO.StreamWriter
        Try
            folder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Catch ex As Exception
        End Try
        pref2 = New System.IO.StreamWriter(folder & "\ep-pref.txt")
        pref2.Write(60)
        pref2.Flush()
        pref2.Close()

        Form1.Beats.Text = "60"
        Form1.STATUS.Text = "Ready"
        Form1.Show()
        Form1.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub Form2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Exit the application here because the other forms may only be hidden, and merely closing
        ' this one would leave them running invisibly.
        Application.Exit()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Setpulse = 20
        Dim folder As String = ""
        Dim pref2 As System.IO.StreamWriter
        Try
            folder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Catch ex As Exception
        End Try
        pref2 = New System.IO.StreamWriter(folder & "\ep-pref.txt")
        pref2.Write(20)
        pref2.Flush()
        pref2.Close()

        Form1.Beats.Text = "20"
        Form1.STATUS.Text = "Ready"
        Form1.Show()
        Form1.Location = Me.Location
        Me.Hide()

    End Sub
End Class
