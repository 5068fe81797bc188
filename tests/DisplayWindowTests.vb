Imports Decision

Public Class DisplayWindowTests
    Inherits FormsTest

    <Fact>
    Public Sub AddNewOpensTheAppointmentFormAndStartPageAndAboutWork()
        Dim display As frmDisplayAppointments = Forms.frmDisplayAppointments
        display.Show()
        ' About should open its box and keep the display window open; Add New should then dispose
        ' the window and show the appointment form.
        display.mnuAbout.PerformClick()
        Assert.Single(OpenForms(Of frmAbout)())
        display.mnuAddNewAppointmentSummary.PerformClick()
        Assert.True(display.IsDisposed)
        Assert.True(Forms.frmAppointments.Visible)

        ' The disposed default instance is replaced by a new one here, so Start Page is tried on a
        ' fresh window.
        display = Forms.frmDisplayAppointments
        display.Show()
        display.mnuStartPage.PerformClick()
        Assert.True(display.IsDisposed)
        Assert.True(Forms.frmMain.Visible)
    End Sub
End Class
