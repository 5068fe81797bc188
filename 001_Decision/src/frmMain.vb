Public Class frmMain

    Private Sub mnuAppointmentSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAppointmentSummary.Click
        ' Opens the default instance of frmAppointments before the start page closes itself.
        frmAppointments.Show()

        Me.Close()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
