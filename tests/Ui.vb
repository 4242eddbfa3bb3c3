''' <summary>
''' Runs a test's steps as the program runs them: on one UI thread of their own, so that the forms'
''' default instances are new, with the application-data folder pointed at a new temporary folder.
''' A timer answers the message boxes that the steps raise, once each has been open AnswerAfterMs,
''' and keeps their captions.
''' </summary>
Public Module Ui
    Public Captions As List(Of String)
    Public AppData As String
    Public AnswerAfterMs As Integer
    Private steps As Action
    Private failure As Exception

    Public Sub Run(testSteps As Action)
        AppData = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), "config")
        Directory.CreateDirectory(AppData)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", AppData)
        Captions = New List(Of String)
        steps = testSteps
        AnswerAfterMs = 0
        failure = Nothing
        Dim thread As New Thread(AddressOf UiThread)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The path under which the program keeps the named file, built as the program builds it.</summary>
    Public Function Saved(name As String) As String
        Return AppData & "\" & name
    End Function

    Private Sub UiThread()
        Dim box As Form = Nothing
        Dim since As Date
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().DeclaringType IsNot GetType(MessageBox) Then Continue For
                    If f IsNot box Then box = f : since = Now
                    If (Now - since).TotalMilliseconds >= AnswerAfterMs Then
                        Captions.Add(f.Text)
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            steps()
        Catch ex As Exception
            failure = ex
        End Try
        timer.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Module
