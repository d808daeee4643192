''' <summary>
''' Runs the calculator through its real entry point and drives its main window from the tests. Each
''' test hands an action to RunProgram, which runs it on the program's own STA thread once the
''' message loop first goes idle, then closes the window so Main returns. Any exception from the
''' action or from the entry point is stored and rethrown on the test thread after the join, so
''' assertions made inside an action still fail the test.
''' </summary>
Public Class ProgramTests

    ' Starts the program through its own entry point on a thread of its own, hands its main window
    ' to act once the message loop is idle, then closes that window and waits for Main to return.
    Private Shared Sub RunProgram(ByVal act As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim program As New Thread(
            Sub()
                Dim idle As EventHandler = Nothing
                idle = Sub(sender, e)
                           ' Idle can fire before the main window exists, so the handler stays
                           ' attached until a form is open.
                           If Application.OpenForms.Count = 0 Then Return
                           ' Detaching before calling act keeps later idle events from running it
                           ' again.
                           RemoveHandler Application.Idle, idle
                           Dim main As Form = Application.OpenForms(0)
                           Try
                               act(main)
                           Catch ex As Exception
                               failure = ex
                           End Try
                           ' Closing the main form ends the message loop so Main returns; this
                           ' runs even when act failed.
                           main.Close()
                       End Sub
                AddHandler Application.Idle, idle
                Try
                    GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        program.IsBackground = True
        ' Windows Forms needs a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Assert.True(program.Join(30000), "closing the main window did not end the run")
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndClosingItEndsTheRunAndSavesSettings()
        Dim main As Form1 = Nothing
        Dim saved As Boolean = False
        RunProgram(Sub(form)
                       main = form
                       ' Attached during the run, so the save triggered by closing the window is
                       ' observed.
                       AddHandler Global.SimpleInterestCalculator.My.MySettings.Default.SettingsSaving, Sub(s, e) saved = True
                   End Sub)
        Assert.Equal("I=PxRxT", main.Text)
        Assert.True(main.IsDisposed)
        Assert.True(saved, "My.Settings was not saved on exit")
    End Sub

    <Fact>
    Public Sub CalculateShowsPrincipalTimesRatePercentTimesTimeInGreen()
        RunProgram(Sub(form)
                       form.principalFld.Text = "1000"
                       form.rateFld.Text = "5"
                       form.timeFld.Text = "2"
                       form.Button1.PerformClick()
                       ' 1000 × 5% × 2 = 100, shown as "$100".
                       Assert.Equal("$100", form.resultFld.Text)
                       Assert.Equal(Color.Green, form.resultFld.ForeColor)
                       form.timeFld.Text = ""
                       form.Button1.PerformClick()
                       ' An empty time field gives "$0" rather than an error.
                       Assert.Equal("$0", form.resultFld.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EditingThePrincipalAfterAResultTurnsItLightGrey()
        RunProgram(Sub(form)
                       ' Clicking first produces a result, which editing should then dim.
                       form.Button1.PerformClick()
                       form.principalFld.Text = "1"
                       Assert.Equal(Color.LightGray, form.resultFld.ForeColor)
                   End Sub)
    End Sub
End Class
