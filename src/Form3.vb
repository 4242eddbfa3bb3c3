' Registration screen that shows the device's host name as its ID and checks a typed unlock code
' against Form1.syscode3. On a match it sets Form1's statuscode and regis flags to 1, saves the
' code to ep-reg.txt in the application-data folder, and returns to a Form1 labelled as
' registered. Button1 returns to Form1 with nothing changed, while Button3 or closing the form
' exits the application.
Imports System.Net
Imports System.IO

Public Class Form3

    Private Sub Label1_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.ParentChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Application.Exit()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Form1.Location = Me.Location
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim answer As Integer
        Dim spaces As Integer
        ' Len gives 0 for Nothing as well as for an empty string, so an unset value is also
        ' rejected; for example, "ab" (2) fails.
        spaces = Len(Form1.regdata)
        If spaces < 3 Then
            answer = MsgBox("Username too short. Please change your PocketPC ID", MsgBoxStyle.OkOnly, "Error")
        Else
            ' Exact text comparison, so case and any stray space in the typed code cause a
            ' mismatch.
            If UNLOCK.Text = CStr(Form1.syscode3) Then
                Form1.statuscode = 1
                Form1.regis = 1
                Dim folder As String = ""
                Dim pref2 As System.IO.StreamWriter
                Try
                    folder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                Catch ex As Exception
                End Try
                ' Same fallback as elsewhere: an empty folder yields the rooted path
                ' "\ep-reg.txt".
                pref2 = New System.IO.StreamWriter(folder & "\ep-reg.txt")

                ' Str puts a leading space before a non-negative number, so the saved text can
                ' differ from the CStr form compared above.
                pref2.Write(Str(Form1.syscode3))
                pref2.Flush()

                pref2.Close()

                answer = MsgBox("Registration OK. Thanks for registering!", MsgBoxStyle.OkOnly, "Registration OK")
                Form1.REGSTATUS.Text = "Registered Version"
                Form1.Show()
                Form1.Location = Me.Location
                Me.Hide()

            Else
                answer = MsgBox("Invalid Registratation Code", MsgBoxStyle.OkOnly, "Error")
            End If
        End If
    End Sub

    Private Sub Form3_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()
    End Sub

    Private Sub Form3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the ID box with the device's network host name when the form first loads.
        UID.Text = Dns.GetHostName()
    End Sub
End Class
