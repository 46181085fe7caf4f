Imports System.Reflection

''' <summary>Each program started through its own entry point, as its users start it.</summary>
Public Class StartTests

    Public Sub New()
        ClearShare()
    End Sub

    ''' <summary>Starts the program; checks the form it opens, then closes it and waits for Main to return.</summary>
    Private Shared Function Run(program As String, check As Action(Of Form)) As Integer
        Dim opened As Form = Nothing
        ' The entry point is invoked on the test thread, so ClosingBoxes returns only when Main
        ' does; meanwhile its timer closes each modal box, then hands the first open form to the
        ' callback and closes it.
        Dim boxes = ClosingBoxes(Sub() Assembly.Load(program).EntryPoint.Invoke(Nothing, Nothing),
                                 Sub(form)
                                     opened = form
                                     ' A failing assertion here is caught inside the timer handler
                                     ' and rethrown by ClosingBoxes once Main has returned, so it
                                     ' fails this test.
                                     check(form)
                                 End Sub)
        ' If the callback never ran, opened is still Nothing and this line throws, which also
        ' fails the test.
        Assert.True(opened.IsDisposed)
        Return boxes
    End Function

    <Theory>
    <InlineData("z80945vb", "StepStatus", "Idleing.")>
    <InlineData("z809201vb", "label6", "Please click start button to start.")>
    <InlineData("z80941vb", "status_bar", "Idleing.")>
    <InlineData("Z80943vb", "status_bar", "please press start button to start motion")>
    <InlineData("z809202vb", "StepStatus", "Idleing.")>
    <InlineData("z80943", "status_bar", "please press start button to start motion")>
    Public Sub Panel_shows_its_box_then_polls_until_closed(program As String, status As String, idle As String)
        ' Each panel is expected to show exactly one start-up box, and with step 0 read from the
        ' cleared registers, its status control shows that panel's idle text.
        Assert.Equal(1, Run(program, Sub(form) Assert.Equal(idle, form.Controls(status).Text)))
    End Sub

    <Theory>
    <InlineData("z809402", "z8094_02.Form1")>
    <InlineData("z809402_009", "z8094_02.Form1")>
    <InlineData("z80944", "z8094_4.Form1")>
    Public Sub Program_runs_its_Form1_until_closed(program As String, form1 As String)
        ' These programs show no box; the full type name tells which Form1 ran, since z809402_009
        ' is expected to open z8094_02.Form1 as well.
        Assert.Equal(0, Run(program, Sub(form) Assert.Equal(form1, form.GetType().FullName)))
    End Sub

End Class
