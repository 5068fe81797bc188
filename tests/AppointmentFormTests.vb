Imports Decision

Public Class AppointmentFormTests
    Inherits FormsTest

    Private Function ShowAppointmentForm() As frmAppointments
        Dim form As frmAppointments = Forms.frmAppointments
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndStartPageShowsTheStartPageAndClosesTheForm()
        Dim form As frmAppointments = ShowAppointmentForm()

        form.mnuAbout.PerformClick()
        Assert.Single(OpenForms(Of frmAbout)())

        form.mnuStartPage.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.True(Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub CancelClearsWhatWasEntered()
        Dim form As frmAppointments = ShowAppointmentForm()
        form.AppointmentDatePicker.Value = New Date(2026, 11, 2)
        form.chkOnTime.Checked = True
        form.chkSharing.Checked = True
        form.chkAngry.Checked = True
        form.txtComments.Text = "Felt heard."

        form.btnCancel.PerformClick()

        Assert.Equal(Date.Today, form.AppointmentDatePicker.Value.Date)
        Assert.False(form.chkOnTime.Checked Or form.chkSharing.Checked Or form.chkAngry.Checked)
        Assert.Equal("", form.txtComments.Text)
    End Sub
End Class
