<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.REGSTATUS = New System.Windows.Forms.TextBox
        Me.Beats = New System.Windows.Forms.TextBox
        Me.TSTART = New System.Windows.Forms.TextBox
        Me.TSTOP = New System.Windows.Forms.TextBox
        Me.SEC = New System.Windows.Forms.TextBox
        Me.HR = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.STATUS = New System.Windows.Forms.TextBox
        Me.Labels1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "EasyPulse-PPC"
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem8)
        Me.MenuItem1.Text = "EasyPulse"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "Disclaimer"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Register"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "About"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "-"
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "Exit Program"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(12, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(213, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "START"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.Text = "Beats to Count:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.Text = "Start Time:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.Text = "Stop Time:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 22)
        Me.Label4.Text = "Seconds Elapsed:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 22)
        Me.Label5.Text = "Approximate HR:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(201, 19)
        Me.Label6.Text = "NOTE: For Educational Use Only."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 22)
        Me.Label7.Text = "Not Valid for clinical decision making"
        '
        'REGSTATUS
        '
        Me.REGSTATUS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.REGSTATUS.Location = New System.Drawing.Point(56, 228)
        Me.REGSTATUS.Name = "REGSTATUS"
        Me.REGSTATUS.ReadOnly = True
        Me.REGSTATUS.Size = New System.Drawing.Size(136, 21)
        Me.REGSTATUS.TabIndex = 16
        '
        'Beats
        '
        Me.Beats.Location = New System.Drawing.Point(124, 36)
        Me.Beats.Name = "Beats"
        Me.Beats.ReadOnly = True
        Me.Beats.Size = New System.Drawing.Size(37, 21)
        Me.Beats.TabIndex = 17
        '
        'TSTART
        '
        Me.TSTART.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TSTART.Location = New System.Drawing.Point(112, 84)
        Me.TSTART.Name = "TSTART"
        Me.TSTART.ReadOnly = True
        Me.TSTART.Size = New System.Drawing.Size(111, 21)
        Me.TSTART.TabIndex = 18
        '
        'TSTOP
        '
        Me.TSTOP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TSTOP.Location = New System.Drawing.Point(112, 106)
        Me.TSTOP.Name = "TSTOP"
        Me.TSTOP.ReadOnly = True
        Me.TSTOP.Size = New System.Drawing.Size(111, 21)
        Me.TSTOP.TabIndex = 19
        '
        'SEC
        '
        Me.SEC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SEC.Location = New System.Drawing.Point(112, 128)
        Me.SEC.Name = "SEC"
        Me.SEC.ReadOnly = True
        Me.SEC.Size = New System.Drawing.Size(111, 21)
        Me.SEC.TabIndex = 20
        '
        'HR
        '
        Me.HR.Location = New System.Drawing.Point(112, 156)
        Me.HR.Name = "HR"
        Me.HR.ReadOnly = True
        Me.HR.Size = New System.Drawing.Size(52, 21)
        Me.HR.TabIndex = 21
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Button2.Location = New System.Drawing.Point(168, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 20)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Change"
        '
        'STATUS
        '
        Me.STATUS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.STATUS.Location = New System.Drawing.Point(112, 62)
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        Me.STATUS.Size = New System.Drawing.Size(111, 21)
        Me.STATUS.TabIndex = 32
        '
        'Labels1
        '
        Me.Labels1.Location = New System.Drawing.Point(12, 60)
        Me.Labels1.Name = "Labels1"
        Me.Labels1.Size = New System.Drawing.Size(100, 22)
        Me.Labels1.Text = "Status:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(172, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 22)
        Me.Label9.Text = "bpm"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.STATUS)
        Me.Controls.Add(Me.Labels1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.HR)
        Me.Controls.Add(Me.SEC)
        Me.Controls.Add(Me.TSTOP)
        Me.Controls.Add(Me.TSTART)
        Me.Controls.Add(Me.Beats)
        Me.Controls.Add(Me.REGSTATUS)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "v2.35"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents REGSTATUS As System.Windows.Forms.TextBox
    Friend WithEvents Beats As System.Windows.Forms.TextBox
    Friend WithEvents TSTART As System.Windows.Forms.TextBox
    Friend WithEvents TSTOP As System.Windows.Forms.TextBox
    Friend WithEvents SEC As System.Windows.Forms.TextBox
    Friend WithEvents HR As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents STATUS As System.Windows.Forms.TextBox
    Friend WithEvents Labels1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
