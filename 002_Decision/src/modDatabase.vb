Imports System.Data.OleDb
Module modDatabase

    Public Sub PopulateListViewFromAccess(ByVal lvwAppointments As ListView)
        'Purpose:   Lists every Appointment Summary in the DB
        'Input:     From DB
        'Process:   1. Open the connection to DB
        '           2. Read every Appointment Summary, its fields in the ListView's column order
        '           3. Add one ListViewItem a row
        'Output:    Listview of Records in DB
        Dim myConnection As New OleDbConnection(My.Settings.DecisionsConnectionString1)
        myConnection.Open()

        Dim sqlString As String
        sqlString = "SELECT fldDate,fldTime,fldRealTime,fldOnTime,fldSmallDelay,fldLargeDelay,fldAngry,fldEncouragement,fldCourage,fldSupport,fldAcknowledgement,fldSecurity,fldUnderstanding,fldCaring,fldTrust,fldConfidence,fldAcceptance,fldInvolvement,fldSharing,fldComments FROM tblDecisions"
        Dim myCommand As New OleDbCommand(sqlString, myConnection)
        Dim myDataReader As OleDbDataReader = myCommand.ExecuteReader

        While myDataReader.Read
            Dim appointment As New ListViewItem(myDataReader(0).ToString)
            For column As Integer = 1 To lvwAppointments.Columns.Count - 1
                appointment.SubItems.Add(myDataReader(column).ToString)
            Next
            lvwAppointments.Items.Add(appointment)
        End While

        myDataReader.Close()
        myConnection.Close()
    End Sub
End Module
