Imports Quicker
Imports z8094_1_vb

''' <summary>004: the "z8094_01" panel.</summary>
Public Class Z80941Tests
    Inherits PanelTest(Of Form1)

    <Fact>
    Public Sub Monitor_shows_lamps_values_and_steps()
        ' Unlike the previous panel, the emergency lamp here is on coil 20, not 7.
        AssertLamps(form, L(1, "start"), L(2, "limit_p"), L(3, "limit_n"), L(4, "home"), L(5, "nhome"), L(6, "drill"), L(20, "emg"))
        ClearShare()
        ' Longs sit at odd addresses 7 to 17; 65536 needs the high word, so register 13 holds 0
        ' and register 14 holds 1.
        UserShare.UserSetReg_Long(7, -5)
        UserShare.UserSetReg_Long(9, 100000)
        UserShare.UserSetReg_Long(11, 2)
        UserShare.UserSetReg_Long(13, 65536)
        UserShare.UserSetReg_Long(15, 7)
        UserShare.UserSetReg_Long(17, 5)
        Tick(form)
        Assert.Equal({"-5", "100000", "2", "65536", "7"},
                     {"logic_pulse", "start_speed", "drive_speed", "search_speed", "pul_mv"}.Select(Function(n) form.Controls(n).Text))
        ' Step 5 from register 17 is expected to name position 2 and put 250000 in nxt_pos.
        Assert.Equal("now move to position 2.", form.Controls("status_bar").Text)
        Assert.Equal("250000", form.Controls("nxt_pos").Text)
        ' Step 6 reads its time from register 19, which lies past the Long at 17–18; 3500 ms is
        ' expected to read as 4 seconds, while nxt_pos keeps 250000 from the last tick.
        UserShare.UserSetReg_Long(17, 6)
        SetShorts(19, 3500)
        Tick(form)
        Assert.Equal("Drill work 4 seconds", form.Controls("status_bar").Text)
        Assert.Equal("250000", form.Controls("nxt_pos").Text)
    End Sub

    <Fact>
    Public Sub Emergency_and_unknown_steps_show_the_error_text()
        ' Step 9 gives "now back home!!" only once coil 20 is off; while it is on, the error text
        ' wins. Step 10 has no text and also shows the error.
        UserShare.UserSetReg_Long(17, 9)
        UserShare.UserSetCoil(20, 1)
        Tick(form)
        Assert.Equal("error!!! Please check your ISaGRAF I/O connection or Manual.", form.Controls("status_bar").Text)
        UserShare.UserSetCoil(20, 0)
        Tick(form)
        Assert.Equal("now back home!!", form.Controls("status_bar").Text)
        UserShare.UserSetReg_Long(17, 10)
        Tick(form)
        Assert.Equal("error!!! Please check your ISaGRAF I/O connection or Manual.", form.Controls("status_bar").Text)
    End Sub

    <Fact>
    Public Sub Start_button_lights_the_start_lamp()
        ' This panel's start button is named "Button1", with a capital B.
        Click(form, "Button1")
        Tick(form)
        Assert.True(Lit(form, "start"))
    End Sub

End Class
