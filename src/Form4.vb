' Sends the user to either Form5 or Form1 and sets the About text according to the platform it
' runs on. Each move shows the next form at this form's position and hides this one, so the user
' sees a single window.
Imports Microsoft.VisualBasic
Imports System
Public Class Form4
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form5.Show()
        Form5.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Show()
        Form1.Location = Me.Location
        Me.Hide()

    End Sub

    Private Sub Form4_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Other forms are hidden rather than closed, so closing this one ends the whole
        ' application explicitly.
        Application.Exit()
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only WinCE and Win32NT change About; on any other platform it keeps its designer text.
        Dim os As PlatformID = Environment.OSVersion.Platform
        If os = PlatformID.WinCE Then
            About.Text = "EasyPulse for Pocket PC"
        End If
        If os = PlatformID.Win32NT Then
            About.Text = "EasyPulse for Windows"
        End If

    End Sub
End Class
