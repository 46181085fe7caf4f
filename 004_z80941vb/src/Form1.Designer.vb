<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents start As System.Windows.Forms.Label
    Friend WithEvents limit_p As System.Windows.Forms.Label
    Friend WithEvents limit_n As System.Windows.Forms.Label
    Friend WithEvents home As System.Windows.Forms.Label
    Friend WithEvents nhome As System.Windows.Forms.Label
    Friend WithEvents drill As System.Windows.Forms.Label
    Friend WithEvents emg As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents logic_pulse As System.Windows.Forms.Label
    Friend WithEvents start_speed As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents drive_speed As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents search_speed As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents status_bar As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents nxt_pos As System.Windows.Forms.Label
    Friend WithEvents pul_mv As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.start = New System.Windows.Forms.Label
        Me.limit_p = New System.Windows.Forms.Label
        Me.limit_n = New System.Windows.Forms.Label
        Me.home = New System.Windows.Forms.Label
        Me.nhome = New System.Windows.Forms.Label
        Me.drill = New System.Windows.Forms.Label
        Me.emg = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.logic_pulse = New System.Windows.Forms.Label
        Me.start_speed = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.drive_speed = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.search_speed = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.status_bar = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.nxt_pos = New System.Windows.Forms.Label
        Me.pul_mv = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.Black
        Me.start.Location = New System.Drawing.Point(23, 237)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(40, 35)
        '
        'limit_p
        '
        Me.limit_p.BackColor = System.Drawing.Color.Black
        Me.limit_p.Location = New System.Drawing.Point(89, 237)
        Me.limit_p.Name = "limit_p"
        Me.limit_p.Size = New System.Drawing.Size(40, 35)
        '
        'limit_n
        '
        Me.limit_n.BackColor = System.Drawing.Color.Black
        Me.limit_n.Location = New System.Drawing.Point(145, 237)
        Me.limit_n.Name = "limit_n"
        Me.limit_n.Size = New System.Drawing.Size(40, 35)
        '
        'home
        '
        Me.home.BackColor = System.Drawing.Color.Black
        Me.home.Location = New System.Drawing.Point(201, 237)
        Me.home.Name = "home"
        Me.home.Size = New System.Drawing.Size(40, 35)
        '
        'nhome
        '
        Me.nhome.BackColor = System.Drawing.Color.Black
        Me.nhome.Location = New System.Drawing.Point(256, 237)
        Me.nhome.Name = "nhome"
        Me.nhome.Size = New System.Drawing.Size(40, 35)
        '
        'drill
        '
        Me.drill.BackColor = System.Drawing.Color.Black
        Me.drill.Location = New System.Drawing.Point(312, 237)
        Me.drill.Name = "drill"
        Me.drill.Size = New System.Drawing.Size(40, 35)
        '
        'emg
        '
        Me.emg.BackColor = System.Drawing.Color.Black
        Me.emg.Location = New System.Drawing.Point(423, 237)
        Me.emg.Name = "emg"
        Me.emg.Size = New System.Drawing.Size(40, 35)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(23, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.Text = "Start"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(89, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.Text = "LM+"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(145, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.Text = "LM-"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(201, 272)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.Text = "Home"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(256, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 20)
        Me.Label12.Text = "NHome"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(312, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.Text = "Drill"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(423, 272)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 20)
        Me.Label14.Text = "EMG"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(483, 20)
        Me.Label15.Text = "Please press start button to start motion."
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(20, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 20)
        Me.Label16.Text = "X Axis Pulse"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(20, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 20)
        Me.Label17.Text = "Start speed"
        '
        'logic_pulse
        '
        Me.logic_pulse.Location = New System.Drawing.Point(106, 54)
        Me.logic_pulse.Name = "logic_pulse"
        Me.logic_pulse.Size = New System.Drawing.Size(100, 20)
        '
        'start_speed
        '
        Me.start_speed.Location = New System.Drawing.Point(106, 87)
        Me.start_speed.Name = "start_speed"
        Me.start_speed.Size = New System.Drawing.Size(100, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 20)
        Me.Label20.Text = "Drive Speed"
        '
        'drive_speed
        '
        Me.drive_speed.Location = New System.Drawing.Point(106, 123)
        Me.drive_speed.Name = "drive_speed"
        Me.drive_speed.Size = New System.Drawing.Size(100, 20)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(217, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 20)
        Me.Label22.Text = "Search Speed"
        '
        'search_speed
        '
        Me.search_speed.Location = New System.Drawing.Point(314, 54)
        Me.search_speed.Name = "search_speed"
        Me.search_speed.Size = New System.Drawing.Size(100, 20)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(218, 87)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 20)
        Me.Label24.Text = "Next Position"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(218, 123)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 20)
        Me.Label25.Text = "Pulse to Move"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(20, 167)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 20)
        Me.Label26.Text = "status : "
        '
        'status_bar
        '
        Me.status_bar.Location = New System.Drawing.Point(106, 167)
        Me.status_bar.Name = "status_bar"
        Me.status_bar.Size = New System.Drawing.Size(369, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 190)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Start"
        '
        'nxt_pos
        '
        Me.nxt_pos.Location = New System.Drawing.Point(314, 87)
        Me.nxt_pos.Name = "nxt_pos"
        Me.nxt_pos.Size = New System.Drawing.Size(100, 20)
        '
        'pul_mv
        '
        Me.pul_mv.Location = New System.Drawing.Point(314, 123)
        Me.pul_mv.Name = "pul_mv"
        Me.pul_mv.Size = New System.Drawing.Size(100, 20)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(513, 325)
        Me.Controls.Add(Me.pul_mv)
        Me.Controls.Add(Me.nxt_pos)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.status_bar)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.search_speed)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.drive_speed)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.start_speed)
        Me.Controls.Add(Me.logic_pulse)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.emg)
        Me.Controls.Add(Me.drill)
        Me.Controls.Add(Me.nhome)
        Me.Controls.Add(Me.home)
        Me.Controls.Add(Me.limit_n)
        Me.Controls.Add(Me.limit_p)
        Me.Controls.Add(Me.start)
        Me.Name = "Form1"
        Me.Text = "i8094f VB.NET demo ISaGRAF  Project ""z8094_01"""
        Me.ResumeLayout(False)

    End Sub
End Class
