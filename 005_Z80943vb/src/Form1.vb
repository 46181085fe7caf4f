' Polls a controller every 250 ms through the shared register and coil calls, shows positions,
' speed, point counts and switch states on the form, and traces the motion path as blue lines on a
' grid bitmap. Form1_Load sets the start point and canvas before the timer's first tick. Each tick
' reads values in ScanProperties, then the X and Y switch inputs. The graphics object, the current
' point and the step value are shared by every handler, and showstep turns a step number into
' status text, clearing the trace in stop and error states.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image
Imports Quicker.UserShare


Public Class Form1

    Dim g As Graphics
    Dim mesh, line As Pen
    Dim img As Bitmap
    Dim step_motion As Integer
    Dim speed_value As Integer
    ''' <summary>
    ''' Pixel coordinates on the bitmap, with y flipped so that 240 is the bottom edge; the start
    ''' point (0, 240) is the bottom-left corner.
    ''' </summary>
    Dim cur_x, cur_y, next_x, next_y As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("Please start your ISaGRAF application before press start button.", "Button Clicked")
        Timer1.Interval = 250 ' timer period
        Timer1.Enabled = True

        step_motion = 0
        cur_x = 0
        cur_y = 240

        img = New Bitmap(pictureBox1.Size.Width, pictureBox1.Size.Height) ' create new bitmap for draw
        g = Graphics.FromImage(img)
        pictureBox1.Image = img
        g.Clear(Color.White) ' setup background color
        draw_mesh() ' draw context mesh

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ScanProperties()
        Scan_XDI()
        Scan_YDI()
    End Sub
    Private Sub ScanProperties()

        Dim nextXY As String
        Dim emg_temp As Byte
        Dim nxt_point As Integer

        nxt_point = 0


        ' The raw value is shown unscaled, then divided by 5000 to get pixels; a raw 600000 gives
        ' x = 120.
        UserGetReg_Long(Convert.ToUInt16(12), next_x) ' Next Position x
        nextXY = "( " + next_x.ToString + " , "
        next_x = next_x / 5000

        UserGetReg_Long(Convert.ToUInt16(14), next_y) ' Next position y 
        nextXY = nextXY + next_y.ToString + " )"
        ' The Y value is flipped against the 240-pixel height: a raw 200000 gives 240 - 40 = 200.
        next_y = 240 - (next_y / 5000)

        cur_pos.Text = nextXY

        ' Either squared difference is above zero only when that coordinate changed, so a segment
        ' is drawn only on movement. The line runs from the old point, which becomes the new
        ' current point only after drawing.
        If ((cur_x - next_x) * (cur_x - next_x) > 0) Or ((cur_y - next_y) * (cur_y - next_y) > 0) Then
            line_draw()
            cur_x = next_x
            cur_y = next_y
        End If


        UserGetReg_Long(Convert.ToUInt16(16), speed_value) ' speed
        speed.Text = speed_value.ToString

        UserGetReg_Long(Convert.ToUInt16(18), step_motion)
        UserGetCoil(Convert.ToUInt16(28), emg_temp) ' emg status

        If emg_temp = 0 Then
            emg.BackColor = Color.Black
            showstep(step_motion)
        Else
            emg.BackColor = Color.Red
            ' While the emergency coil is set, the step read from register 18 is replaced by -1,
            ' which showstep treats as an error.
            step_motion = -1
            showstep(step_motion)
        End If


        UserGetReg_Long(Convert.ToUInt16(20), nxt_point)
        nextXY = "( " + nxt_point.ToString + " , "

        UserGetReg_Long(Convert.ToUInt16(22), nxt_point)
        nextXY = nextXY + nxt_point.ToString + " )"

        nxt_pos.Text = nextXY

        UserGetReg_Long(Convert.ToUInt16(26), nxt_point)
        ' The count is divided as a Double and can show a fraction: 40 gives "10", 42 gives
        ' "10.5".
        Total_p.Text = (nxt_point / 4).ToString


    End Sub
    Private Sub draw_mesh()

        Dim period As Integer

        ' The grid uses 40-pixel cells. Only the bitmap is drawn on here, and the picture box
        ' shows it on its next refresh.
        mesh = New Pen(Color.Silver) ' create pen color  is Silver


        For period = 1 To 9
            g.DrawLine(mesh, (period * 40), 0, (period * 40), 240) ' draw line
        Next

        For period = 1 To 7
            g.DrawLine(mesh, 0, (period * 40), 320, (period * 40)) ' draw line
        Next

        mesh.Dispose() ' del pen 

    End Sub
    Private Sub line_draw()


        line = New Pen(Color.Blue) ' create pen color  is blue
        ' The line is drawn into the shared bitmap, so segments from earlier ticks stay visible
        ' until showstep clears it.
        g.DrawLine(line, cur_x, cur_y, next_x, next_y) ' draw line
        line.Dispose() ' del pen 
        pictureBox1.Refresh() ' refrech picture

    End Sub
    ''' <summary>
    ''' Either X limit input set to 1 forces step -1. This runs after ScanProperties, so its error
    ''' text and cleared canvas replace whatever that tick showed. Home inputs only change their
    ''' indicator colour.
    ''' </summary>
    Private Sub Scan_XDI()

        Dim xdi_temp As Byte

        ' X_axis Limit+ DI
        UserGetCoil(Convert.ToUInt16(2), xdi_temp)

        If xdi_temp = 1 Then
            Limit_XP.BackColor = Color.Red
            step_motion = -1
            showstep(step_motion)
        Else
            Limit_XP.BackColor = Color.Black
        End If

        ' X_axis Limit- DI
        UserGetCoil(Convert.ToUInt16(3), xdi_temp)

        If xdi_temp = 1 Then
            Limit_XN.BackColor = Color.Red
            step_motion = -1
            showstep(step_motion)
        Else
            Limit_XN.BackColor = Color.Black
        End If

        ' X_axis Home DI
        UserGetCoil(Convert.ToUInt16(6), xdi_temp)

        If xdi_temp = 1 Then
            Home_X.BackColor = Color.Red
        Else
            Home_X.BackColor = Color.Black
        End If


        ' X_axis NHome DI
        UserGetCoil(Convert.ToUInt16(7), xdi_temp)

        If xdi_temp = 1 Then
            NHome_X.BackColor = Color.Red
        Else
            NHome_X.BackColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Works like Scan_XDI for the Y axis, using coils 4 to 9.
    ''' </summary>
    Private Sub Scan_YDI()

        Dim ydi_temp As Byte

        ' Y_axis Limit+ DI
        UserGetCoil(Convert.ToUInt16(4), ydi_temp)

        If ydi_temp = 1 Then
            Limit_YP.BackColor = Color.Red
            step_motion = -1
            showstep(step_motion)
        Else
            Limit_YP.BackColor = Color.Black
        End If

        ' Y_axis Limit- DI
        UserGetCoil(Convert.ToUInt16(5), ydi_temp)
        If ydi_temp = 1 Then
            Limit_YN.BackColor = Color.Red
            step_motion = -1
            showstep(step_motion)
        Else
            Limit_YN.BackColor = Color.Black
        End If


        ' Y_axis Home DI
        UserGetCoil(Convert.ToUInt16(8), ydi_temp)

        If ydi_temp = 1 Then
            Home_Y.BackColor = Color.Red
        Else
            Home_Y.BackColor = Color.Black
        End If


        ' Y_axis NHome DI
        UserGetCoil(Convert.ToUInt16(9), ydi_temp)

        If ydi_temp = 1 Then
            NHome_Y.BackColor = Color.Red
        Else
            NHome_Y.BackColor = Color.Black
        End If

    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        ' With no file selected, nothing is written to the controller.
        If comboBox1.Text = "" Then
            MessageBox.Show("Please select File ", "Button Clicked")
            Exit Sub
        End If

        Dim file_type As Integer
        ' Only the exact text "File 1" selects 1; any other text writes 2. The file number goes to
        ' register 10 before coil 1 is set.
        If comboBox1.Text = "File 1" Then
            file_type = 1
            UserSetReg_Long(Convert.ToUInt16(10), file_type)
            UserSetCoil(Convert.ToUInt16(1), 1)
        Else
            file_type = 2
            UserSetReg_Long(Convert.ToUInt16(10), file_type)
            UserSetCoil(Convert.ToUInt16(1), 1)
        End If


        pictureBox1.Refresh()

    End Sub


    Private Sub showstep(ByVal motion_step As Integer)

        Select Case motion_step


            Case 0 ' stop
                status_bar.Text = "please press start button to start motion"
                ' Step 0 and unlisted steps wipe the trace and redraw the grid. cur_x and cur_y
                ' keep their values, so the next segment starts from the last point.
                g.Clear(Color.White)
                draw_mesh()


            Case 1 ' initial race

                status_bar.Text = "Detecting X-axis Near-Home-Switch and Home-Switch."
            Case 2 ' initial race

                status_bar.Text = "Detecting X-axis Near-Home-Switch and Home-Switch."
            Case 3 ' ready go to start

                Dim nxt_point As Integer

                UserGetReg_Long(Convert.ToUInt16(24), nxt_point)
                ' The register value is converted to a point number, and the Double result is
                ' rounded on assignment; a raw 9 gives (8 / 4) + 1 = 3.
                nxt_point = ((nxt_point - 1) / 4) + 1
                status_bar.Text = "start motion " + comboBox1.Text + " NO. " + nxt_point.ToString + " point."
            Case 4 ' sta

                status_bar.Text = "now working"
            Case 5 ' sta

                status_bar.Text = "auto back to home"


            Case 20 ' stop

                status_bar.Text = "wait 10 seconds"

            Case Else ' stop
                status_bar.Text = "error !!! Please check your ISaGRAF I/O connection or Manual."
                g.Clear(Color.White)
                draw_mesh()

        End Select

    End Sub

End Class
