Imports Decision

''' <summary>
''' Drives the appointment form through its buttons and menus; each test gets a database of its own
''' built from Decisions.sql, so rows saved by one test never reach another.
''' </summary>
Public Class AppointmentFormTests
    Inherits FormsTest

    ''' <summary>
    ''' The table's 20 columns in the order that Entered and SavedRows both use, so an entered
    ''' appointment and a saved row compare element by element.
    ''' </summary>
    Private Shared ReadOnly Columns As String() = {"fldDate", "fldTime", "fldRealTime", "fldOnTime", "fldSmallDelay", "fldLargeDelay", "fldAngry", "fldEncouragement", "fldCourage", "fldSupport", "fldAcknowledgement", "fldSecurity", "fldUnderstanding", "fldCaring", "fldTrust", "fldConfidence", "fldAcceptance", "fldInvolvement", "fldSharing", "fldComments"}

    ''' <summary>
    ''' The 17 values expected on a cleared form after the three picker texts: 16 unchecked boxes as
    ''' "0", then empty comments.
    ''' </summary>
    Private Shared ReadOnly Cleared As String() = Enumerable.Repeat("0", 16).Concat({""}).ToArray()

    Private Function ShowAppointmentForm() As frmAppointments
        ' My.Forms hands back the default instance and makes a new one if the last was disposed,
        ' so each test gets the form the program itself would show.
        Dim form As frmAppointments = Forms.frmAppointments
        form.Show()
        Return form
    End Function

    ''' <summary>Enters an appointment on the given day, with the given boxes checked.</summary>
    Private Shared Sub Enter(ByVal form As frmAppointments, ByVal day As Integer, ByVal comments As String, ByVal ParamArray checked As CheckBox())
        ' Each test uses a different day, because the duplicate-date test expects a second save on
        ' one date to fail; both time pickers share that day.
        form.AppointmentDatePicker.Value = New Date(2026, 11, day)
        form.AppointmentTimePicker.Value = New Date(2026, 11, day, 9, 30, 0)
        form.AppointmentRealTimePicker.Value = New Date(2026, 11, day, 9, 45, 0)
        ' Boxes are only ever checked here, never cleared, so a second entry relies on Submit or
        ' Cancel having cleared the form.
        For Each box As CheckBox In checked
            box.Checked = True
        Next
        form.txtComments.Text = comments
        ' Leaves focus on the comments box, so the later check that Submit moves focus to the date
        ' picker proves a change.
        form.txtComments.Select()
    End Sub

    ''' <summary>What the form holds, in the order of Columns: "1" for a checked box, "0" else.</summary>
    Private Shared Function Entered(ByVal form As frmAppointments) As String()
        Dim boxes As CheckBox() = {form.chkOnTime, form.chkSmallDelay, form.chkLargeDelay, form.chkAngry, form.chkEncouragement, form.chkCourage, form.chkSupport, form.chkAcknowledgement, form.chkSecurity, form.chkUnderstanding, form.chkCaring, form.chkTrust, form.chkConfidence, form.chkAcceptance, form.chkInvolvement, form.chkSharing}
        ' Pickers are read as their displayed Text, the strings a saved row is expected to hold;
        ' with only chkOnTime checked, a "1" and fifteen "0"s sit between the three picker texts
        ' and the comments.
        Return {form.AppointmentDatePicker.Text, form.AppointmentTimePicker.Text, form.AppointmentRealTimePicker.Text}.
            Concat(boxes.Select(Function(box) If(box.Checked, "1", "0"))).
            Concat({form.txtComments.Text}).ToArray()
    End Function

    ''' <summary>Every saved appointment, in the order of Columns, as the program's TableAdapter reads them.</summary>
    Private Shared Function SavedRows() As List(Of String())
        Dim table As New DecisionsDataSet.tblDecisionsDataTable()
        ' Call is needed to invoke a method on a New expression; reading through the program's
        ' TableAdapter checks what was saved without going through the form.
        Call New DecisionsDataSetTableAdapters.tblDecisionsTableAdapter().Fill(table)
        ' ToString turns every field, DBNull included, into a string, so each row compares
        ' directly with Entered.
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) Columns.Select(Function(c) row(c).ToString()).ToArray()).ToList()
    End Function

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndStartPageShowsTheStartPageAndClosesTheForm()
        Dim form As frmAppointments = ShowAppointmentForm()

        ' About should open its box while this form stays open; Start Page should then dispose
        ' this form and show the start page.
        form.mnuAbout.PerformClick()
        Assert.Single(OpenForms(Of frmAbout)())

        form.mnuStartPage.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.True(Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub SubmitSavesTheAppointmentAndClearsTheForm()
        Dim form As frmAppointments = ShowAppointmentForm()
        Enter(form, 2, "Waited a little.", form.chkSmallDelay, form.chkCourage, form.chkSecurity, form.chkTrust, form.chkSharing, form.chkAngry)
        Dim appointment As String() = Entered(form)

        ' MessageBoxesOf reads and closes each box that Submit shows, so the click returns and
        ' each box arrives as "caption: text".
        Dim boxes As List(Of String) = MessageBoxesOf(AddressOf form.btnSubmit.PerformClick)

        Assert.EndsWith(": Appointment Added to Database.", Assert.Single(boxes))
        Assert.Equal(appointment, Assert.Single(SavedRows()))
        ' The three picker texts are skipped because the date resets to today; only its date part
        ' is checked next, since the time of day differs.
        Assert.Equal(Cleared, Entered(form).Skip(3))
        Assert.Equal(Date.Today, form.AppointmentDatePicker.Value.Date)
        Assert.Same(form.AppointmentDatePicker, form.ActiveControl)
    End Sub

    <Fact>
    Public Sub SubmitOnADateAlreadySavedShowsTheDatabaseErrorClosesTheDatabaseAndKeepsWhatWasEntered()
        Dim form As frmAppointments = ShowAppointmentForm()
        Enter(form, 3, "First.")
        ' The first save succeeds; its message box is not checked.
        MessageBoxesOf(AddressOf form.btnSubmit.PerformClick)
        ' The Submit above cleared the form, so only chkLargeDelay is checked for this second
        ' entry on the same day.
        Enter(form, 3, "Second.", form.chkLargeDelay)
        Dim appointment As String() = Entered(form)

        Dim boxes As List(Of String) = MessageBoxesOf(AddressOf form.btnSubmit.PerformClick)

        Assert.StartsWith("Oledb Error: ", Assert.Single(boxes))
        Assert.Contains("tblDecisions.fldDate", boxes(0))
        ' Counting this process's open handles on Decisions.mdb shows the failed insert still
        ' closed the connection.
        Assert.Equal(0, HandlesOnTheDatabase())
        ' A failed save must leave every entered value in place instead of clearing the form.
        Assert.Equal(appointment, Entered(form))
        ' Only the first appointment was stored; its comments, the last column, tell it apart.
        Assert.Equal("First.", Assert.Single(SavedRows()).Last())
    End Sub

    <Fact>
    Public Sub CancelClearsWhatWasEnteredAndSavesNothing()
        Dim form As frmAppointments = ShowAppointmentForm()
        Enter(form, 4, "Felt heard.", form.chkOnTime, form.chkSharing, form.chkAngry)

        form.btnCancel.PerformClick()

        ' Cancel resets the form the same way a successful Submit does.
        Assert.Equal(Cleared, Entered(form).Skip(3))
        Assert.Equal(Date.Today, form.AppointmentDatePicker.Value.Date)
        Assert.Empty(SavedRows())
    End Sub

    <Fact>
    Public Sub DisplayWithNoAppointmentsSaysSoAndGoesBackToTheStartPage()
        Dim form As frmAppointments = ShowAppointmentForm()

        ' With no rows saved, the display menu should show one box and return to the start page
        ' instead of opening the display window.
        Dim boxes As List(Of String) = MessageBoxesOf(AddressOf form.mnuDisplayAppointmentSummary.PerformClick)

        Assert.EndsWith(": There are no Appointments added yet.", Assert.Single(boxes))
        Assert.True(Forms.frmMain.Visible)
        Assert.True(form.IsDisposed)
        Assert.Empty(OpenForms(Of frmDisplayAppointments)())
    End Sub

    <Fact>
    Public Sub DisplayListsEveryAppointmentInTheDisplayWindowAndClosesTheDatabase()
        Dim form As frmAppointments = ShowAppointmentForm()
        ' Two appointments on different days, each submitted with its box closed, before they are
        ' listed.
        Enter(form, 5, "Calm.", form.chkOnTime, form.chkEncouragement, form.chkInvolvement)
        Dim first As String() = Entered(form)
        MessageBoxesOf(AddressOf form.btnSubmit.PerformClick)
        Enter(form, 6, "Late again.", form.chkLargeDelay, form.chkAcknowledgement, form.chkConfidence, form.chkAngry)
        Dim second As String() = Entered(form)
        MessageBoxesOf(AddressOf form.btnSubmit.PerformClick)

        Dim boxes As List(Of String) = MessageBoxesOf(AddressOf form.mnuDisplayAppointmentSummary.PerformClick)

        Assert.Empty(boxes)
        Assert.True(form.IsDisposed)
        ' Loading the list must leave no handle open on the database file.
        Assert.Equal(0, HandlesOnTheDatabase())
        Dim display As frmDisplayAppointments = OpenForms(Of frmDisplayAppointments)().Single()
        Assert.Equal(2, display.DecisionsDataSet.tblDecisions.Rows.Count)
        ' SubItems starts with the item's own text, so each item yields all 20 cells in column
        ' order.
        Dim listed As List(Of String()) = display.ListViewDisplayAppointments.Items.Cast(Of ListViewItem)().
            Select(Function(item) item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text).ToArray()).ToList()
        ' The list must hold both appointments in the order they were submitted.
        Assert.Equal({first, second}, listed)
    End Sub
End Class
