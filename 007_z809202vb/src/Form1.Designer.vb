<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label3 = New System.Windows.Forms.Label()
        Me.emg = New System.Windows.Forms.Label()
        Me.StepStatus = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.pulse_mv = New System.Windows.Forms.Label()
        Me.position = New System.Windows.Forms.Label()
        Me.search_sp = New System.Windows.Forms.Label()
        Me.drive_sp = New System.Windows.Forms.Label()
        Me.st_sp = New System.Windows.Forms.Label()
        Me.logic_p = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.Drill = New System.Windows.Forms.Label()
        Me.N_home = New System.Windows.Forms.Label()
        Me.home = New System.Windows.Forms.Label()
        Me.limit_n = New System.Windows.Forms.Label()
        Me.limit_p = New System.Windows.Forms.Label()
        Me.start = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.SuspendLayout()
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(423, 274)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(41, 19)
        Me.label3.Text = "EMG"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'emg
        '
        Me.emg.BackColor = System.Drawing.Color.Black
        Me.emg.Location = New System.Drawing.Point(423, 237)
        Me.emg.Name = "emg"
        Me.emg.Size = New System.Drawing.Size(40, 35)
        '
        'StepStatus
        '
        Me.StepStatus.Location = New System.Drawing.Point(83, 169)
        Me.StepStatus.Name = "StepStatus"
        Me.StepStatus.Size = New System.Drawing.Size(424, 20)
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(13, 169)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(55, 20)
        Me.label1.Text = "status : "
        '
        'pulse_mv
        '
        Me.pulse_mv.Location = New System.Drawing.Point(295, 138)
        Me.pulse_mv.Name = "pulse_mv"
        Me.pulse_mv.Size = New System.Drawing.Size(100, 20)
        Me.pulse_mv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'position
        '
        Me.position.Location = New System.Drawing.Point(295, 105)
        Me.position.Name = "position"
        Me.position.Size = New System.Drawing.Size(100, 20)
        Me.position.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'search_sp
        '
        Me.search_sp.Location = New System.Drawing.Point(293, 71)
        Me.search_sp.Name = "search_sp"
        Me.search_sp.Size = New System.Drawing.Size(100, 20)
        Me.search_sp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'drive_sp
        '
        Me.drive_sp.Location = New System.Drawing.Point(93, 138)
        Me.drive_sp.Name = "drive_sp"
        Me.drive_sp.Size = New System.Drawing.Size(100, 20)
        Me.drive_sp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'st_sp
        '
        Me.st_sp.Location = New System.Drawing.Point(93, 107)
        Me.st_sp.Name = "st_sp"
        Me.st_sp.Size = New System.Drawing.Size(100, 20)
        Me.st_sp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'logic_p
        '
        Me.logic_p.Location = New System.Drawing.Point(97, 71)
        Me.logic_p.Name = "logic_p"
        Me.logic_p.Size = New System.Drawing.Size(100, 20)
        Me.logic_p.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(359, 274)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(41, 19)
        Me.label19.Text = "Drill"
        Me.label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label18
        '
        Me.label18.Location = New System.Drawing.Point(280, 273)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(60, 19)
        Me.label18.Text = "NHome"
        Me.label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(228, 273)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(41, 19)
        Me.label17.Text = "Home"
        Me.label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(158, 273)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(41, 19)
        Me.label16.Text = "LM-"
        Me.label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(83, 273)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(41, 19)
        Me.label15.Text = "LM+"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(13, 273)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(41, 19)
        Me.label14.Text = "start"
        Me.label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(200, 105)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(87, 19)
        Me.label13.Text = "Next Position"
        Me.label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(193, 138)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(94, 19)
        Me.label12.Text = "pulse to move"
        Me.label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(200, 71)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(87, 19)
        Me.label11.Text = "search speed"
        Me.label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(13, 138)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(87, 19)
        Me.label10.Text = "drive speed"
        Me.label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(13, 107)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(87, 19)
        Me.label9.Text = "start speed"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(13, 71)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(87, 19)
        Me.label8.Text = "X axis pulse"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(13, 14)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(399, 22)
        Me.label7.Text = "Pleas press start button to start motion. "
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(12, 192)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(111, 21)
        Me.button1.TabIndex = 70
        Me.button1.Text = "start"
        '
        'Drill
        '
        Me.Drill.BackColor = System.Drawing.Color.Black
        Me.Drill.Location = New System.Drawing.Point(359, 237)
        Me.Drill.Name = "Drill"
        Me.Drill.Size = New System.Drawing.Size(40, 35)
        '
        'N_home
        '
        Me.N_home.BackColor = System.Drawing.Color.Black
        Me.N_home.Location = New System.Drawing.Point(293, 237)
        Me.N_home.Name = "N_home"
        Me.N_home.Size = New System.Drawing.Size(40, 35)
        '
        'home
        '
        Me.home.BackColor = System.Drawing.Color.Black
        Me.home.Location = New System.Drawing.Point(228, 237)
        Me.home.Name = "home"
        Me.home.Size = New System.Drawing.Size(40, 35)
        '
        'limit_n
        '
        Me.limit_n.BackColor = System.Drawing.Color.Black
        Me.limit_n.Location = New System.Drawing.Point(158, 237)
        Me.limit_n.Name = "limit_n"
        Me.limit_n.Size = New System.Drawing.Size(40, 35)
        '
        'limit_p
        '
        Me.limit_p.BackColor = System.Drawing.Color.Black
        Me.limit_p.Location = New System.Drawing.Point(83, 237)
        Me.limit_p.Name = "limit_p"
        Me.limit_p.Size = New System.Drawing.Size(40, 35)
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.Black
        Me.start.Location = New System.Drawing.Point(13, 237)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(40, 35)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(508, 325)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.emg)
        Me.Controls.Add(Me.StepStatus)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.pulse_mv)
        Me.Controls.Add(Me.position)
        Me.Controls.Add(Me.search_sp)
        Me.Controls.Add(Me.drive_sp)
        Me.Controls.Add(Me.st_sp)
        Me.Controls.Add(Me.logic_p)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.label18)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.Drill)
        Me.Controls.Add(Me.N_home)
        Me.Controls.Add(Me.home)
        Me.Controls.Add(Me.limit_n)
        Me.Controls.Add(Me.limit_p)
        Me.Controls.Add(Me.start)
        Me.Name = "Form1"
        Me.Text = "i8092f VB.NET demo ISaGRAF  Project ""z8092_02"""
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents emg As System.Windows.Forms.Label
    Private WithEvents StepStatus As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents pulse_mv As System.Windows.Forms.Label
    Private WithEvents position As System.Windows.Forms.Label
    Private WithEvents search_sp As System.Windows.Forms.Label
    Private WithEvents drive_sp As System.Windows.Forms.Label
    Private WithEvents st_sp As System.Windows.Forms.Label
    Private WithEvents logic_p As System.Windows.Forms.Label
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents Drill As System.Windows.Forms.Label
    Private WithEvents N_home As System.Windows.Forms.Label
    Private WithEvents home As System.Windows.Forms.Label
    Private WithEvents limit_n As System.Windows.Forms.Label
    Private WithEvents limit_p As System.Windows.Forms.Label
    Private WithEvents start As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
