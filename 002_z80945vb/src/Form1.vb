''' <summary>
''' Polls a shared coil and register area every 250 ms and mirrors it on the form. Coils 1–6 and 20
''' colour indicator controls red or black, long registers 7–15 fill text boxes, and short register
''' 17 gives the step number that picks a status message. step_motion is shared state:
''' ScanProperties loads it, ScanStatus may force it to -1, and switch_step reads it. The buttons
''' write coils 1, 21 and 22, and two of them swap visibility only when coil 20 does not read 1.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Order matters here. ScanProperties reloads step_motion from register 17, ScanStatus may then
    ''' override it with -1, and switch_step reads the result last. If ScanStatus ran first, its -1
    ''' would be overwritten on the same tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ScanProperties()
        ScanStatus()
        switch_step()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("Please start your ISaGRAF application before press start button.", "Button Clicked", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        ' Gives step_motion a known starting value before the first tick replaces it from register
        ' 17.
        step_motion = 0
        ' Tick every 250 milliseconds.
        Timer1.Interval = 250
        ' Start the timer.
        Timer1.Enabled = True
    End Sub
    Private Sub ScanStatus()
        ' Reused for every coil read. Only a value of exactly 1 turns an indicator red; any other
        ' byte shows black.
        Dim local_status As Byte
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(1), local_status)
        If local_status = 1 Then
            start.BackColor = Color.Red
        Else
            start.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(2), local_status)
        If local_status = 1 Then
            limit_p.BackColor = Color.Red
        Else
            limit_p.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(3), local_status)
        If local_status = 1 Then
            limit_n.BackColor = Color.Red
        Else
            limit_n.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(4), local_status)
        If local_status = 1 Then
            home.BackColor = Color.Red
        Else
            home.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(5), local_status)
        If local_status = 1 Then
            N_home.BackColor = Color.Red
        Else
            N_home.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(6), local_status)
        If local_status = 1 Then
            Drill.BackColor = Color.Red
        Else
            Drill.BackColor = Color.Black
        End If
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(20), local_status)
        If local_status = 1 Then
            emg.BackColor = Color.Red
            ' -1 matches no case in switch_step, so the error message shows for this tick.
            step_motion = -1
        Else
            emg.BackColor = Color.Black
        End If
    End Sub
    Private Sub ScanProperties()
        ' The register addresses step by two: 7, 9, 11, 13 and 15.
        Dim local_v As Integer = 0
        Quicker.UserShare.UserGetReg_Long(Convert.ToUInt16(7), local_v)
        logic_p.Text = local_v.ToString
        Quicker.UserShare.UserGetReg_Long(Convert.ToUInt16(9), local_v)
        st_sp.Text = local_v.ToString
        Quicker.UserShare.UserGetReg_Long(Convert.ToUInt16(11), local_v)
        drive_sp.Text = local_v.ToString
        Quicker.UserShare.UserGetReg_Long(Convert.ToUInt16(13), local_v)
        search_sp.Text = local_v.ToString
        Quicker.UserShare.UserGetReg_Long(Convert.ToUInt16(15), local_v)
        pulse_mv.Text = local_v.ToString
        ' The Int32 field is handed to the short-register getter and is overwritten on every tick.
        Quicker.UserShare.UserGetReg_Short(Convert.ToUInt16(17), step_motion)
    End Sub
    Private Sub switch_step()
        ' Stays 0 in the cases that do not read register 18.
        Dim sec As Int32 = 0
        Select Case step_motion
            Case 0
                StepStatus.Text = "Idleing."
            Case 1
                StepStatus.Text = "Detecing Near-Home-Switch and Home-Switch."
            Case 2
                Quicker.UserShare.UserGetReg_Short(Convert.ToUInt16(18), sec)
                ' The division yields a Double, which is narrowed back to Int32 by rounding to
                ' even. For example, 2500 gives 2.5 and then 2, while 3500 gives 3.5 and then 4.
                sec = sec / 1000 '--show in second
                StepStatus.Text = "Reset pulse. wait " + sec.ToString + " seconds"
            Case 3
                StepStatus.Text = "now move to position 1."
                ' position.Text is written only in the move steps, so it keeps its last value
                ' through the other steps.
                position.Text = "100000"
            Case 4
                Quicker.UserShare.UserGetReg_Short(Convert.ToUInt16(18), sec)
                sec = sec / 1000 '--show in second
                StepStatus.Text = "Drill work " + sec.ToString + " seconds"
            Case 5
                StepStatus.Text = "now move to position 2."
                position.Text = "250000"
            Case 6
                Quicker.UserShare.UserGetReg_Short(Convert.ToUInt16(18), sec)
                sec = sec / 1000 '--show in second
                StepStatus.Text = "Drill work " + sec.ToString + " seconds"
            Case 7
                StepStatus.Text = "now move to position 3."
                position.Text = "120000"
            Case 8
                Quicker.UserShare.UserGetReg_Short(Convert.ToUInt16(18), sec)
                sec = sec / 1000 '--show in second
                StepStatus.Text = "Drill for " + sec.ToString + " seconds"
            Case 9
                StepStatus.Text = "now back home!!"
            Case 21
                StepStatus.Text = "MPG mode on"
            ' This also catches the -1 that ScanStatus sets when coil 20 reads 1.
            Case Else
                StepStatus.Text = "error!!! Please check your ISaGRAF I/O connection or Manual."
        End Select
    End Sub
    ''' <summary>
    ''' Read and written by all three tick methods. It holds 0 only until the first tick.
    ''' </summary>
    Private step_motion As Int32
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        ' The coil is written even when coil 20 is set. Only the button swap below depends on coil
        ' 20.
        Quicker.UserShare.UserSetCoil(Convert.ToUInt16(21), CByte(1))  '--enable motion
        Dim emgState As Byte
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(20), emgState)
        If emgState <> 1 Then
            button2.Visible = False
            button3.Visible = True
        End If
    End Sub
    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        Quicker.UserShare.UserSetCoil(Convert.ToUInt16(22), CByte(1))  '--disable motion
        Dim emgState As Byte
        Quicker.UserShare.UserGetCoil(Convert.ToUInt16(20), emgState)
        If emgState <> 1 Then
            button2.Visible = True
            button3.Visible = False
        End If
    End Sub
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' Sets coil 1, the same coil ScanStatus shows on the start indicator. Nothing in this
        ' class clears it.
        Quicker.UserShare.UserSetCoil(Convert.ToUInt16(1), CByte(1))
    End Sub
End Class
