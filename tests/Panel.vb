Imports System.Drawing
Imports System.Reflection
Imports Quicker

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a panel as its program does: the stand-in's coils and registers stand for the
''' soft-PLC, Tick polls as Timer1 does, and every modal message box is closed by a timer.
''' </summary>
Friend Module Panel

    ''' <summary>Sets every coil and register that a panel reads back to 0.</summary>
    Sub ClearShare()
        For address = 0 To 40
            UserShare.UserSetCoil(address, 0)
            UserShare.UserSetReg_Long(address, 0)
        Next
    End Sub

    ''' <summary>Writes a step to the Short register at address and a Short value to the next one.</summary>
    Sub SetShorts(address As Integer, low As Integer, Optional high As Integer = 0)
        UserShare.UserSetReg_Long(address, low Or (high << 16))
    End Sub

    Function Coil(address As Integer) As Byte
        UserShare.UserGetCoil(address, Coil)
    End Function

    Function RegLong(address As Integer) As Integer
        UserShare.UserGetReg_Long(address, RegLong)
    End Function

    Sub Tick(form As Form)
        form.GetType().GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub

    Function Lit(form As Form, lamp As String) As Boolean
        Return form.Controls(lamp).BackColor = Color.Red
    End Function

    Sub Click(form As Form, button As String)
        DirectCast(form.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs action while a timer closes every modal box it opens; returns their count. Once no
    ''' box is open and a form is, whenOpen gets that form; after about a second it is closed.
    ''' </summary>
    Function ClosingBoxes(action As Action, Optional whenOpen As Action(Of Form) = Nothing) As Integer
        Dim boxes = 0, ticks = 0
        Dim failure As Exception = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                ticks += 1
                Dim forms = Application.OpenForms.Cast(Of Form)().ToList()
                Dim box = forms.FirstOrDefault(Function(f) f.Modal)
                If box IsNot Nothing Then
                    boxes += 1
                    box.Close()
                ElseIf whenOpen IsNot Nothing AndAlso forms.Count > 0 AndAlso ticks >= 10 Then
                    closer.Stop()
                    Try
                        whenOpen(forms(0))
                    Catch e As Exception
                        failure = e
                    End Try
                    forms(0).Close()
                End If
                If ticks > 100 Then forms.ForEach(Sub(f) f.Close())
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return boxes
    End Function

    ''' <summary>Shows form as the program does: its start-up box is closed, then it is open.</summary>
    Function Open(Of T As Form)(form As T) As T
        Assert.Equal(1, ClosingBoxes(Sub() form.Show()))
        Return form
    End Function

    ''' <summary>
    ''' Turns each coil on alone and polls: its lamp, and no other of these, must light.
    ''' </summary>
    Sub AssertLamps(form As Form, ParamArray lamps() As Tuple(Of Integer, String))
        For Each lamp In lamps
            ClearShare()
            UserShare.UserSetCoil(lamp.Item1, 1)
            Tick(form)
            For Each other In lamps
                Assert.True(Lit(form, other.Item2) = (other Is lamp), $"coil {lamp.Item1}: lamp {other.Item2}")
            Next
        Next
    End Sub

    Function L(address As Integer, lamp As String) As Tuple(Of Integer, String)
        Return Tuple.Create(address, lamp)
    End Function

End Module

''' <summary>A test class of one panel: the stand-in is cleared and the panel opened for each test.</summary>
Public MustInherit Class PanelTest(Of T As {Form, New})
    Implements IDisposable

    Protected ReadOnly form As T

    Protected Sub New()
        ClearShare()
        form = Open(New T())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

End Class
