' Stores one appointment per submit as a row in an Access table using a positional parameterized
' INSERT, then clears the form. It also checks whether any rows exist before handing the display
' form's list view to PopulateListViewFromAccess. Each handler opens and closes its own connection
' to the .mdb file in the data directory, so no connection is shared between calls. The remaining
' menu and button handlers switch forms or reset the inputs.
Imports System.Data.OleDb
Public Class frmAppointments

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        'Purpose:   Update the Form Level Variables and Writes the variables to the database
        'Input:     Form Level Variables
        'Process:   1. Open a connection to the Access DB
        '           2. Create a SQL string holding the INSERT command
        '           3. Create a OLEDB command for ADO.Net to work with
        '           4. Execute the Command against the access DB
        '           5. Print various error messages
        '           6. Close the connection used
        'Output:    Update in Database

        Dim myConnection As OleDbConnection
        ' The |DataDirectory| token is resolved at run time to the application's data directory,
        ' so Decisions.mdb must be there; the same string is repeated in the summary handler.
        Dim myConnectionString As String = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=|DataDirectory|\Decisions.mdb"
        myConnection = New OleDbConnection(myConnectionString)
        'Open connection
        myConnection.Open()

        Dim sqlString As String
        ' Jet OLE DB binds ? placeholders by position, not by name, so the AddWithValue calls
        ' below must follow this exact column order: 20 columns, 20 placeholders, 20 parameters.
        sqlString = "INSERT INTO tblDecisions (fldDate,fldTime,fldRealTime,fldOnTime,fldSmallDelay,fldLargeDelay,fldEncouragement,fldCourage,fldSupport,fldAcknowledgement,fldSecurity,fldUnderstanding,fldCaring,fldTrust,fldConfidence,fldAcceptance,fldInvolvement,fldSharing,fldAngry,fldComments) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        Dim myCommand As New OleDbCommand

        Try
            myCommand = New OleDbCommand(sqlString, myConnection)
            ' The pickers' display text is sent as a string, so what is stored follows whatever
            ' format each picker shows.
            myCommand.Parameters.AddWithValue("@fldDate", AppointmentDatePicker.Text)
            myCommand.Parameters.AddWithValue("@fldTime", AppointmentTimePicker.Text)
            myCommand.Parameters.AddWithValue("@fldRealTime", AppointmentRealTimePicker.Text)
            ' CheckState casts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate, so a
            ' ticked box is sent as the string "1" and a cleared one as "0".
            myCommand.Parameters.AddWithValue("@fldOnTime", CStr(CInt(chkOnTime.CheckState)))
            myCommand.Parameters.AddWithValue("@fldSmallDelay", CStr(CInt(chkSmallDelay.CheckState)))
            myCommand.Parameters.AddWithValue("@fldLargeDelay", CStr(CInt(chkLargeDelay.CheckState)))
            myCommand.Parameters.AddWithValue("@fldEncouragement", CStr(CInt(chkEncouragement.CheckState)))
            myCommand.Parameters.AddWithValue("@fldCourage", CStr(CInt(chkCourage.CheckState)))
            myCommand.Parameters.AddWithValue("@fldSupport", CStr(CInt(chkSupport.CheckState)))
            myCommand.Parameters.AddWithValue("@fldAcknowledgement", CStr(CInt(chkAcknowledgement.CheckState)))
            myCommand.Parameters.AddWithValue("@fldSecurity", CStr(CInt(chkSecurity.CheckState)))
            myCommand.Parameters.AddWithValue("@fldUnderstanding", CStr(CInt(chkUnderstanding.CheckState)))
            myCommand.Parameters.AddWithValue("@fldCaring", CStr(CInt(chkCaring.CheckState)))
            myCommand.Parameters.AddWithValue("@fldTrust", CStr(CInt(chkTrust.CheckState)))
            myCommand.Parameters.AddWithValue("@fldConfidence", CStr(CInt(chkConfidence.CheckState)))
            myCommand.Parameters.AddWithValue("@fldAcceptance", CStr(CInt(chkAcceptance.CheckState)))
            myCommand.Parameters.AddWithValue("@fldInvolvement", CStr(CInt(chkInvolvement.CheckState)))
            myCommand.Parameters.AddWithValue("@fldSharing", CStr(CInt(chkSharing.CheckState)))
            myCommand.Parameters.AddWithValue("@fldAngry", CStr(CInt(chkAngry.CheckState)))
            ' Because the comment text goes in as a parameter, quotes typed by the user need no
            ' escaping.
            myCommand.Parameters.AddWithValue("@fldComments", txtComments.Text)
            ' An exception thrown while building the parameters or running the insert skips the
            ' reset and goes to the Catch.
            myCommand.ExecuteNonQuery()
            MsgBox("Appointment Added to Database.")
            'Clear the form
            myConnection.Close()
            ' This reset matches btnCancel_Click, so a field added to the form needs clearing in
            ' both places.
            AppointmentDatePicker.Text = ""
            AppointmentTimePicker.Text = ""
            AppointmentRealTimePicker.Text = ""
            chkOnTime.Checked = False
            chkSmallDelay.Checked = False
            chkLargeDelay.Checked = False
            chkEncouragement.Checked = False
            chkCourage.Checked = False
            chkSupport.Checked = False
            chkAcknowledgement.Checked = False
            chkSecurity.Checked = False
            chkUnderstanding.Checked = False
            chkCaring.Checked = False
            chkTrust.Checked = False
            chkConfidence.Checked = False
            chkAcceptance.Checked = False
            chkInvolvement.Checked = False
            chkSharing.Checked = False
            chkAngry.Checked = False
            txtComments.Text = ""
            AppointmentDatePicker.Focus()

        Catch Ex As Exception
            ' The inputs are left as they were, so the user can correct them and submit again.
            MsgBox(Ex.Message, MsgBoxStyle.Critical, "Oledb Error")
            myConnection.Close()
        End Try


    End Sub

    Private Sub mnuDisplayAppointmentSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDisplayAppointmentSummary.Click
        'Purpose:   Only runs if any appointment summaries exists.  Then Use a Modular Sub to trigger the Listview
        'Input:     From DB
        'Process:   1. Open the connection to DB
        '           2. Check if there are any Appointment Summaries.  If so, Show the listview of all Appointment Summaries
        'Output:    Listview of Records in DB

        'Declare Variables
        Dim myConnection As OleDbConnection
        Dim myConnectionString As String = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=|DataDirectory|\Decisions.mdb"
        myConnection = New OleDbConnection(myConnectionString)
        myConnection.Open()

        Dim sqlString As String
        ' COUNT(*) always returns exactly one row, so the While loop body below runs once.
        sqlString = "SELECT COUNT(*) FROM tblDecisions"

        'For Fetching values
        Dim myCommand As New OleDbCommand
        myCommand = New OleDbCommand(sqlString, myConnection)
        Dim myDataReader As OleDbDataReader
        myDataReader = myCommand.ExecuteReader

        'Reads the number of appointments from DB
        While myDataReader.Read
            ' The count's string form is compared with the number 0, which VB evaluates
            ' numerically, so an empty table takes this branch and "0" = 0 is True.
            If myDataReader(0).ToString = 0 Then
                MessageBox.Show("There are no Appointments added yet.")
                frmMain.Show()
                Me.Close()
            Else
                ' The default instance of the display form is reused, so rows from an earlier
                ' display are cleared before the list view is refilled.
                frmDisplayAppointments.Show()
                frmDisplayAppointments.ListViewDisplayAppointments.Items.Clear()
                Try
                    With frmDisplayAppointments
                        PopulateListViewFromAccess(.ListViewDisplayAppointments)
                    End With
                Catch ex As Exception
                    ' ex.ToString shows the full exception, including its stack trace, not just
                    ' the message.
                    MessageBox.Show(ex.ToString)
                End Try
                Me.Close()
            End If
        End While
        ' Calling Me.Close inside the loop does not end this method, so the reader and then the
        ' connection are still closed here, in that order.
        myDataReader.Close()
        myConnection.Close()


    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Only this form is closed; nothing is written to the database.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears every input without touching the database, leaving the form as it is after a
    ''' successful submit, with focus back on the date picker.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        AppointmentDatePicker.Text = ""
        AppointmentTimePicker.Text = ""
        AppointmentRealTimePicker.Text = ""
        chkOnTime.Checked = False
        chkSmallDelay.Checked = False
        chkLargeDelay.Checked = False
        chkEncouragement.Checked = False
        chkCourage.Checked = False
        chkSupport.Checked = False
        chkAcknowledgement.Checked = False
        chkSecurity.Checked = False
        chkUnderstanding.Checked = False
        chkCaring.Checked = False
        chkTrust.Checked = False
        chkConfidence.Checked = False
        chkAcceptance.Checked = False
        chkInvolvement.Checked = False
        chkSharing.Checked = False
        chkAngry.Checked = False
        txtComments.Text = ""
        AppointmentDatePicker.Focus()
    End Sub

    Private Sub mnuStartPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStartPage.Click
        ' The main form is shown before this one closes, so an application window stays open.
        frmMain.Show()
        Me.Close()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' Show is non-modal, so this form stays usable while the about form is open.
        frmAbout.Show()
    End Sub


End Class
