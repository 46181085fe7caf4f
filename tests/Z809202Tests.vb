Imports Quicker
Imports z8092_02vb

''' <summary>007: the "z8092_02" panel.</summary>
Public Class Z809202Tests
    Inherits PanelTest(Of Form1)

    <Fact>
    Public Sub Monitor_shows_lamps_values_and_steps()
        ' On this panel the emergency lamp is on coil 7.
        AssertLamps(form, L(1, "start"), L(2, "limit_p"), L(3, "limit_n"), L(4, "N_home"), L(5, "home"), L(6, "Drill"), L(7, "emg"))
        ClearShare()
        ' Longs sit at even addresses 8 to 16, each spanning two registers, so the step at 18
        ' stays clear of them.
        UserShare.UserSetReg_Long(8, 123456)
        UserShare.UserSetReg_Long(10, 500)
        UserShare.UserSetReg_Long(12, -70000)
        UserShare.UserSetReg_Long(14, 800)
        UserShare.UserSetReg_Long(16, 62500)
        ' SetShorts writes step 7 to register 18 and 0 to register 19; the panel is expected to
        ' show position 3 and 30000 for it.
        SetShorts(18, 7)
        Tick(form)
        Assert.Equal({"123456", "500", "-70000", "800", "62500"},
                     {"logic_p", "st_sp", "drive_sp", "search_sp", "pulse_mv"}.Select(Function(n) form.Controls(n).Text))
        Assert.Equal("now move to position 3.", form.Controls("StepStatus").Text)
        Assert.Equal("30000", form.Controls("position").Text)
    End Sub

    <Fact>
    Public Sub Emergency_and_unknown_steps_show_the_error_text()
        ' Coil 7 on must override the text of step 2 until it is cleared; step 10 then has no text
        ' of its own and falls back to the error text.
        SetShorts(18, 2)
        UserShare.UserSetCoil(7, 1)
        Tick(form)
        Assert.Equal("error!!! Please check your ISaGRAF I/O connection or Manual.", form.Controls("StepStatus").Text)
        UserShare.UserSetCoil(7, 0)
        Tick(form)
        Assert.Equal("Reset pulse. wait 10 seconds", form.Controls("StepStatus").Text)
        SetShorts(18, 10)
        Tick(form)
        Assert.Equal("error!!! Please check your ISaGRAF I/O connection or Manual.", form.Controls("StepStatus").Text)
    End Sub

    <Fact>
    Public Sub Start_button_lights_the_start_lamp()
        Click(form, "button1")
        ' The lamp lights only after a poll, because the click writes coil 1 and Timer1_Tick reads
        ' it back into the lamp.
        Tick(form)
        Assert.True(Lit(form, "start"))
    End Sub

End Class
