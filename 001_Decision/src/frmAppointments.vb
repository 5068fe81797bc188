' Saves one appointment per submit as a row in tblDecisions of a local Access database, using the
' form's date, scheduled time and actual time pickers plus three delay checkboxes. Each submit
' opens its own connection, runs one parameterised insert, and then either confirms and clears the
' pickers or shows the error. The exit menu closes the form.
Imports System.Data.OleDb

Public Class frmAppointments

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

        Me.Close()

    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Dim SQLString As String
        Dim ConnectionString As String = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=|DataDirectory|\Decisions.mdb"
        Dim DatabaseConnection As New OleDbConnection(ConnectionString)

        DatabaseConnection.Open()

        ' OLE DB binds the ? placeholders by position, not name, so the AddWithValue calls below
        ' must follow this column order.
        SQLString = "INSERT INTO tblDecisions " & _
                    "(fldDate,fldTime,fldRealTime,fldOnTime,fldSmallDelay,fldLargeDelay) " & _
                    "values (?,?,?,?,?,?)"

        Dim dbCommand As New OleDbCommand
        Try
            dbCommand = New OleDbCommand(SQLString, DatabaseConnection)
            dbCommand.Parameters.AddWithValue("@Date", AppointmentDatePicker.Text)
            dbCommand.Parameters.AddWithValue("@Time", AppointmentTimePicker.Text)
            dbCommand.Parameters.AddWithValue("@RealTime", AppointmentRealTimePicker.Text)
            ' CheckState converts to 0 unchecked, 1 checked or 2 indeterminate and is stored as
            ' text, so a ticked box gives "1".
            dbCommand.Parameters.AddWithValue("@OnTime", CStr(CInt(chkOnTime.CheckState)))
            dbCommand.Parameters.AddWithValue("@SmallDelay", CStr(CInt(chkSmallDelay.CheckState)))
            dbCommand.Parameters.AddWithValue("@LargeDelay", CStr(CInt(chkLargeDelay.CheckState)))
            dbCommand.ExecuteNonQuery()
            MsgBox("Appointment Added to Database.")
            DatabaseConnection.Close()

            'Clear Details Section'
            AppointmentDatePicker.Text = ""
            AppointmentTimePicker.Text = ""
            AppointmentRealTimePicker.Text = ""

            'Set Focus to First Input'
            AppointmentDatePicker.Focus()

        Catch Excep As Exception
            MsgBox(Excep.Message, MsgBoxStyle.Critical, "Oledb Error")
            ' The connection was opened before the Try, so a failed insert must close it here too.
            DatabaseConnection.Close()
        End Try

    End Sub

End Class
