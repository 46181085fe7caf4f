Imports System.Drawing
Imports Quicker
Imports Z_8094_3vb

''' <summary>005: the "z8094_3" X-Y plot panel.</summary>
Public Class Z80943Tests
    Inherits PanelTest(Of Form1)

    ''' <summary>
    ''' This panel's error text has a space before "!!!", unlike the other panels.
    ''' </summary>
    Private Const ErrorText = "error !!! Please check your ISaGRAF I/O connection or Manual."

    Private Function Status() As String
        Return form.Controls("status_bar").Text
    End Function

    ''' <summary>Whether the plot holds a blue pixel at (x, y) or next to it.</summary>
    Private Function Drawn(x As Integer, y As Integer) As Boolean
        Dim plot = DirectCast(DirectCast(form.Controls("pictureBox1"), PictureBox).Image, Bitmap)
        ' Scanning the 3×3 block around (x, y) tolerates a one-pixel shift in the drawn line; x
        ' and y must lie at least one pixel inside the bitmap, or GetPixel throws.
        For dx = -1 To 1
            For dy = -1 To 1
                Dim c = plot.GetPixel(x + dx, y + dy)
                ' A pixel counts as blue when its blue part is above 200 and its red part is below
                ' 100.
                If c.B > 200 AndAlso c.R < 100 Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>Moves to 600000, 250000 pulses, i.e. pixel (120, 190), while working.</summary>
    Private Sub MoveWhileWorking()
        ' Step 4 on register 18 is "now working"; registers 12 and 14 hold the X and Y pulses.
        UserShare.UserSetReg_Long(18, 4)
        UserShare.UserSetReg_Long(12, 600000)
        UserShare.UserSetReg_Long(14, 250000)
        Tick(form)
    End Sub

    <Fact>
    Public Sub Monitor_shows_positions_plot_and_counts()
        MoveWhileWorking()
        Assert.Equal("( 600000 , 250000 )", form.Controls("cur_pos").Text)
        Assert.Equal("now working", Status())
        ' The point is expected to be drawn near (60, 215), with nothing near (200, 100).
        Assert.True(Drawn(60, 215))
        Assert.False(Drawn(200, 100))
        UserShare.UserSetReg_Long(16, 1500)
        UserShare.UserSetReg_Long(20, 700000)
        UserShare.UserSetReg_Long(22, -20000)
        UserShare.UserSetReg_Long(26, 40)
        ' Total_p is expected to read 10 for a value of 9 here, and the file number in the status
        ' to be 2 for combo index 1.
        UserShare.UserSetReg_Long(24, 9)
        UserShare.UserSetReg_Long(18, 3)
        DirectCast(form.Controls("comboBox1"), ComboBox).SelectedIndex = 1
        Tick(form)
        Assert.Equal("1500", form.Controls("speed").Text)
        Assert.Equal("( 700000 , -20000 )", form.Controls("nxt_pos").Text)
        Assert.Equal("10", form.Controls("Total_p").Text)
        Assert.Equal("start motion File 2 NO. 3 point.", Status())
        ' The plot must survive the move to step 3 and the second tick.
        Assert.True(Drawn(60, 215))
    End Sub

    ''' <summary>
    ''' Steps 2, 5 and 20 keep the plotted point, while step 0 and step 6 clear it; step 6 has no
    ''' text and shows the error.
    ''' </summary>
    <Theory>
    <InlineData(0, "please press start button to start motion", False)>
    <InlineData(2, "Detecting X-axis Near-Home-Switch and Home-Switch.", True)>
    <InlineData(5, "auto back to home", True)>
    <InlineData(20, "wait 10 seconds", True)>
    <InlineData(6, ErrorText, False)>
    Public Sub Step_shows_its_text_and_keeps_or_clears_the_plot(stepValue As Integer, text As String, kept As Boolean)
        MoveWhileWorking()
        UserShare.UserSetReg_Long(18, stepValue)
        Tick(form)
        Assert.Equal(text, Status())
        Assert.Equal(kept, Drawn(60, 215))
    End Sub

    <Theory>
    <InlineData(2, "Limit_XP")>
    <InlineData(3, "Limit_XN")>
    <InlineData(4, "Limit_YP")>
    <InlineData(5, "Limit_YN")>
    <InlineData(28, "emg")>
    Public Sub Limit_or_emergency_shows_the_error_and_clears_the_plot(address As Integer, lamp As String)
        ' Each limit coil (2 to 5) and the emergency coil 28 must light its lamp, show the error
        ' and wipe the plot.
        MoveWhileWorking()
        UserShare.UserSetCoil(address, 1)
        Tick(form)
        Assert.True(Lit(form, lamp))
        Assert.Equal(ErrorText, Status())
        Assert.False(Drawn(60, 215))
    End Sub

    <Fact>
    Public Sub Home_lamps_light_without_error()
        ' Home coils 6 to 9 light their lamps but, unlike limits, leave the idle status of step 0
        ' in place.
        AssertLamps(form, L(6, "Home_X"), L(7, "NHome_X"), L(8, "Home_Y"), L(9, "NHome_Y"))
        Assert.Equal("please press start button to start motion", Status())
    End Sub

    <Theory>
    <InlineData(0, 1)>
    <InlineData(1, 2)>
    Public Sub Start_writes_the_chosen_file_then_coil_1(index As Integer, file As Integer)
        DirectCast(form.Controls("comboBox1"), ComboBox).SelectedIndex = index
        Click(form, "button1")
        ' Combo index 0 must write file 1 to the Long at 10, alongside coil 1.
        Assert.Equal(file, RegLong(10))
        Assert.Equal(1, Coil(1))
    End Sub

    <Fact>
    Public Sub Start_without_a_file_asks_for_one_and_writes_nothing()
        ' With the combo box as the panel opened it, start shows one box and leaves both register
        ' 10 and coil 1 at 0.
        Assert.Equal(1, ClosingBoxes(Sub() Click(form, "button1")))
        Assert.Equal(0, RegLong(10))
        Assert.Equal(0, Coil(1))
    End Sub

End Class
