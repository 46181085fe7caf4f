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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label28 = New System.Windows.Forms.Label
        Me.label99 = New System.Windows.Forms.Label
        Me.emg = New System.Windows.Forms.Label
        Me.label36 = New System.Windows.Forms.Label
        Me.label35 = New System.Windows.Forms.Label
        Me.label34 = New System.Windows.Forms.Label
        Me.label33 = New System.Windows.Forms.Label
        Me.label32 = New System.Windows.Forms.Label
        Me.label31 = New System.Windows.Forms.Label
        Me.label30 = New System.Windows.Forms.Label
        Me.label29 = New System.Windows.Forms.Label
        Me.Total_p = New System.Windows.Forms.Label
        Me.label27 = New System.Windows.Forms.Label
        Me.status_bar = New System.Windows.Forms.Label
        Me.label26 = New System.Windows.Forms.Label
        Me.label25 = New System.Windows.Forms.Label
        Me.label20 = New System.Windows.Forms.Label
        Me.speed = New System.Windows.Forms.Label
        Me.label23 = New System.Windows.Forms.Label
        Me.nxt_pos = New System.Windows.Forms.Label
        Me.cur_pos = New System.Windows.Forms.Label
        Me.label24 = New System.Windows.Forms.Label
        Me.label10 = New System.Windows.Forms.Label
        Me.label11 = New System.Windows.Forms.Label
        Me.label13 = New System.Windows.Forms.Label
        Me.label14 = New System.Windows.Forms.Label
        Me.label12 = New System.Windows.Forms.Label
        Me.label15 = New System.Windows.Forms.Label
        Me.label16 = New System.Windows.Forms.Label
        Me.label17 = New System.Windows.Forms.Label
        Me.label18 = New System.Windows.Forms.Label
        Me.label19 = New System.Windows.Forms.Label
        Me.Home_Y = New System.Windows.Forms.Label
        Me.NHome_Y = New System.Windows.Forms.Label
        Me.Limit_YN = New System.Windows.Forms.Label
        Me.Limit_YP = New System.Windows.Forms.Label
        Me.Home_X = New System.Windows.Forms.Label
        Me.NHome_X = New System.Windows.Forms.Label
        Me.Limit_XN = New System.Windows.Forms.Label
        Me.Limit_XP = New System.Windows.Forms.Label
        Me.comboBox1 = New System.Windows.Forms.ComboBox
        Me.button1 = New System.Windows.Forms.Button
        Me.label9 = New System.Windows.Forms.Label
        Me.label8 = New System.Windows.Forms.Label
        Me.label7 = New System.Windows.Forms.Label
        Me.label6 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'label28
        '
        Me.label28.Location = New System.Drawing.Point(575, 395)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(57, 20)
        Me.label28.Text = "EMG"
        Me.label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label99
        '
        Me.label99.Location = New System.Drawing.Point(573, 415)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(57, 20)
        Me.label99.Text = "ALL_DI"
        Me.label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'emg
        '
        Me.emg.BackColor = System.Drawing.Color.Black
        Me.emg.Location = New System.Drawing.Point(583, 359)
        Me.emg.Name = "emg"
        Me.emg.Size = New System.Drawing.Size(38, 36)
        '
        'label36
        '
        Me.label36.Location = New System.Drawing.Point(359, 295)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(22, 20)
        Me.label36.Text = "16"
        Me.label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label35
        '
        Me.label35.Location = New System.Drawing.Point(319, 295)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(22, 20)
        Me.label35.Text = "14"
        Me.label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label34
        '
        Me.label34.Location = New System.Drawing.Point(79, 295)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(22, 20)
        Me.label34.Text = "2"
        Me.label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label33
        '
        Me.label33.Location = New System.Drawing.Point(119, 295)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(22, 20)
        Me.label33.Text = "4"
        Me.label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label32
        '
        Me.label32.Location = New System.Drawing.Point(159, 295)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(22, 20)
        Me.label32.Text = "6"
        Me.label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label31
        '
        Me.label31.Location = New System.Drawing.Point(199, 295)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(22, 20)
        Me.label31.Text = "8"
        Me.label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label30
        '
        Me.label30.Location = New System.Drawing.Point(239, 295)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(22, 20)
        Me.label30.Text = "10"
        Me.label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label29
        '
        Me.label29.Location = New System.Drawing.Point(279, 295)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(22, 20)
        Me.label29.Text = "12"
        Me.label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Total_p
        '
        Me.Total_p.Location = New System.Drawing.Point(480, 229)
        Me.Total_p.Name = "Total_p"
        Me.Total_p.Size = New System.Drawing.Size(106, 20)
        '
        'label27
        '
        Me.label27.Location = New System.Drawing.Point(382, 229)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(92, 20)
        Me.label27.Text = "Total Of Points"
        '
        'status_bar
        '
        Me.status_bar.Location = New System.Drawing.Point(304, 324)
        Me.status_bar.Name = "status_bar"
        Me.status_bar.Size = New System.Drawing.Size(329, 20)
        '
        'label26
        '
        Me.label26.Location = New System.Drawing.Point(249, 324)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(55, 20)
        Me.label26.Text = "status : "
        '
        'label25
        '
        Me.label25.Location = New System.Drawing.Point(3, 0)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(479, 25)
        Me.label25.Text = "please press start button to start mtion"
        '
        'label20
        '
        Me.label20.Location = New System.Drawing.Point(387, 183)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(85, 20)
        Me.label20.Text = "drive speed"
        '
        'speed
        '
        Me.speed.Location = New System.Drawing.Point(387, 203)
        Me.speed.Name = "speed"
        Me.speed.Size = New System.Drawing.Size(138, 20)
        '
        'label23
        '
        Me.label23.Location = New System.Drawing.Point(387, 123)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(118, 20)
        Me.label23.Text = "Current Position"
        '
        'nxt_pos
        '
        Me.nxt_pos.Location = New System.Drawing.Point(387, 103)
        Me.nxt_pos.Name = "nxt_pos"
        Me.nxt_pos.Size = New System.Drawing.Size(138, 20)
        '
        'cur_pos
        '
        Me.cur_pos.Location = New System.Drawing.Point(387, 163)
        Me.cur_pos.Name = "cur_pos"
        Me.cur_pos.Size = New System.Drawing.Size(139, 20)
        '
        'label24
        '
        Me.label24.Location = New System.Drawing.Point(387, 50)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(118, 20)
        Me.label24.Text = "Next Position"
        '
        'label10
        '
        Me.label10.Location = New System.Drawing.Point(484, 395)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(57, 20)
        Me.label10.Text = "Home"
        '
        'label11
        '
        Me.label11.Location = New System.Drawing.Point(421, 395)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(57, 20)
        Me.label11.Text = "NHome"
        '
        'label13
        '
        Me.label13.Location = New System.Drawing.Point(358, 395)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(43, 20)
        Me.label13.Text = "limit-"
        '
        'label14
        '
        Me.label14.Location = New System.Drawing.Point(299, 395)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(43, 20)
        Me.label14.Text = "limit+"
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(195, 395)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(57, 20)
        Me.label12.Text = "Home"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(132, 395)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(57, 20)
        Me.label15.Text = "NHome"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(69, 395)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(43, 20)
        Me.label16.Text = "limit-"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(10, 395)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(43, 20)
        Me.label17.Text = "limit+"
        '
        'label18
        '
        Me.label18.Location = New System.Drawing.Point(299, 419)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(100, 20)
        Me.label18.Text = "Y_DI status"
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(12, 419)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(100, 20)
        Me.label19.Text = "X_DI status"
        '
        'Home_Y
        '
        Me.Home_Y.BackColor = System.Drawing.Color.Black
        Me.Home_Y.Location = New System.Drawing.Point(477, 359)
        Me.Home_Y.Name = "Home_Y"
        Me.Home_Y.Size = New System.Drawing.Size(38, 36)
        '
        'NHome_Y
        '
        Me.NHome_Y.BackColor = System.Drawing.Color.Black
        Me.NHome_Y.Location = New System.Drawing.Point(416, 359)
        Me.NHome_Y.Name = "NHome_Y"
        Me.NHome_Y.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_YN
        '
        Me.Limit_YN.BackColor = System.Drawing.Color.Black
        Me.Limit_YN.Location = New System.Drawing.Point(356, 359)
        Me.Limit_YN.Name = "Limit_YN"
        Me.Limit_YN.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_YP
        '
        Me.Limit_YP.BackColor = System.Drawing.Color.Black
        Me.Limit_YP.Location = New System.Drawing.Point(299, 359)
        Me.Limit_YP.Name = "Limit_YP"
        Me.Limit_YP.Size = New System.Drawing.Size(38, 36)
        '
        'Home_X
        '
        Me.Home_X.BackColor = System.Drawing.Color.Black
        Me.Home_X.Location = New System.Drawing.Point(195, 359)
        Me.Home_X.Name = "Home_X"
        Me.Home_X.Size = New System.Drawing.Size(38, 36)
        '
        'NHome_X
        '
        Me.NHome_X.BackColor = System.Drawing.Color.Black
        Me.NHome_X.Location = New System.Drawing.Point(132, 359)
        Me.NHome_X.Name = "NHome_X"
        Me.NHome_X.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_XN
        '
        Me.Limit_XN.BackColor = System.Drawing.Color.Black
        Me.Limit_XN.Location = New System.Drawing.Point(74, 359)
        Me.Limit_XN.Name = "Limit_XN"
        Me.Limit_XN.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_XP
        '
        Me.Limit_XP.BackColor = System.Drawing.Color.Black
        Me.Limit_XP.Location = New System.Drawing.Point(15, 359)
        Me.Limit_XP.Name = "Limit_XP"
        Me.Limit_XP.Size = New System.Drawing.Size(38, 36)
        '
        'comboBox1
        '
        Me.comboBox1.Items.Add("File 1")
        Me.comboBox1.Items.Add("File 2")
        Me.comboBox1.Location = New System.Drawing.Point(127, 321)
        Me.comboBox1.Name = "comboBox1"
        Me.comboBox1.Size = New System.Drawing.Size(100, 23)
        Me.comboBox1.TabIndex = 99
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(5, 319)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(87, 25)
        Me.button1.TabIndex = 98
        Me.button1.Text = "start"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(28, 172)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(22, 20)
        Me.label9.Text = "6"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label8
        '
        Me.label8.Location = New System.Drawing.Point(28, 252)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(22, 20)
        Me.label8.Text = "2"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(28, 212)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(22, 20)
        Me.label7.Text = "4"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(28, 132)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(22, 20)
        Me.label6.Text = "8"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(28, 92)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(22, 20)
        Me.label5.Text = "10"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(28, 52)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(22, 20)
        Me.label4.Text = "12"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label3
        '
        Me.label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.label3.Location = New System.Drawing.Point(387, 292)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(116, 20)
        Me.label3.Text = "Position X (Pulse)"
        '
        'label2
        '
        Me.label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.label2.Location = New System.Drawing.Point(31, 292)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(25, 20)
        Me.label2.Text = "0"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label1
        '
        Me.label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.label1.Location = New System.Drawing.Point(5, 25)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(115, 20)
        Me.label1.Text = "Position Y (Pulse)"
        '
        'pictureBox1
        '
        Me.pictureBox1.BackColor = System.Drawing.Color.White
        Me.pictureBox1.Location = New System.Drawing.Point(56, 52)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(320, 240)
        '
        'Timer1
        '
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(387, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 20)
        Me.Label21.Text = "X"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(442, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 20)
        Me.Label22.Text = "Y"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label37.Location = New System.Drawing.Point(442, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 20)
        Me.Label37.Text = "Y"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label38.Location = New System.Drawing.Point(387, 143)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 20)
        Me.Label38.Text = "X"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(638, 455)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.label28)
        Me.Controls.Add(Me.label99)
        Me.Controls.Add(Me.emg)
        Me.Controls.Add(Me.label36)
        Me.Controls.Add(Me.label35)
        Me.Controls.Add(Me.label34)
        Me.Controls.Add(Me.label33)
        Me.Controls.Add(Me.label32)
        Me.Controls.Add(Me.label31)
        Me.Controls.Add(Me.label30)
        Me.Controls.Add(Me.label29)
        Me.Controls.Add(Me.Total_p)
        Me.Controls.Add(Me.label27)
        Me.Controls.Add(Me.status_bar)
        Me.Controls.Add(Me.label26)
        Me.Controls.Add(Me.label25)
        Me.Controls.Add(Me.label20)
        Me.Controls.Add(Me.speed)
        Me.Controls.Add(Me.label23)
        Me.Controls.Add(Me.nxt_pos)
        Me.Controls.Add(Me.cur_pos)
        Me.Controls.Add(Me.label24)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label18)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.Home_Y)
        Me.Controls.Add(Me.NHome_Y)
        Me.Controls.Add(Me.Limit_YN)
        Me.Controls.Add(Me.Limit_YP)
        Me.Controls.Add(Me.Home_X)
        Me.Controls.Add(Me.NHome_X)
        Me.Controls.Add(Me.Limit_XN)
        Me.Controls.Add(Me.Limit_XP)
        Me.Controls.Add(Me.comboBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Name = "Form1"
        Me.Text = "i8094 VB.NET demo ISaGRAF Project ""z8094_3"""
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label28 As System.Windows.Forms.Label
    Private WithEvents label99 As System.Windows.Forms.Label
    Private WithEvents emg As System.Windows.Forms.Label
    Private WithEvents label36 As System.Windows.Forms.Label
    Private WithEvents label35 As System.Windows.Forms.Label
    Private WithEvents label34 As System.Windows.Forms.Label
    Private WithEvents label33 As System.Windows.Forms.Label
    Private WithEvents label32 As System.Windows.Forms.Label
    Private WithEvents label31 As System.Windows.Forms.Label
    Private WithEvents label30 As System.Windows.Forms.Label
    Private WithEvents label29 As System.Windows.Forms.Label
    Private WithEvents Total_p As System.Windows.Forms.Label
    Private WithEvents label27 As System.Windows.Forms.Label
    Private WithEvents status_bar As System.Windows.Forms.Label
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents label25 As System.Windows.Forms.Label
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents speed As System.Windows.Forms.Label
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents nxt_pos As System.Windows.Forms.Label
    Private WithEvents cur_pos As System.Windows.Forms.Label
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents Home_Y As System.Windows.Forms.Label
    Private WithEvents NHome_Y As System.Windows.Forms.Label
    Private WithEvents Limit_YN As System.Windows.Forms.Label
    Private WithEvents Limit_YP As System.Windows.Forms.Label
    Private WithEvents Home_X As System.Windows.Forms.Label
    Private WithEvents NHome_X As System.Windows.Forms.Label
    Private WithEvents Limit_XN As System.Windows.Forms.Label
    Private WithEvents Limit_XP As System.Windows.Forms.Label
    Private WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents Label21 As System.Windows.Forms.Label
    Private WithEvents Label22 As System.Windows.Forms.Label
    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label

End Class
