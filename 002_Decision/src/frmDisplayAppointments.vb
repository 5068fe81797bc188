''' <summary>
''' Loads the tblDecisions table into the form's dataset through its table adapter when the form
''' loads, and uses menu items to open the appointments, main or about form, closing this form each
''' time except for about.
''' </summary>
Public Class frmDisplayAppointments

    Private Sub mnuAddNewAppointmentSummary_Click(sender As System.Object, e As System.EventArgs) Handles mnuAddNewAppointmentSummary.Click
        frmAppointments.Show()
        Me.Close()
    End Sub

    Private Sub mnuExit_Click(sender As System.Object, e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub frmDisplayAppointments_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TblDecisionsTableAdapter.Fill(Me.DecisionsDataSet.tblDecisions)
    End Sub

    Private Sub mnuStartPage_Click(sender As System.Object, e As System.EventArgs) Handles mnuStartPage.Click
        frmMain.Show()
        Me.Close()
    End Sub

    Private Sub mnuAbout_Click(sender As System.Object, e As System.EventArgs) Handles mnuAbout.Click
        ' Unlike the other navigation items, this leaves this form open alongside the about form.
        frmAbout.Show()
    End Sub
End Class
