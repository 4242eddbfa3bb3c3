' Main form of a pulse counter that times how long it takes to count a chosen number of beats and
' turns that into beats per minute. The beat count is read from Form2.Setpulse. Timing starts when
' Button1 is clicked, and the modal message box marks the end of the count when the user presses
' OK. On load, a checksum of the machine's host name is compared with a number stored in a file in
' the application data folder, and statuscode records the result. Menu and button handlers switch
' to other forms by placing them at this form's position and hiding this one.
Imports System.Net
Imports System.IO

Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stays 0 unless Form1_Load finds a stored code matching the checksum, which sets it to 1.
    ''' MenuItem4_Click reads it to decide whether Form3 is offered.
    ''' </summary>
    Public statuscode As Integer
    Public regis As Integer
    ''' <summary>
    ''' Host-name checksum, computed in Form1_Load only while it is still zero.
    ''' </summary>
    Public syscode3 As Integer
    Public regdata As String
    ''' <summary>
    ''' Number parsed from the registration file, compared against syscode3.
    ''' </summary>
    Public regcode As Integer

#Region " Windows Form Designer generated code "

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    ''' <summary>
    ''' Application.Exit ends the whole program, so hidden forms do not keep it running after this
    ''' form closes.
    ''' </summary>
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then

        End If

        If e.KeyCode = Keys.Down Then

        End If

        If e.KeyCode = Keys.Left Then

        End If

        If e.KeyCode = Keys.Right Then

        End If

        If e.KeyCode = Keys.Enter Then

        End If
    End Sub


#End Region

    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Every navigation handler uses this pattern. Me.Hide keeps this instance alive, so its fields
    ''' and labels survive the switch.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Form4.Show()
        Form4.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Form2.Setpulse = 0 Then
            MsgBox("Please select Beats to Count", MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End If

        ' STATUS.Text doubles as the run-state flag.
        If STATUS.Text = "Counting" Then
            MsgBox("Counter already started, press STOP to end")


        Else

            Dim starttime As Date
            Dim stoptime As Date
            Dim pulserate As Integer
            starttime = Now()
            HR.Text = ""
            TSTART.Text = CType(starttime, String)
            SEC.Text = "N/A"
            TSTOP.Text = "N/A"
            STATUS.Text = "Counting"
            Dim message As String
            message = "Press OK to stop after " & CStr(Form2.Setpulse) & " beats counted"
            MsgBox(message, MsgBoxStyle.OkOnly, "Counting...")
            'after this the program halts until Dialogue box entry clicked
            stoptime = Now()
            Dim seconds As Integer
            ' Elapsed time is kept as whole seconds, because only that Integer feeds the rate
            ' formula.
            seconds = DateDiff(DateInterval.Second, starttime, stoptime)
            SEC.Text = CType(seconds, String)
            TSTOP.Text = CType(stoptime, String)
            STATUS.Text = "Done"

            ' Besides rejecting short counts, this guarantees seconds is at least 5 before it is
            ' used as a divisor, so a zero interval never reaches the division.
            If seconds < 5 Then
                MsgBox("Time interval too short, measure pulse for a longer interval", MsgBoxStyle.OkOnly, "Error")
                STATUS.Text = "ERROR"
                Exit Sub
            End If

            ' Setpulse must lie between 1 and 200. Zero was already rejected at the top of the
            ' handler.
            If Form2.Setpulse < 1 Or Form2.Setpulse > 200 Then
                MsgBox("Invalid Pulse rate, try again")

            Else
                ' 60 / seconds is floating point and the Integer assignment rounds it. For example,
                ' 30 beats in 20 s gives 90, and 10 beats in 7 s gives 85.71, which becomes 86.
                pulserate = (Form2.Setpulse * (60 / seconds))
                HR.Text = CType(pulserate, String)

            End If
        End If


    End Sub

    Private Sub TSTOP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSTOP.TextChanged

    End Sub

    Private Sub TSTART_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSTART.TextChanged

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim regfilename As String
        Dim eyear As Integer
        ' A year check runs before anything else, and past the limit the application exits before
        ' any registration work.
        eyear = DateAndTime.Year(Now)
        If eyear > 2099 Then
            MsgBox("This version is expired.  Visit our website for an update", MsgBoxStyle.OkOnly, "VERSION EXPIRED")
            Application.Exit()
            Exit Sub

        End If

        regdata = Dns.GetHostName

        Dim L1 As Integer
        If syscode3 = 0 Then
            Dim i1 As Integer
            Dim c1 As Integer
            L1 = Len(regdata)
            syscode3 = 0

            ' Each character code is weighted by its 1-based position and by 184, and the results
            ' are summed. For example, "AB" gives 184*1*65 + 184*2*66 = 11960 + 24288 = 36248.
            For i1 = 1 To L1

                c1 = Asc(Mid(regdata, i1, 1))
                syscode3 = syscode3 + (184 * i1 * c1)

            Next

        End If

        regfilename = ""

        Dim strplat As String
        strplat = System.Environment.OSVersion.Platform


        Try
            regfilename = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)

        Catch ex As Exception

        End Try

        ' The whole file content is parsed by CInt, so it must hold a single number that CInt
        ' accepts.
        If File.Exists(regfilename & "\ep-reg.txt") = True Then
            Dim textin As StreamReader = New StreamReader(regfilename & "\ep-reg.txt")
            regcode = CInt(textin.ReadToEnd)
            textin.Close()
            ' Host names shorter than three characters never count as registered, even when the
            ' stored code matches.
            If regcode = syscode3 And L1 >= 3 Then
                statuscode = 1
                REGSTATUS.Text = "Registered Version"
            Else
                MsgBox("This version is NOT registered.  Obtain a FREE registration code from www.heartrate-tools.example", MsgBoxStyle.Exclamation, "UNREGISTERED COPY")
                REGSTATUS.Text = "UNREGISTERED COPY"
            End If

        Else

            Try
                regfilename = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)

            Catch ex As Exception

            End Try

            ' A missing file is created holding a zero code, so the next load takes the read path.
            ' That zero still fails the check for any host name whose checksum is nonzero.
            Dim textout As StreamWriter = New StreamWriter(regfilename & "\ep-reg.txt")
            textout.Write("000000")
            textout.Flush()
            textout.Close()

            MsgBox("Welcome to EasyPulse-PPC.  Please register your copy at www.heartrate-tools.example", MsgBoxStyle.Exclamation, "Welcome to EasyPulse")
            REGSTATUS.Text = "UNREGISTERED COPY"

            Exit Sub

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2.Show()
        Form2.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Form5.Show()
        Form5.Location = Me.Location
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Form3 is shown only while statuscode is 0. A registered copy just gets a message box
    ''' instead.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If statuscode = 0 Then
            Form3.Show()
            Form3.Location = Me.Location
            Me.Hide()
        Else
            Dim errornumber As Integer
            errornumber = MsgBox("This copy is already registered.  Thank you.", MsgBoxStyle.OkOnly, "Registered")

        End If

    End Sub

    Private Sub SEC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SEC.TextChanged

    End Sub
End Class
