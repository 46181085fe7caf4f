''' <summary>
''' Mirrors a motion-control program's shared coils and registers onto the form and lets the user
''' start it. Loading the form starts a 250 ms timer. On each tick the form reads the long registers
''' and the step register, then the coils, then turns the step number into a status line. Because
''' the coils are read after the step register, a set emergency coil forces motion_step to -1 in
''' that same tick, and switch_step shows this as the error text. The button only writes coil 1; the
''' step values themselves come from register 18.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds 0 until the first tick. After that it is refreshed from register 18 on every tick and
    ''' replaced by -1 whenever coil 7 reads 1.
    ''' </summary>
    Dim motion_step As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MessageBox.Show("Please start your ISaGRAF application before press start button.", "Button Clicked", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)

        ' With a 250 ms interval there are four scans per second, so the display can lag the
        ' shared values by up to that interval.
        Timer1.Interval = 250
        Timer1.Enabled = True

        motion_step = 0

    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        ' Sets coil 1 to 1. Nothing in this form clears it, so the start lamp stays red until the
        ' coil is reset elsewhere.
        Call Quicker.UserShare.UserSetCoil(1, 1)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The order matters: ScanProperties loads motion_step and ScanStatus may then overwrite it
        ' with -1. Swapping the two calls would let the register value hide an emergency stop.
        Call ScanProperties()
        Call ScanStatus()

        Call switch_step()
    End Sub

    Private Sub ScanStatus()
        Dim status As Byte

        'Scan coil 1 : start
        Call Quicker.UserShare.UserGetCoil(1, status)
        ' Only a value of exactly 1 turns a lamp red, and any other byte shows black. The same
        ' status variable is reused for every coil.
        If status = 1 Then
            start.BackColor = Color.Red
        Else
            start.BackColor = Color.Black
        End If

        'Scan coil 2 : limit_p
        Call Quicker.UserShare.UserGetCoil(2, status)
        If status = 1 Then
            limit_p.BackColor = Color.Red
        Else
            limit_p.BackColor = Color.Black
        End If

        'Scan coil 3 : limit_n
        Call Quicker.UserShare.UserGetCoil(3, status)
        If status = 1 Then
            limit_n.BackColor = Color.Red
        Else
            limit_n.BackColor = Color.Black
        End If

        'Scan coil 4 : N_home
        Call Quicker.UserShare.UserGetCoil(4, status)
        If status = 1 Then
            N_home.BackColor = Color.Red
        Else
            N_home.BackColor = Color.Black
        End If

        'Scan coil 5 : home
        Call Quicker.UserShare.UserGetCoil(5, status)
        If status = 1 Then
            home.BackColor = Color.Red
        Else
            home.BackColor = Color.Black
        End If

        'Scan coil 6 : Drill
        Call Quicker.UserShare.UserGetCoil(6, status)
        If status = 1 Then
            Drill.BackColor = Color.Red
        Else
            Drill.BackColor = Color.Black
        End If

        'Scan coil 7 : emg
        Call Quicker.UserShare.UserGetCoil(7, status)
        If status = 1 Then
            emg.BackColor = Color.Red
            'if emg is on then set motion_step to -1 to stop the motion control.
            motion_step = -1
        Else
            emg.BackColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Each long value spans two consecutive registers, which is why the addresses step by 2.
    ''' Register 18 is read straight into motion_step.
    ''' </summary>
    Private Sub ScanProperties()

        Dim read_value As Integer

        ' Scan register 8, 9 : logic position
        Call Quicker.UserShare.UserGetReg_Long(8, read_value)
        logic_p.Text = read_value.ToString

        ' Scan register 10, 11 : starting speed
        Call Quicker.UserShare.UserGetReg_Long(10, read_value)
        st_sp.Text = read_value.ToString

        ' Scan register 12, 13 : driving speed
        Call Quicker.UserShare.UserGetReg_Long(12, read_value)
        drive_sp.Text = read_value.ToString

        ' Scan register 14, 15 : searching speed
        Call Quicker.UserShare.UserGetReg_Long(14, read_value)
        search_sp.Text = read_value.ToString

        ' Scan register 16, 17 : next pulse to move
        Call Quicker.UserShare.UserGetReg_Long(16, read_value)
        pulse_mv.Text = read_value.ToString

        ' Scan register 18 : motion step
        Call Quicker.UserShare.UserGetReg_Short(18, motion_step)

    End Sub

    Private Sub switch_step()
        ' Steps 0 to 9 each have a message. Any other value, including the -1 set by the emergency
        ' coil, falls to Case Else.
        Select Case motion_step
            Case Is = 0
                StepStatus.Text = "Idleing."

            Case Is = 1
                StepStatus.Text = "Detecing Near-Home-Switch and Home-Switch."

            Case Is = 2
                StepStatus.Text = "Reset pulse. wait 10 seconds"

            Case Is = 3
                StepStatus.Text = "now move to position 1."
                ' Only steps 3, 5 and 7 write a target position; otherwise the box keeps its last
                ' value. For example, during step 9 it still reads 30000 from step 7.
                position.Text = "2500"

            Case Is = 4
                StepStatus.Text = "Drill work 10 seconds"

            Case Is = 5
                StepStatus.Text = "now move to position 2."
                position.Text = "62500"

            Case Is = 6
                StepStatus.Text = "Drill work 10 seconds"

            Case Is = 7
                StepStatus.Text = "now move to position 3."
                position.Text = "30000"

            Case Is = 8
                StepStatus.Text = "Drill for 10 seconds"

            Case Is = 9
                StepStatus.Text = "now back home!!"
            Case Else
                StepStatus.Text = "error!!! Please check your ISaGRAF I/O connection or Manual."
        End Select
    End Sub

End Class
