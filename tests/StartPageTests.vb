Imports Decision

Public Class StartPageTests
    Inherits FormsTest

    <Fact>
    Public Sub StartShowsTheStartPageAndAppointmentSummaryOpensTheFormWhileTheProgramRuns()
        Dim startPage As String = Nothing
        Dim openAfterClick As String = Nothing

        ' RunProgram runs one step on each timer tick while the program's own startup runs, then
        ' closes what is left and returns how many steps ran.
        Dim stepsRun As Integer = RunProgram(
            Sub()
                startPage = String.Join(",", OpenForms(Of frmMain)().Select(Function(f) f.Text))
                OpenForms(Of frmMain)().Single().mnuAppointmentSummary.PerformClick()
            End Sub,
            Sub() openAfterClick = String.Join(",", OpenForms(Of Form)().Select(Function(f) f.Name)),
            Sub() OpenForms(Of frmAppointments)().Single().Close())

        Assert.Equal("Psychological Mood Tracker - Decisions", startPage)
        ' After Appointment Summary is clicked, the appointment form is expected to be the only
        ' open form.
        Assert.Equal("frmAppointments", openAfterClick)
        ' All three steps ran before the program ended.
        Assert.Equal(3, stepsRun)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndExitEndsTheProgram()
        Dim aboutBoxes As Integer = 0
        ' -1 marks a count that was never taken.
        Dim stillOpen As Integer = -1

        Dim stepsRun As Integer = RunProgram(
            Sub() OpenForms(Of frmMain)().Single().mnuAbout.PerformClick(),
            Sub()
                aboutBoxes = OpenForms(Of frmAbout)().Count
                OpenForms(Of frmAbout)().Single().btnOK.PerformClick()
            End Sub,
            Sub()
                ' OK should have closed the About box, leaving only the start page.
                stillOpen = OpenForms(Of Form)().Count
                OpenForms(Of frmMain)().Single().mnuExit.PerformClick()
            End Sub,
            Sub()
                'Not run once Exit has ended the program.
            End Sub)

        Assert.Equal(1, aboutBoxes)
        Assert.Equal(1, stillOpen)
        ' The fourth step never runs: Exit ends the program, so RunProgram returns 3.
        Assert.Equal(3, stepsRun)
    End Sub
End Class
