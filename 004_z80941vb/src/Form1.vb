''' <summary>
''' Polls a shared data area through Quicker.UserShare every 250 ms and mirrors it on the form. Each
''' tick reads long registers into text boxes and the step number (Scan_Properties), then reads
''' coils into red or black indicators (Scan_DI), then turns the step into status text
''' (switch_step). The three share step_switch, so their call order decides which value wins.
''' Button1 writes the start coil, and Main runs the form.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Holds the step read from register 17 each tick, or -1 when coil 20 is set. Any value outside
    ''' 0 to 9 gives the error text.
    ''' </summary>
    Dim step_switch As Integer ' Step switch.

#Region "initialization"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The box is modal, so the timer is not started until the user dismisses it.
        MessageBox.Show("Please start your ISaGRAF application before press start button.", "Button Clicked", MessageBoxButtons.OK, MessageBoxIcon.None, _
                       MessageBoxDefaultButton.Button1)

        ' The timer fires about four times per second, and each tick runs a full scan.
        Timer1.Interval = 250 ' 250ms
        Timer1.Enabled = True

    End Sub

#End Region

#Region "Responsing"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Scan_Properties()
        Scan_DI()
        ' switch_step reads step_switch, so it must run after both scans have refreshed it.
        ' Scan_DI runs second so that its emergency -1 is not overwritten by register 17.
        switch_step()

    End Sub

#End Region

    ''' <summary>
    ''' Each coil is read into i_data. A value of exactly 1 paints its control red, and any other
    ''' value paints it black.
    ''' </summary>
    Private Sub Scan_DI()
        Dim i_data As Byte

        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(1), i_data)
        If (i_data = 1) Then
            start.BackColor = System.Drawing.Color.Red
        Else : start.BackColor = System.Drawing.Color.Black
        End If


        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(2), i_data)
        If (i_data = 1) Then
            limit_p.BackColor = System.Drawing.Color.Red
        Else : limit_p.BackColor = System.Drawing.Color.Black
        End If

        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(3), i_data)
        If (i_data = 1) Then
            limit_n.BackColor = System.Drawing.Color.Red
        Else : limit_n.BackColor = System.Drawing.Color.Black
        End If

        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(4), i_data)
        If (i_data = 1) Then
            home.BackColor = System.Drawing.Color.Red
        Else : home.BackColor = System.Drawing.Color.Black
        End If

        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(5), i_data)
        If (i_data = 1) Then
            nhome.BackColor = System.Drawing.Color.Red
        Else : nhome.BackColor = System.Drawing.Color.Black
        End If

        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(6), i_data)
        If (i_data = 1) Then
            drill.BackColor = System.Drawing.Color.Red
        Else : drill.BackColor = System.Drawing.Color.Black
        End If

        ' Besides the colour, coil 20 forces step_switch to -1, which switch_step shows through
        ' its Case Else error message.
        Quicker.UserShare.UserGetCoil(System.Convert.ToUInt16(20), i_data)
        If (i_data = 1) Then
            emg.BackColor = System.Drawing.Color.Red
            step_switch = -1
        Else : emg.BackColor = System.Drawing.Color.Black
        End If

    End Sub
    Private Sub Scan_Properties()

        Dim l_data As Integer

        ' Each register is read as an Integer and shown as plain decimal text, with no scaling.
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(7), l_data)
        logic_pulse.Text = l_data.ToString
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(9), l_data)
        start_speed.Text = l_data.ToString
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(11), l_data)
        drive_speed.Text = l_data.ToString
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(13), l_data)
        search_speed.Text = l_data.ToString
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(15), l_data)
        pul_mv.Text = l_data.ToString
        ' The step is written straight into the shared field on every tick. A -1 set by coil 20
        ' therefore lasts only until the next scan, unless the coil is still 1.
        Quicker.UserShare.UserGetReg_Long(System.Convert.ToUInt16(17), step_switch)
    End Sub


    Private Sub switch_step()

        ' Steps 3, 5 and 7 also set nxt_pos. Other steps leave its last text unchanged.
        Dim count As Integer
        Select Case step_switch
            Case 0
                status_bar.Text = "Idleing."
            Case 1
                status_bar.Text = "Detecing Near-Home-Switch and Home-Switch."
            Case 2
                Quicker.UserShare.UserGetReg_Short(System.Convert.ToUInt16(19), count)
                ' Register 19 is divided by 1000 for display. CInt rounds halves to even, so 2500
                ' shows 2 and 3500 shows 4.
                count = CInt(count / 1000)
                status_bar.Text = "Reset pulse. wait " + count.ToString + " seconds"
            Case 3
                status_bar.Text = "now move to position 1."
                nxt_pos.Text = "100000"
            Case 4
                Quicker.UserShare.UserGetReg_Short(System.Convert.ToUInt16(19), count)
                count = CInt(count / 1000)
                status_bar.Text = "Drill work " + count.ToString + " seconds"
            Case 5
                status_bar.Text = "now move to position 2."
                nxt_pos.Text = "250000"
            Case 6
                Quicker.UserShare.UserGetReg_Short(System.Convert.ToUInt16(19), count)
                count = CInt(count / 1000)
                status_bar.Text = "Drill work " + count.ToString + " seconds"
            Case 7
                status_bar.Text = "now move to position 3."
                nxt_pos.Text = "120000"
            Case 8
                Quicker.UserShare.UserGetReg_Short(System.Convert.ToUInt16(19), count)
                count = CInt(count / 1000)
                status_bar.Text = "Drill for " + count.ToString + " seconds"
            Case 9
                status_bar.Text = "now back home!!"
            ' Catches -1 from the emergency coil and any step number not listed above.
            Case Else
                status_bar.Text = "error!!! Please check your ISaGRAF I/O connection or Manual."
        End Select

    End Sub


    ''' <summary>
    ''' Only sets coil 1 to 1, and no code here clears it. The start indicator turns red on the next
    ''' tick if the read returns 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Bit 1 = Start Button. Write 1 to coil 1.
        Quicker.UserShare.UserSetCoil(System.Convert.ToUInt16(1), CByte(1))
    End Sub

    ''' <summary>
    ''' Runs the default Form1 instance as the application's message loop.
    ''' </summary>
    Public Shared Sub Main()

        Application.Run(My.Forms.Form1)

    End Sub
End Class
