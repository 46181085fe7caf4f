Imports Quicker
Imports z8092_01vb

''' <summary>003: the "z8092_01" panel.</summary>
Public Class Z809201Tests
    Inherits PanelTest(Of Form1)

    <Fact>
    Public Sub Monitor_shows_lamps_and_pulses()
        ' Coils 2 to 6 drive this panel's limit, home and emergency lamps, each alone.
        AssertLamps(form, L(2, "Limit_XP"), L(3, "Limit_XN"), L(4, "NHome_X"), L(5, "Home_X"), L(6, "EMG"))
        ClearShare()
        ' Longs at 7 and 9 span registers 7–8 and 9–10 without overlap; -4321 puts 0xFFFF in
        ' register 10, so the sign must survive reassembly.
        UserShare.UserSetReg_Long(7, 98765)
        UserShare.UserSetReg_Long(9, -4321)
        Tick(form)
        Assert.Equal("98765", form.Controls("label3").Text)
        Assert.Equal("-4321", form.Controls("label4").Text)
    End Sub

    <Theory>
    <InlineData(0, "Please click start button to start.")>
    <InlineData(1, "Now search near home signal.")>
    <InlineData(2, "Now search home signal")>
    <InlineData(3, "error !!! Please check your ISaGRAF I/O connection or Manual.")>
    Public Sub Step_from_long_11_shows_its_text(stepValue As Integer, text As String)
        ' Here the step is a whole Long at 11; step 3 is expected to show the error text.
        UserShare.UserSetReg_Long(11, stepValue)
        Tick(form)
        Assert.Equal(text, form.Controls("label6").Text)
    End Sub

    <Fact>
    Public Sub Start_button_writes_coil_1()
        Click(form, "button1")
        ' The click itself writes coil 1, with no poll needed.
        Assert.Equal(1, Coil(1))
    End Sub

End Class
