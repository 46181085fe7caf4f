Imports Quicker
Imports z8094_5_vb

''' <summary>002: the "z8094_05" panel.</summary>
Public Class Z80945Tests
    Inherits PanelTest(Of Form1)

    ''' <summary>
    ''' This panel's error text has no space before "!!!", unlike the X-Y plot panel.
    ''' </summary>
    Private Const ErrorText = "error!!! Please check your ISaGRAF I/O connection or Manual."

    <Fact>
    Public Sub Monitor_shows_lamps_values_and_steps()
        ' The emergency lamp here is on coil 20, as on the z8094_01 panel.
        AssertLamps(form, L(1, "start"), L(2, "limit_p"), L(3, "limit_n"), L(4, "home"), L(5, "N_home"), L(6, "Drill"), L(20, "emg"))
        ClearShare()
        ' Longs sit at odd addresses 7 to 15; register 17 holds the step and register 18 a time in
        ' milliseconds, written together by SetShorts.
        UserShare.UserSetReg_Long(7, -123456)
        UserShare.UserSetReg_Long(9, 1000)
        UserShare.UserSetReg_Long(11, 70000)
        UserShare.UserSetReg_Long(13, 3000)
        UserShare.UserSetReg_Long(15, 250000)
        ' Step 3 is expected to name position 1 and to show 100000.
        SetShorts(17, 3)
        Tick(form)
        Assert.Equal({"-123456", "1000", "70000", "3000", "250000"},
                     {"logic_p", "st_sp", "drive_sp", "search_sp", "pulse_mv"}.Select(Function(n) form.Controls(n).Text))
        Assert.Equal("now move to position 1.", form.Controls("StepStatus").Text)
        Assert.Equal("100000", form.Controls("position").Text)
        ' Step 2 with 2500 ms in register 18 is expected to read as 2 seconds, and position keeps
        ' 100000 from the last tick.
        SetShorts(17, 2, 2500)
        Tick(form)
        Assert.Equal("Reset pulse. wait 2 seconds", form.Controls("StepStatus").Text)
        Assert.Equal("100000", form.Controls("position").Text)
    End Sub

    ''' <summary>
    ''' Each case runs on a freshly opened form, so a position of "" means the step sets none; only
    ''' steps 5 and 7 fill one in, and steps 4 and 8 show their register 18 time in seconds.
    ''' </summary>
    <Theory>
    <InlineData(4, 7000, "Drill work 7 seconds", "")>
    <InlineData(5, 0, "now move to position 2.", "250000")>
    <InlineData(7, 0, "now move to position 3.", "120000")>
    <InlineData(8, 9000, "Drill for 9 seconds", "")>
    <InlineData(21, 0, "MPG mode on", "")>
    <InlineData(10, 0, ErrorText, "")>
    Public Sub Each_step_shows_its_text(stepValue As Integer, ms As Integer, text As String, position As String)
        SetShorts(17, stepValue, ms)
        Tick(form)
        Assert.Equal(text, form.Controls("StepStatus").Text)
        Assert.Equal(position, form.Controls("position").Text)
    End Sub

    <Fact>
    Public Sub Emergency_forces_the_error_text()
        ' Step 9 gives "now back home!!" only after coil 20 is cleared; while it is on, the error
        ' text wins.
        SetShorts(17, 9)
        UserShare.UserSetCoil(20, 1)
        Tick(form)
        Assert.Equal(ErrorText, form.Controls("StepStatus").Text)
        UserShare.UserSetCoil(20, 0)
        Tick(form)
        Assert.Equal("now back home!!", form.Controls("StepStatus").Text)
    End Sub

    <Fact>
    Public Sub Start_button_lights_the_start_lamp()
        ' The click writes coil 1 at once, but the lamp follows only on the next poll.
        Click(form, "button1")
        Assert.Equal(1, Coil(1))
        Tick(form)
        Assert.True(Lit(form, "start"))
    End Sub

    <Fact>
    Public Sub Mpg_buttons_write_their_coils_and_swap()
        ' Button2 writes coil 21 and hides itself; button3 then writes coil 22, hides itself and
        ' shows button2 again.
        Click(form, "button2")
        Assert.Equal(1, Coil(21))
        Assert.False(form.Controls("button2").Visible)
        Click(form, "button3")
        Assert.Equal(1, Coil(22))
        Assert.True(form.Controls("button2").Visible)
        Assert.False(form.Controls("button3").Visible)
    End Sub

    <Fact>
    Public Sub Mpg_buttons_do_not_swap_during_emergency()
        ' With coil 20 on, button2 still writes coil 21, but the buttons stay as they were.
        UserShare.UserSetCoil(20, 1)
        Click(form, "button2")
        Assert.Equal(1, Coil(21))
        Assert.True(form.Controls("button2").Visible)
        Assert.False(form.Controls("button3").Visible)
    End Sub

End Class
