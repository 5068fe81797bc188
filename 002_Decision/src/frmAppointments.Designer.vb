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
        Me.grpAppointmentDetails = New System.Windows.Forms.GroupBox()
        Me.chkAngry = New System.Windows.Forms.CheckBox()
        Me.lblAngry = New System.Windows.Forms.Label()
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
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.grpAppointmentSummary = New System.Windows.Forms.GroupBox()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.lblComments = New System.Windows.Forms.Label()
        Me.chkSupport = New System.Windows.Forms.CheckBox()
        Me.chkSharing = New System.Windows.Forms.CheckBox()
        Me.chkInvolvement = New System.Windows.Forms.CheckBox()
        Me.lblSupport = New System.Windows.Forms.Label()
        Me.lblInvolvement = New System.Windows.Forms.Label()
        Me.lblSharing = New System.Windows.Forms.Label()
        Me.chkAcceptance = New System.Windows.Forms.CheckBox()
        Me.chkConfidence = New System.Windows.Forms.CheckBox()
        Me.chkTrust = New System.Windows.Forms.CheckBox()
        Me.lblAcceptance = New System.Windows.Forms.Label()
        Me.lblTrust = New System.Windows.Forms.Label()
        Me.lblConfidence = New System.Windows.Forms.Label()
        Me.chkCaring = New System.Windows.Forms.CheckBox()
        Me.chkUnderstanding = New System.Windows.Forms.CheckBox()
        Me.chkSecurity = New System.Windows.Forms.CheckBox()
        Me.lblCaring = New System.Windows.Forms.Label()
        Me.lblSecurity = New System.Windows.Forms.Label()
        Me.lblUnderstanding = New System.Windows.Forms.Label()
        Me.chkAcknowledgement = New System.Windows.Forms.CheckBox()
        Me.chkCourage = New System.Windows.Forms.CheckBox()
        Me.chkEncouragement = New System.Windows.Forms.CheckBox()
        Me.lblAcknowledgement = New System.Windows.Forms.Label()
        Me.lblEncouragement = New System.Windows.Forms.Label()
        Me.lblCourage = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.grpFormCommands = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSubmit = New System.Windows.Forms.Button()
        Me.mnuMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuMainMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStartPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddNewAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDisplayAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpAppointmentDetails.SuspendLayout()
        Me.grpAppointmentSummary.SuspendLayout()
        Me.grpFormCommands.SuspendLayout()
        Me.mnuMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAppointmentDetails
        '
        Me.grpAppointmentDetails.Controls.Add(Me.chkAngry)
        Me.grpAppointmentDetails.Controls.Add(Me.lblAngry)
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
        Me.grpAppointmentDetails.Controls.Add(Me.ShapeContainer2)
        Me.grpAppointmentDetails.Location = New System.Drawing.Point(12, 27)
        Me.grpAppointmentDetails.Name = "grpAppointmentDetails"
        Me.grpAppointmentDetails.Size = New System.Drawing.Size(1003, 257)
        Me.grpAppointmentDetails.TabIndex = 3
        Me.grpAppointmentDetails.TabStop = False
        Me.grpAppointmentDetails.Text = "Appointment Details"
        '
        'chkAngry
        '
        Me.chkAngry.AutoSize = True
        Me.chkAngry.Location = New System.Drawing.Point(324, 156)
        Me.chkAngry.Name = "chkAngry"
        Me.chkAngry.Size = New System.Drawing.Size(15, 14)
        Me.chkAngry.TabIndex = 16
        Me.chkAngry.UseVisualStyleBackColor = True
        '
        'lblAngry
        '
        Me.lblAngry.AutoSize = True
        Me.lblAngry.Location = New System.Drawing.Point(224, 157)
        Me.lblAngry.Name = "lblAngry"
        Me.lblAngry.Size = New System.Drawing.Size(40, 13)
        Me.lblAngry.TabIndex = 15
        Me.lblAngry.Text = "Angry?"
        '
        'chkLargeDelay
        '
        Me.chkLargeDelay.AutoSize = True
        Me.chkLargeDelay.Location = New System.Drawing.Point(124, 220)
        Me.chkLargeDelay.Name = "chkLargeDelay"
        Me.chkLargeDelay.Size = New System.Drawing.Size(15, 14)
        Me.chkLargeDelay.TabIndex = 14
        Me.chkLargeDelay.UseVisualStyleBackColor = True
        '
        'chkSmallDelay
        '
        Me.chkSmallDelay.AutoSize = True
        Me.chkSmallDelay.Location = New System.Drawing.Point(124, 189)
        Me.chkSmallDelay.Name = "chkSmallDelay"
        Me.chkSmallDelay.Size = New System.Drawing.Size(15, 14)
        Me.chkSmallDelay.TabIndex = 13
        Me.chkSmallDelay.UseVisualStyleBackColor = True
        '
        'chkOnTime
        '
        Me.chkOnTime.AutoSize = True
        Me.chkOnTime.Location = New System.Drawing.Point(124, 157)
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
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(997, 238)
        Me.ShapeContainer2.TabIndex = 17
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 197
        Me.LineShape4.X2 = 197
        Me.LineShape4.Y1 = 129
        Me.LineShape4.Y2 = 221
        '
        'grpAppointmentSummary
        '
        Me.grpAppointmentSummary.Controls.Add(Me.txtComments)
        Me.grpAppointmentSummary.Controls.Add(Me.lblComments)
        Me.grpAppointmentSummary.Controls.Add(Me.chkSupport)
        Me.grpAppointmentSummary.Controls.Add(Me.chkSharing)
        Me.grpAppointmentSummary.Controls.Add(Me.chkInvolvement)
        Me.grpAppointmentSummary.Controls.Add(Me.lblSupport)
        Me.grpAppointmentSummary.Controls.Add(Me.lblInvolvement)
        Me.grpAppointmentSummary.Controls.Add(Me.lblSharing)
        Me.grpAppointmentSummary.Controls.Add(Me.chkAcceptance)
        Me.grpAppointmentSummary.Controls.Add(Me.chkConfidence)
        Me.grpAppointmentSummary.Controls.Add(Me.chkTrust)
        Me.grpAppointmentSummary.Controls.Add(Me.lblAcceptance)
        Me.grpAppointmentSummary.Controls.Add(Me.lblTrust)
        Me.grpAppointmentSummary.Controls.Add(Me.lblConfidence)
        Me.grpAppointmentSummary.Controls.Add(Me.chkCaring)
        Me.grpAppointmentSummary.Controls.Add(Me.chkUnderstanding)
        Me.grpAppointmentSummary.Controls.Add(Me.chkSecurity)
        Me.grpAppointmentSummary.Controls.Add(Me.lblCaring)
        Me.grpAppointmentSummary.Controls.Add(Me.lblSecurity)
        Me.grpAppointmentSummary.Controls.Add(Me.lblUnderstanding)
        Me.grpAppointmentSummary.Controls.Add(Me.chkAcknowledgement)
        Me.grpAppointmentSummary.Controls.Add(Me.chkCourage)
        Me.grpAppointmentSummary.Controls.Add(Me.chkEncouragement)
        Me.grpAppointmentSummary.Controls.Add(Me.lblAcknowledgement)
        Me.grpAppointmentSummary.Controls.Add(Me.lblEncouragement)
        Me.grpAppointmentSummary.Controls.Add(Me.lblCourage)
        Me.grpAppointmentSummary.Controls.Add(Me.ShapeContainer1)
        Me.grpAppointmentSummary.Location = New System.Drawing.Point(14, 291)
        Me.grpAppointmentSummary.Name = "grpAppointmentSummary"
        Me.grpAppointmentSummary.Size = New System.Drawing.Size(1001, 350)
        Me.grpAppointmentSummary.TabIndex = 4
        Me.grpAppointmentSummary.TabStop = False
        Me.grpAppointmentSummary.Text = "Appointment Summary"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(25, 187)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(696, 143)
        Me.txtComments.TabIndex = 41
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.Location = New System.Drawing.Point(22, 162)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(56, 13)
        Me.lblComments.TabIndex = 40
        Me.lblComments.Text = "Comments"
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
        'lblSupport
        '
        Me.lblSupport.AutoSize = True
        Me.lblSupport.Location = New System.Drawing.Point(606, 110)
        Me.lblSupport.Name = "lblSupport"
        Me.lblSupport.Size = New System.Drawing.Size(44, 13)
        Me.lblSupport.TabIndex = 35
        Me.lblSupport.Text = "Support"
        '
        'lblInvolvement
        '
        Me.lblInvolvement.AutoSize = True
        Me.lblInvolvement.Location = New System.Drawing.Point(606, 48)
        Me.lblInvolvement.Name = "lblInvolvement"
        Me.lblInvolvement.Size = New System.Drawing.Size(65, 13)
        Me.lblInvolvement.TabIndex = 34
        Me.lblInvolvement.Text = "Involvement"
        '
        'lblSharing
        '
        Me.lblSharing.AutoSize = True
        Me.lblSharing.Location = New System.Drawing.Point(606, 79)
        Me.lblSharing.Name = "lblSharing"
        Me.lblSharing.Size = New System.Drawing.Size(43, 13)
        Me.lblSharing.TabIndex = 33
        Me.lblSharing.Text = "Sharing"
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
        'lblAcceptance
        '
        Me.lblAcceptance.AutoSize = True
        Me.lblAcceptance.Location = New System.Drawing.Point(417, 110)
        Me.lblAcceptance.Name = "lblAcceptance"
        Me.lblAcceptance.Size = New System.Drawing.Size(65, 13)
        Me.lblAcceptance.TabIndex = 29
        Me.lblAcceptance.Text = "Acceptance"
        '
        'lblTrust
        '
        Me.lblTrust.AutoSize = True
        Me.lblTrust.Location = New System.Drawing.Point(417, 48)
        Me.lblTrust.Name = "lblTrust"
        Me.lblTrust.Size = New System.Drawing.Size(31, 13)
        Me.lblTrust.TabIndex = 28
        Me.lblTrust.Text = "Trust"
        '
        'lblConfidence
        '
        Me.lblConfidence.AutoSize = True
        Me.lblConfidence.Location = New System.Drawing.Point(417, 79)
        Me.lblConfidence.Name = "lblConfidence"
        Me.lblConfidence.Size = New System.Drawing.Size(61, 13)
        Me.lblConfidence.TabIndex = 27
        Me.lblConfidence.Text = "Confidence"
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
        'lblCaring
        '
        Me.lblCaring.AutoSize = True
        Me.lblCaring.Location = New System.Drawing.Point(222, 110)
        Me.lblCaring.Name = "lblCaring"
        Me.lblCaring.Size = New System.Drawing.Size(37, 13)
        Me.lblCaring.TabIndex = 23
        Me.lblCaring.Text = "Caring"
        '
        'lblSecurity
        '
        Me.lblSecurity.AutoSize = True
        Me.lblSecurity.Location = New System.Drawing.Point(222, 48)
        Me.lblSecurity.Name = "lblSecurity"
        Me.lblSecurity.Size = New System.Drawing.Size(45, 13)
        Me.lblSecurity.TabIndex = 22
        Me.lblSecurity.Text = "Security"
        '
        'lblUnderstanding
        '
        Me.lblUnderstanding.AutoSize = True
        Me.lblUnderstanding.Location = New System.Drawing.Point(222, 79)
        Me.lblUnderstanding.Name = "lblUnderstanding"
        Me.lblUnderstanding.Size = New System.Drawing.Size(76, 13)
        Me.lblUnderstanding.TabIndex = 21
        Me.lblUnderstanding.Text = "Understanding"
        '
        'chkAcknowledgement
        '
        Me.chkAcknowledgement.AutoSize = True
        Me.chkAcknowledgement.Location = New System.Drawing.Point(122, 110)
        Me.chkAcknowledgement.Name = "chkAcknowledgement"
        Me.chkAcknowledgement.Size = New System.Drawing.Size(15, 14)
        Me.chkAcknowledgement.TabIndex = 20
        Me.chkAcknowledgement.UseVisualStyleBackColor = True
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
        'lblAcknowledgement
        '
        Me.lblAcknowledgement.AutoSize = True
        Me.lblAcknowledgement.Location = New System.Drawing.Point(22, 110)
        Me.lblAcknowledgement.Name = "lblAcknowledgement"
        Me.lblAcknowledgement.Size = New System.Drawing.Size(95, 13)
        Me.lblAcknowledgement.TabIndex = 17
        Me.lblAcknowledgement.Text = "Acknowledgement"
        '
        'lblEncouragement
        '
        Me.lblEncouragement.AutoSize = True
        Me.lblEncouragement.Location = New System.Drawing.Point(22, 48)
        Me.lblEncouragement.Name = "lblEncouragement"
        Me.lblEncouragement.Size = New System.Drawing.Size(82, 13)
        Me.lblEncouragement.TabIndex = 16
        Me.lblEncouragement.Text = "Encouragement"
        '
        'lblCourage
        '
        Me.lblCourage.AutoSize = True
        Me.lblCourage.Location = New System.Drawing.Point(22, 79)
        Me.lblCourage.Name = "lblCourage"
        Me.lblCourage.Size = New System.Drawing.Size(47, 13)
        Me.lblCourage.TabIndex = 15
        Me.lblCourage.Text = "Courage"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(995, 331)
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
        Me.grpFormCommands.Location = New System.Drawing.Point(14, 665)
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
        'mnuMenu
        '
        Me.mnuMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMainMenu, Me.mnuAppointmentSummary})
        Me.mnuMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMenu.Name = "mnuMenu"
        Me.mnuMenu.Size = New System.Drawing.Size(1065, 24)
        Me.mnuMenu.TabIndex = 6
        Me.mnuMenu.Text = "MenuStrip1"
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStartPage, Me.mnuAbout, Me.mnuExit})
        Me.mnuMainMenu.Name = "mnuMainMenu"
        Me.mnuMainMenu.Size = New System.Drawing.Size(80, 20)
        Me.mnuMainMenu.Text = "Main Menu"
        '
        'mnuStartPage
        '
        Me.mnuStartPage.Name = "mnuStartPage"
        Me.mnuStartPage.Size = New System.Drawing.Size(152, 22)
        Me.mnuStartPage.Text = "Start Page"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(152, 22)
        Me.mnuAbout.Text = "About"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(152, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuAppointmentSummary
        '
        Me.mnuAppointmentSummary.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddNewAppointmentSummary, Me.mnuDisplayAppointmentSummary})
        Me.mnuAppointmentSummary.Name = "mnuAppointmentSummary"
        Me.mnuAppointmentSummary.Size = New System.Drawing.Size(144, 20)
        Me.mnuAppointmentSummary.Text = "Appointment Summary"
        '
        'mnuAddNewAppointmentSummary
        '
        Me.mnuAddNewAppointmentSummary.Enabled = False
        Me.mnuAddNewAppointmentSummary.Name = "mnuAddNewAppointmentSummary"
        Me.mnuAddNewAppointmentSummary.Size = New System.Drawing.Size(251, 22)
        Me.mnuAddNewAppointmentSummary.Text = "Add New Appointment Summary"
        '
        'mnuDisplayAppointmentSummary
        '
        Me.mnuDisplayAppointmentSummary.Name = "mnuDisplayAppointmentSummary"
        Me.mnuDisplayAppointmentSummary.Size = New System.Drawing.Size(251, 22)
        Me.mnuDisplayAppointmentSummary.Text = "Display Appointment Summary"
        '
        'frmAppointments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1082, 486)
        Me.Controls.Add(Me.mnuMenu)
        Me.Controls.Add(Me.grpFormCommands)
        Me.Controls.Add(Me.grpAppointmentSummary)
        Me.Controls.Add(Me.grpAppointmentDetails)
        Me.Name = "frmAppointments"
        Me.Text = "Psychological Mood Tracker - Decisions"
        Me.grpAppointmentDetails.ResumeLayout(False)
        Me.grpAppointmentDetails.PerformLayout()
        Me.grpAppointmentSummary.ResumeLayout(False)
        Me.grpAppointmentSummary.PerformLayout()
        Me.grpFormCommands.ResumeLayout(False)
        Me.mnuMenu.ResumeLayout(False)
        Me.mnuMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents lblSupport As System.Windows.Forms.Label
    Friend WithEvents lblInvolvement As System.Windows.Forms.Label
    Friend WithEvents lblSharing As System.Windows.Forms.Label
    Friend WithEvents chkAcceptance As System.Windows.Forms.CheckBox
    Friend WithEvents chkConfidence As System.Windows.Forms.CheckBox
    Friend WithEvents chkTrust As System.Windows.Forms.CheckBox
    Friend WithEvents lblAcceptance As System.Windows.Forms.Label
    Friend WithEvents lblTrust As System.Windows.Forms.Label
    Friend WithEvents lblConfidence As System.Windows.Forms.Label
    Friend WithEvents chkCaring As System.Windows.Forms.CheckBox
    Friend WithEvents chkUnderstanding As System.Windows.Forms.CheckBox
    Friend WithEvents chkSecurity As System.Windows.Forms.CheckBox
    Friend WithEvents lblCaring As System.Windows.Forms.Label
    Friend WithEvents lblSecurity As System.Windows.Forms.Label
    Friend WithEvents lblUnderstanding As System.Windows.Forms.Label
    Friend WithEvents chkAcknowledgement As System.Windows.Forms.CheckBox
    Friend WithEvents chkCourage As System.Windows.Forms.CheckBox
    Friend WithEvents chkEncouragement As System.Windows.Forms.CheckBox
    Friend WithEvents lblAcknowledgement As System.Windows.Forms.Label
    Friend WithEvents lblEncouragement As System.Windows.Forms.Label
    Friend WithEvents lblCourage As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents grpFormCommands As System.Windows.Forms.GroupBox
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents chkAngry As System.Windows.Forms.CheckBox
    Friend WithEvents lblAngry As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lblComments As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents mnuMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuMainMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStartPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddNewAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDisplayAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
End Class
