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
        Me.label7 = New System.Windows.Forms.Label()
        Me.EMG = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.Home_X = New System.Windows.Forms.Label()
        Me.NHome_X = New System.Windows.Forms.Label()
        Me.Limit_XN = New System.Windows.Forms.Label()
        Me.Limit_XP = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.SuspendLayout()
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(265, 162)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(57, 20)
        Me.label7.Text = "EMG"
        '
        'EMG
        '
        Me.EMG.BackColor = System.Drawing.Color.Black
        Me.EMG.Location = New System.Drawing.Point(265, 126)
        Me.EMG.Name = "EMG"
        Me.EMG.Size = New System.Drawing.Size(38, 36)
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(74, 93)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(288, 20)
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(23, 93)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(45, 20)
        Me.label5.Text = "Status :"
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(201, 162)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(57, 20)
        Me.label12.Text = "Home"
        '
        'label15
        '
        Me.label15.Location = New System.Drawing.Point(138, 162)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(57, 20)
        Me.label15.Text = "NHome"
        '
        'label16
        '
        Me.label16.Location = New System.Drawing.Point(75, 162)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(43, 20)
        Me.label16.Text = "limit-"
        '
        'label17
        '
        Me.label17.Location = New System.Drawing.Point(16, 162)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(43, 20)
        Me.label17.Text = "limit+"
        '
        'label19
        '
        Me.label19.Location = New System.Drawing.Point(16, 182)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(100, 20)
        Me.label19.Text = "X_DI status"
        '
        'Home_X
        '
        Me.Home_X.BackColor = System.Drawing.Color.Black
        Me.Home_X.Location = New System.Drawing.Point(201, 126)
        Me.Home_X.Name = "Home_X"
        Me.Home_X.Size = New System.Drawing.Size(38, 36)
        '
        'NHome_X
        '
        Me.NHome_X.BackColor = System.Drawing.Color.Black
        Me.NHome_X.Location = New System.Drawing.Point(138, 126)
        Me.NHome_X.Name = "NHome_X"
        Me.NHome_X.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_XN
        '
        Me.Limit_XN.BackColor = System.Drawing.Color.Black
        Me.Limit_XN.Location = New System.Drawing.Point(80, 126)
        Me.Limit_XN.Name = "Limit_XN"
        Me.Limit_XN.Size = New System.Drawing.Size(38, 36)
        '
        'Limit_XP
        '
        Me.Limit_XP.BackColor = System.Drawing.Color.Black
        Me.Limit_XP.Location = New System.Drawing.Point(21, 126)
        Me.Limit_XP.Name = "Limit_XP"
        Me.Limit_XP.Size = New System.Drawing.Size(38, 36)
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(129, 33)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(100, 20)
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(129, 13)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(100, 20)
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(23, 33)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(100, 20)
        Me.label2.Text = "Encoder Pulse"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(23, 13)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(100, 20)
        Me.label1.Text = "Logic Pulse"
        '
        'button1
        '
        Me.button1.Location = New System.Drawing.Point(23, 70)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(72, 20)
        Me.button1.TabIndex = 17
        Me.button1.Text = "Start"
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(378, 215)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.EMG)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.Home_X)
        Me.Controls.Add(Me.NHome_X)
        Me.Controls.Add(Me.Limit_XN)
        Me.Controls.Add(Me.Limit_XP)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents EMG As System.Windows.Forms.Label
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents Home_X As System.Windows.Forms.Label
    Private WithEvents NHome_X As System.Windows.Forms.Label
    Private WithEvents Limit_XN As System.Windows.Forms.Label
    Private WithEvents Limit_XP As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer



End Class
