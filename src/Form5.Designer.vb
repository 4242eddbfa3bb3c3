<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.DISCLAIM = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DISCLAIM
        '
        Me.DISCLAIM.Location = New System.Drawing.Point(20, 48)
        Me.DISCLAIM.Multiline = True
        Me.DISCLAIM.Name = "DISCLAIM"
        Me.DISCLAIM.ReadOnly = True
        Me.DISCLAIM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DISCLAIM.Size = New System.Drawing.Size(196, 176)
        Me.DISCLAIM.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(36, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 20)
        Me.Label1.Text = "For Educational Use Only"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(51, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 21)
        Me.Label8.Text = "©2010 Caltelix, LLC"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "I Agree"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(124, 232)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 24)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "I Disagree"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DISCLAIM)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form5"
        Me.Text = "EasyPulse Disclaimer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DISCLAIM As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
