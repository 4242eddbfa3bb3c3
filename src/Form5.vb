' Starts the application and shows a disclaimer. Its first button picks the next screen by
' checking for ep-pref.txt in the user's application data folder. If the file exists, its contents
' go to Form2.Setpulse and Form1 opens with that value in Beats. Otherwise the file is created
' holding "000000" and Form2 opens. Either way, the next form takes this form's position and this
' form is hidden. The second button and closing this form both end the application.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Public Class Form5
    Public rundisclaim As Integer

    ''' <summary>
    ''' The entry point runs the message loop on the default Form5 instance.
    ''' </summary>
    Shared Sub Main()

        Application.Run(Form5)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim user_appdata_path As String = ""
        ' Any failure to look up the folder is ignored, and the path keeps its initial value.
        Try
            user_appdata_path = _
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

        Catch XC As Exception
        End Try

        ' Only the file's presence decides the branch; its contents are not checked here.
        If File.Exists(user_appdata_path & "\ep-pref.txt") Then
            Dim sRead As New System.IO.StreamReader(user_appdata_path & "\ep-pref.txt")
            ' The whole file is converted to the number of beats, so the placeholder "000000" gives
            ' 0, and Beats shows that number.
            Form2.Setpulse = sRead.ReadToEnd
            ' The file is closed before Form1 is shown, so it is not held open while the next
            ' screen runs.
            sRead.Close()
            Form1.Beats.Text = Form2.Setpulse
            Form1.Show()
            Form1.Location = Me.Location
            Me.Hide()
        Else
            Try
                user_appdata_path = _
                Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

            Catch XC As Exception
            End Try

            ' StreamWriter creates or overwrites the file. After the placeholder is written, the
            ' next click takes the branch that goes to Form1.
            Dim sWrite As New System.IO.StreamWriter(user_appdata_path & "\ep-pref.txt")
            sWrite.Write("000000")
            sWrite.Flush()
            sWrite.Close()
            ' On a first run, the user goes to Form2 instead of Form1.
            Form2.Show()
            Form2.Location = Me.Location
            Me.Hide()


        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Ends every form, including hidden ones, not only this one.
        Application.Exit()

    End Sub

    Private Sub Form5_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Application.Exit()

    End Sub

    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text is built by appending pieces, and each piece ends in a space so words at the
        ' joins stay apart.
        DISCLAIM.Text = "This software may not be distributed, copied or reproduced under any circumstances without the express "
        DISCLAIM.Text &= "permission of the author.  You may not reverse-engineer, disassemble or modify the program in any way. "
        DISCLAIM.Text &= "The author has made every effort to ensure that the information provided by this software is accurate and "
        DISCLAIM.Text &= "within generally accepted medical standards at the time of publication. However, as medical science is "
        DISCLAIM.Text &= "constantly changing and human error is always possible, the author and any other party involved with the "
        DISCLAIM.Text &= "publication of this software do not warrant that it is accurate or complete, nor are they responsible for "
        DISCLAIM.Text &= "omissions or errors or for any outcomes resulting from the use of this software. This application is for "
        DISCLAIM.Text &= "educational use only. It should not be used to make decisions affecting patient care. "
        DISCLAIM.Text &= "IN NO EVENT SHALL THE AUTHOR BE LIABLE TO ANY PARTY FOR DIRECT, INDIRECT, SPECIAL, INCIDENTAL, OR "
        DISCLAIM.Text &= "CONSEQUENTIAL DAMAGES, INCLUDING LOST PROFITS, ARISING OUT OF THE USE OF THIS SOFTWARE AND ITS DOCUMENTATION, "
        DISCLAIM.Text &= "EVEN IF THE AUTHOR HAS BEEN ADVISED OF THE POSSIBILITY OF SUCH DAMAGE. "
        DISCLAIM.Text &= "THE AUTHOR SPECIFICALLY DISCLAIMS ANY WARRANTIES, INCLUDING, BUT NOT LIMITED TO, THE IMPLIED WARRANTIES OF "
        DISCLAIM.Text &= "MERCHANTABILITY AND FITNESS FOR A PARTICULAR PURPOSE. THE SOFTWARE PROVIDED HEREUNDER IS ON AN 'AS IS' BASIS, "
        DISCLAIM.Text &= "AND THE AUTHOR HAS NO OBLIGATIONS TO PROVIDE MAINTENANCE, SUPPORT, UPDATES, ENHANCEMENTS, OR MODIFICATIONS. "

    End Sub
End Class
