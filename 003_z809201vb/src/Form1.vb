' A Windows form polls shared coil and register values and mirrors them on screen. On load it
' shows a prompt and then starts Timer1; each tick first runs ScanDI, which paints five indicator
' controls red or black from coils 2 to 6, then ScanProperties, which shows two integer registers
' and turns the value of register 11 into a status message. The start button writes 1 to coil 1,
' which is the form's only write.
Imports Quicker

Public Class Form1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call ScanDI()
        Call ScanProperties()
    End Sub
    Private Sub ScanDI()
        Dim di As Byte


        ' The single variable di is reused for every coil read, and only a value of exactly 1
        ' paints an indicator red; any other value paints it black.
        Call UserShare.UserGetCoil(Convert.ToUInt16(2), di)
        If di = 1 Then
            Limit_XP.BackColor = System.Drawing.Color.Red
        Else
            Limit_XP.BackColor = System.Drawing.Color.Black
        End If

        Call UserShare.UserGetCoil(Convert.ToUInt16(3), di)
        If di = 1 Then
            Limit_XN.BackColor = System.Drawing.Color.Red
        Else
            Limit_XN.BackColor = System.Drawing.Color.Black
        End If

        Call UserShare.UserGetCoil(Convert.ToUInt16(4), di)
        If di = 1 Then
            NHome_X.BackColor = System.Drawing.Color.Red
        Else
            NHome_X.BackColor = System.Drawing.Color.Black
        End If
        Call UserShare.UserGetCoil(Convert.ToUInt16(5), di)
        If di = 1 Then
            Home_X.BackColor = System.Drawing.Color.Red
        Else
            Home_X.BackColor = System.Drawing.Color.Black
        End If
        Call UserShare.UserGetCoil(Convert.ToUInt16(6), di)
        If di = 1 Then
            EMG.BackColor = System.Drawing.Color.Red
        Else
            EMG.BackColor = System.Drawing.Color.Black
        End If

    End Sub

    Private Sub ScanProperties()
        Dim EncoderPulse, LogicPulse, step_motion As Integer

        Call UserShare.UserGetReg_Long(Convert.ToUInt16(7), EncoderPulse)
        label3.Text = EncoderPulse.ToString()
        Call UserShare.UserGetReg_Long(Convert.ToUInt16(9), LogicPulse)
        label4.Text = LogicPulse.ToString()
        ' The step code is not shown as a number but is passed to switch_step to pick the message
        ' in label6.
        Call UserShare.UserGetReg_Long(Convert.ToUInt16(11), step_motion)
        Call switch_step(step_motion)
    End Sub
    Private Sub switch_step(ByVal step_motion As Integer)
        ' Codes 0 to 2 each have their own message, and any other value, including a negative one,
        ' falls through to the error text.
        Select Case step_motion
            Case 0
                label6.Text = "Please click start button to start."
            Case 1
                label6.Text = "Now search near home signal."
            Case 2
                label6.Text = "Now search home signal"
            Case Else
                label6.Text = "error !!! Please check your ISaGRAF I/O connection or Manual."
        End Select
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MessageBox.Show blocks until the user dismisses it, so polling starts only after the
        ' prompt is closed.
        MessageBox.Show("Please start your ISaGRAF application before press start button.", "Button Clicked", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)

        ' At 250 ms the coils and registers are read four times per second.
        Timer1.Interval = 250
        Timer1.Enabled = True
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Call UserShare.UserSetCoil(Convert.ToUInt16(1), 1)
    End Sub
End Class
