<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppointments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuMainMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpAppointmentDetails = New System.Windows.Forms.GroupBox()
        Me.chkLargeDelay = New System.Windows.Forms.CheckBox()
        Me.chkSmallDelay = New System.Windows.Forms.CheckBox()
        Me.chkOnTime = New System.Windows.Forms.CheckBox()
        Me.AppointmentRealTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AppointmentTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AppointmentDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblLargeDelay = New System.Windows.Forms.Label()
        Me.lblOnTime = New System.Windows.Forms.Label()
        Me.lblSmallDelay = New System.Windows.Forms.Label()
        Me.lblAppointmentRealTime = New System.Windows.Forms.Label()
        Me.lblAppointmentTime = New System.Windows.Forms.Label()
        Me.lblAppointmentDate = New System.Windows.Forms.Label()
        Me.grpAppointmentSummary = New System.Windows.Forms.GroupBox()
        Me.chkSupport = New System.Windows.Forms.CheckBox()
        Me.chkSharing = New System.Windows.Forms.CheckBox()
        Me.chkInvolvement = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkAcceptance = New System.Windows.Forms.CheckBox()
        Me.chkConfidence = New System.Windows.Forms.CheckBox()
        Me.chkTrust = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkCaring = New System.Windows.Forms.CheckBox()
        Me.chkUnderstanding = New System.Windows.Forms.CheckBox()
        Me.chkSecurity = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkAknowledgement = New System.Windows.Forms.CheckBox()
        Me.chkCourage = New System.Windows.Forms.CheckBox()
        Me.chkEncouragement = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.grpFormCommands = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSubmit = New System.Windows.Forms.Button()
        Me.mnuMenu.SuspendLayout()
        Me.grpAppointmentDetails.SuspendLayout()
        Me.grpAppointmentSummary.SuspendLayout()
        Me.grpFormCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMenu
        '
        Me.mnuMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMainMenu, Me.mnuAppointmentSummary})
        Me.mnuMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMenu.Name = "mnuMenu"
        Me.mnuMenu.Size = New System.Drawing.Size(1031, 24)
        Me.mnuMenu.TabIndex = 2
        Me.mnuMenu.Text = "MenuStrip1"
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout, Me.mnuExit})
        Me.mnuMainMenu.Name = "mnuMainMenu"
        Me.mnuMainMenu.Size = New System.Drawing.Size(80, 20)
        Me.mnuMainMenu.Text = "Main Menu"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(107, 22)
        Me.mnuAbout.Text = "About"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(107, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuAppointmentSummary
        '
        Me.mnuAppointmentSummary.Name = "mnuAppointmentSummary"
        Me.mnuAppointmentSummary.Size = New System.Drawing.Size(144, 20)
        Me.mnuAppointmentSummary.Text = "Appointment Summary"
        '
        'grpAppointmentDetails
        '
        Me.grpAppointmentDetails.Controls.Add(Me.chkLargeDelay)
        Me.grpAppointmentDetails.Controls.Add(Me.chkSmallDelay)
        Me.grpAppointmentDetails.Controls.Add(Me.chkOnTime)
        Me.grpAppointmentDetails.Controls.Add(Me.AppointmentRealTimePicker)
        Me.grpAppointmentDetails.Controls.Add(Me.AppointmentTimePicker)
        Me.grpAppointmentDetails.Controls.Add(Me.AppointmentDatePicker)
        Me.grpAppointmentDetails.Controls.Add(Me.lblLargeDelay)
        Me.grpAppointmentDetails.Controls.Add(Me.lblOnTime)
        Me.grpAppointmentDetails.Controls.Add(Me.lblSmallDelay)
        Me.grpAppointmentDetails.Controls.Add(Me.lblAppointmentRealTime)
        Me.grpAppointmentDetails.Controls.Add(Me.lblAppointmentTime)
        Me.grpAppointmentDetails.Controls.Add(Me.lblAppointmentDate)
        Me.grpAppointmentDetails.Location = New System.Drawing.Point(12, 27)
        Me.grpAppointmentDetails.Name = "grpAppointmentDetails"
        Me.grpAppointmentDetails.Size = New System.Drawing.Size(1003, 257)
        Me.grpAppointmentDetails.TabIndex = 3
        Me.grpAppointmentDetails.TabStop = False
        Me.grpAppointmentDetails.Text = "Appointment Details"
        '
        'chkLargeDelay
        '
        Me.chkLargeDelay.AutoSize = True
        Me.chkLargeDelay.Location = New System.Drawing.Point(161, 220)
        Me.chkLargeDelay.Name = "chkLargeDelay"
        Me.chkLargeDelay.Size = New System.Drawing.Size(15, 14)
        Me.chkLargeDelay.TabIndex = 14
        Me.chkLargeDelay.UseVisualStyleBackColor = True
        '
        'chkSmallDelay
        '
        Me.chkSmallDelay.AutoSize = True
        Me.chkSmallDelay.Location = New System.Drawing.Point(161, 189)
        Me.chkSmallDelay.Name = "chkSmallDelay"
        Me.chkSmallDelay.Size = New System.Drawing.Size(15, 14)
        Me.chkSmallDelay.TabIndex = 13
        Me.chkSmallDelay.UseVisualStyleBackColor = True
        '
        'chkOnTime
        '
        Me.chkOnTime.AutoSize = True
        Me.chkOnTime.Location = New System.Drawing.Point(161, 157)
        Me.chkOnTime.Name = "chkOnTime"
        Me.chkOnTime.Size = New System.Drawing.Size(15, 14)
        Me.chkOnTime.TabIndex = 12
        Me.chkOnTime.UseVisualStyleBackColor = True
        '
        'AppointmentRealTimePicker
        '
        Me.AppointmentRealTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.AppointmentRealTimePicker.Location = New System.Drawing.Point(161, 80)
        Me.AppointmentRealTimePicker.Name = "AppointmentRealTimePicker"
        Me.AppointmentRealTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.AppointmentRealTimePicker.TabIndex = 11
        '
        'AppointmentTimePicker
        '
        Me.AppointmentTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.AppointmentTimePicker.Location = New System.Drawing.Point(161, 52)
        Me.AppointmentTimePicker.Name = "AppointmentTimePicker"
        Me.AppointmentTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.AppointmentTimePicker.TabIndex = 10
        '
        'AppointmentDatePicker
        '
        Me.AppointmentDatePicker.Location = New System.Drawing.Point(161, 26)
        Me.AppointmentDatePicker.Name = "AppointmentDatePicker"
        Me.AppointmentDatePicker.Size = New System.Drawing.Size(200, 20)
        Me.AppointmentDatePicker.TabIndex = 9
        '
        'lblLargeDelay
        '
        Me.lblLargeDelay.AutoSize = True
        Me.lblLargeDelay.Location = New System.Drawing.Point(24, 220)
        Me.lblLargeDelay.Name = "lblLargeDelay"
        Me.lblLargeDelay.Size = New System.Drawing.Size(64, 13)
        Me.lblLargeDelay.TabIndex = 5
        Me.lblLargeDelay.Text = "Large Delay"
        '
        'lblOnTime
        '
        Me.lblOnTime.AutoSize = True
        Me.lblOnTime.Location = New System.Drawing.Point(24, 158)
        Me.lblOnTime.Name = "lblOnTime"
        Me.lblOnTime.Size = New System.Drawing.Size(53, 13)
        Me.lblOnTime.TabIndex = 4
        Me.lblOnTime.Text = "On Time?"
        '
        'lblSmallDelay
        '
        Me.lblSmallDelay.AutoSize = True
        Me.lblSmallDelay.Location = New System.Drawing.Point(24, 189)
        Me.lblSmallDelay.Name = "lblSmallDelay"
        Me.lblSmallDelay.Size = New System.Drawing.Size(62, 13)
        Me.lblSmallDelay.TabIndex = 3
        Me.lblSmallDelay.Text = "Small Delay"
        '
        'lblAppointmentRealTime
        '
        Me.lblAppointmentRealTime.AutoSize = True
        Me.lblAppointmentRealTime.Location = New System.Drawing.Point(24, 80)
        Me.lblAppointmentRealTime.Name = "lblAppointmentRealTime"
        Me.lblAppointmentRealTime.Size = New System.Drawing.Size(129, 13)
        Me.lblAppointmentRealTime.TabIndex = 2
        Me.lblAppointmentRealTime.Text = "Real Time of Appointment"
        '
        'lblAppointmentTime
        '
        Me.lblAppointmentTime.AutoSize = True
        Me.lblAppointmentTime.Location = New System.Drawing.Point(24, 52)
        Me.lblAppointmentTime.Name = "lblAppointmentTime"
        Me.lblAppointmentTime.Size = New System.Drawing.Size(104, 13)
        Me.lblAppointmentTime.TabIndex = 1
        Me.lblAppointmentTime.Text = "Time of Appointment"
        '
        'lblAppointmentDate
        '
        Me.lblAppointmentDate.AutoSize = True
        Me.lblAppointmentDate.Location = New System.Drawing.Point(24, 26)
        Me.lblAppointmentDate.Name = "lblAppointmentDate"
        Me.lblAppointmentDate.Size = New System.Drawing.Size(104, 13)
        Me.lblAppointmentDate.TabIndex = 0
        Me.lblAppointmentDate.Text = "Date of Appointment"
        '
        'grpAppointmentSummary
        '
        Me.grpAppointmentSummary.Controls.Add(Me.chkSupport)
        Me.grpAppointmentSummary.Controls.Add(Me.chkSharing)
        Me.grpAppointmentSummary.Controls.Add(Me.chkInvolvement)
        Me.grpAppointmentSummary.Controls.Add(Me.Label10)
        Me.grpAppointmentSummary.Controls.Add(Me.Label11)
        Me.grpAppointmentSummary.Controls.Add(Me.Label12)
        Me.grpAppointmentSummary.Controls.Add(Me.chkAcceptance)
        Me.grpAppointmentSummary.Controls.Add(Me.chkConfidence)
        Me.grpAppointmentSummary.Controls.Add(Me.chkTrust)
        Me.grpAppointmentSummary.Controls.Add(Me.Label7)
        Me.grpAppointmentSummary.Controls.Add(Me.Label8)
        Me.grpAppointmentSummary.Controls.Add(Me.Label9)
        Me.grpAppointmentSummary.Controls.Add(Me.chkCaring)
        Me.grpAppointmentSummary.Controls.Add(Me.chkUnderstanding)
        Me.grpAppointmentSummary.Controls.Add(Me.chkSecurity)
        Me.grpAppointmentSummary.Controls.Add(Me.Label4)
        Me.grpAppointmentSummary.Controls.Add(Me.Label5)
        Me.grpAppointmentSummary.Controls.Add(Me.Label6)
        Me.grpAppointmentSummary.Controls.Add(Me.chkAknowledgement)
        Me.grpAppointmentSummary.Controls.Add(Me.chkCourage)
        Me.grpAppointmentSummary.Controls.Add(Me.chkEncouragement)
        Me.grpAppointmentSummary.Controls.Add(Me.Label1)
        Me.grpAppointmentSummary.Controls.Add(Me.Label2)
        Me.grpAppointmentSummary.Controls.Add(Me.Label3)
        Me.grpAppointmentSummary.Controls.Add(Me.ShapeContainer1)
        Me.grpAppointmentSummary.Location = New System.Drawing.Point(14, 291)
        Me.grpAppointmentSummary.Name = "grpAppointmentSummary"
        Me.grpAppointmentSummary.Size = New System.Drawing.Size(1001, 166)
        Me.grpAppointmentSummary.TabIndex = 4
        Me.grpAppointmentSummary.TabStop = False
        Me.grpAppointmentSummary.Text = "Appointment Summary"
        '
        'chkSupport
        '
        Me.chkSupport.AutoSize = True
        Me.chkSupport.Location = New System.Drawing.Point(706, 110)
        Me.chkSupport.Name = "chkSupport"
        Me.chkSupport.Size = New System.Drawing.Size(15, 14)
        Me.chkSupport.TabIndex = 38
        Me.chkSupport.UseVisualStyleBackColor = True
        '
        'chkSharing
        '
        Me.chkSharing.AutoSize = True
        Me.chkSharing.Location = New System.Drawing.Point(706, 79)
        Me.chkSharing.Name = "chkSharing"
        Me.chkSharing.Size = New System.Drawing.Size(15, 14)
        Me.chkSharing.TabIndex = 37
        Me.chkSharing.UseVisualStyleBackColor = True
        '
        'chkInvolvement
        '
        Me.chkInvolvement.AutoSize = True
        Me.chkInvolvement.Location = New System.Drawing.Point(706, 47)
        Me.chkInvolvement.Name = "chkInvolvement"
        Me.chkInvolvement.Size = New System.Drawing.Size(15, 14)
        Me.chkInvolvement.TabIndex = 36
        Me.chkInvolvement.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(606, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Support"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(606, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Involvement"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(606, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Sharing"
        '
        'chkAcceptance
        '
        Me.chkAcceptance.AutoSize = True
        Me.chkAcceptance.Location = New System.Drawing.Point(517, 110)
        Me.chkAcceptance.Name = "chkAcceptance"
        Me.chkAcceptance.Size = New System.Drawing.Size(15, 14)
        Me.chkAcceptance.TabIndex = 32
        Me.chkAcceptance.UseVisualStyleBackColor = True
        '
        'chkConfidence
        '
        Me.chkConfidence.AutoSize = True
        Me.chkConfidence.Location = New System.Drawing.Point(517, 79)
        Me.chkConfidence.Name = "chkConfidence"
        Me.chkConfidence.Size = New System.Drawing.Size(15, 14)
        Me.chkConfidence.TabIndex = 31
        Me.chkConfidence.UseVisualStyleBackColor = True
        '
        'chkTrust
        '
        Me.chkTrust.AutoSize = True
        Me.chkTrust.Location = New System.Drawing.Point(517, 47)
        Me.chkTrust.Name = "chkTrust"
        Me.chkTrust.Size = New System.Drawing.Size(15, 14)
        Me.chkTrust.TabIndex = 30
        Me.chkTrust.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(417, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Acceptance"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(417, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Trust"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(417, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Confidence"
        '
        'chkCaring
        '
        Me.chkCaring.AutoSize = True
        Me.chkCaring.Location = New System.Drawing.Point(322, 110)
        Me.chkCaring.Name = "chkCaring"
        Me.chkCaring.Size = New System.Drawing.Size(15, 14)
        Me.chkCaring.TabIndex = 26
        Me.chkCaring.UseVisualStyleBackColor = True
        '
        'chkUnderstanding
        '
        Me.chkUnderstanding.AutoSize = True
        Me.chkUnderstanding.Location = New System.Drawing.Point(322, 79)
        Me.chkUnderstanding.Name = "chkUnderstanding"
        Me.chkUnderstanding.Size = New System.Drawing.Size(15, 14)
        Me.chkUnderstanding.TabIndex = 25
        Me.chkUnderstanding.UseVisualStyleBackColor = True
        '
        'chkSecurity
        '
        Me.chkSecurity.AutoSize = True
        Me.chkSecurity.Location = New System.Drawing.Point(322, 47)
        Me.chkSecurity.Name = "chkSecurity"
        Me.chkSecurity.Size = New System.Drawing.Size(15, 14)
        Me.chkSecurity.TabIndex = 24
        Me.chkSecurity.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(222, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Caring"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(222, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Security"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(222, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Understanding"
        '
        'chkAknowledgement
        '
        Me.chkAknowledgement.AutoSize = True
        Me.chkAknowledgement.Location = New System.Drawing.Point(122, 110)
        Me.chkAknowledgement.Name = "chkAknowledgement"
        Me.chkAknowledgement.Size = New System.Drawing.Size(15, 14)
        Me.chkAknowledgement.TabIndex = 20
        Me.chkAknowledgement.UseVisualStyleBackColor = True
        '
        'chkCourage
        '
        Me.chkCourage.AutoSize = True
        Me.chkCourage.Location = New System.Drawing.Point(122, 79)
        Me.chkCourage.Name = "chkCourage"
        Me.chkCourage.Size = New System.Drawing.Size(15, 14)
        Me.chkCourage.TabIndex = 19
        Me.chkCourage.UseVisualStyleBackColor = True
        '
        'chkEncouragement
        '
        Me.chkEncouragement.AutoSize = True
        Me.chkEncouragement.Location = New System.Drawing.Point(122, 47)
        Me.chkEncouragement.Name = "chkEncouragement"
        Me.chkEncouragement.Size = New System.Drawing.Size(15, 14)
        Me.chkEncouragement.TabIndex = 18
        Me.chkEncouragement.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Acknowledgement"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Encouragement"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Courage"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(995, 147)
        Me.ShapeContainer1.TabIndex = 39
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 563
        Me.LineShape3.X2 = 563
        Me.LineShape3.Y1 = 22
        Me.LineShape3.Y2 = 113
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 386
        Me.LineShape2.X2 = 386
        Me.LineShape2.Y1 = 25
        Me.LineShape2.Y2 = 116
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 195
        Me.LineShape1.X2 = 195
        Me.LineShape1.Y1 = 24
        Me.LineShape1.Y2 = 116
        '
        'grpFormCommands
        '
        Me.grpFormCommands.Controls.Add(Me.btnCancel)
        Me.grpFormCommands.Controls.Add(Me.btnSubmit)
        Me.grpFormCommands.Location = New System.Drawing.Point(14, 465)
        Me.grpFormCommands.Name = "grpFormCommands"
        Me.grpFormCommands.Size = New System.Drawing.Size(1001, 100)
        Me.grpFormCommands.TabIndex = 5
        Me.grpFormCommands.TabStop = False
        Me.grpFormCommands.Text = "Form Commands"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(417, 29)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(150, 50)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(49, 29)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(150, 50)
        Me.btnSubmit.TabIndex = 0
        Me.btnSubmit.Text = "Submit"
        Me.btnSubmit.UseVisualStyleBackColor = True
        '
        'frmAppointments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1048, 486)
        Me.Controls.Add(Me.grpFormCommands)
        Me.Controls.Add(Me.grpAppointmentSummary)
        Me.Controls.Add(Me.grpAppointmentDetails)
        Me.Controls.Add(Me.mnuMenu)
        Me.MainMenuStrip = Me.mnuMenu
        Me.Name = "frmAppointments"
        Me.Text = "Psychological Mood Tracker - Decisions"
        Me.mnuMenu.ResumeLayout(False)
        Me.mnuMenu.PerformLayout()
        Me.grpAppointmentDetails.ResumeLayout(False)
        Me.grpAppointmentDetails.PerformLayout()
        Me.grpAppointmentSummary.ResumeLayout(False)
        Me.grpAppointmentSummary.PerformLayout()
        Me.grpFormCommands.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuMainMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpAppointmentDetails As System.Windows.Forms.GroupBox
    Friend WithEvents lblAppointmentDate As System.Windows.Forms.Label
    Friend WithEvents lblAppointmentTime As System.Windows.Forms.Label
    Friend WithEvents lblAppointmentRealTime As System.Windows.Forms.Label
    Friend WithEvents lblOnTime As System.Windows.Forms.Label
    Friend WithEvents lblSmallDelay As System.Windows.Forms.Label
    Friend WithEvents lblLargeDelay As System.Windows.Forms.Label
    Friend WithEvents grpAppointmentSummary As System.Windows.Forms.GroupBox
    Friend WithEvents AppointmentRealTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AppointmentTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AppointmentDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkLargeDelay As System.Windows.Forms.CheckBox
    Friend WithEvents chkSmallDelay As System.Windows.Forms.CheckBox
    Friend WithEvents chkOnTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkSupport As System.Windows.Forms.CheckBox
    Friend WithEvents chkSharing As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvolvement As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkAcceptance As System.Windows.Forms.CheckBox
    Friend WithEvents chkConfidence As System.Windows.Forms.CheckBox
    Friend WithEvents chkTrust As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chkCaring As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnderstanding As System.Windows.Forms.CheckBox
    Friend WithEvents chkSecurity As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkAknowledgement As System.Windows.Forms.CheckBox
    Friend WithEvents chkCourage As System.Windows.Forms.CheckBox
    Friend WithEvents chkEncouragement As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents grpFormCommands As System.Windows.Forms.GroupBox
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
