<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form3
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UID = New System.Windows.Forms.TextBox()
        Me.UNLOCK = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 20)
        Me.Label1.Text = "Register your copy of EasyPulse"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 36)
        Me.Label2.Text = "Obtain the Unlock Code from our website"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "User Name:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Unlock Code #"
        '
        'UID
        '
        Me.UID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UID.Location = New System.Drawing.Point(124, 132)
        Me.UID.Name = "UID"
        Me.UID.ReadOnly = True
        Me.UID.Size = New System.Drawing.Size(100, 21)
        Me.UID.TabIndex = 6
        '
        'UNLOCK
        '
        Me.UNLOCK.Location = New System.Drawing.Point(124, 168)
        Me.UNLOCK.Name = "UNLOCK"
        Me.UNLOCK.Size = New System.Drawing.Size(100, 21)
        Me.UNLOCK.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 20)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Main Menu"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(128, 208)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 20)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Register"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(68, 236)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 20)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Exit Program"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.UNLOCK)
        Me.Controls.Add(Me.UID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form3"
        Me.Text = "Register EasyPulse"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UID As System.Windows.Forms.TextBox
    Friend WithEvents UNLOCK As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
