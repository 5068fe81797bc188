<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisplayAppointments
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
        Me.components = New System.ComponentModel.Container()
        Me.ListViewDisplayAppointments = New System.Windows.Forms.ListView()
        Me.clmAppointmentDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmAppointmentTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmRealAppointmentTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmOnTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmSmallDelay = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmLargeDelay = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmAngry = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmEncouragement = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmCourage = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmSupport = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmAcknowledgement = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmSecurity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmUnderstanding = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmCaring = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmTrust = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmConfidence = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmAcceptance = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmInvolvement = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmSharing = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmComments = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DecisionsDataSet = New Decision.DecisionsDataSet()
        Me.TblDecisionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDecisionsTableAdapter = New Decision.DecisionsDataSetTableAdapters.tblDecisionsTableAdapter()
        Me.mnuMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuMainMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStartPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddNewAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDisplayAppointmentSummary = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DecisionsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDecisionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListViewDisplayAppointments
        '
        Me.ListViewDisplayAppointments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmAppointmentDate, Me.clmAppointmentTime, Me.clmRealAppointmentTime, Me.clmOnTime, Me.clmSmallDelay, Me.clmLargeDelay, Me.clmAngry, Me.clmEncouragement, Me.clmCourage, Me.clmSupport, Me.clmAcknowledgement, Me.clmSecurity, Me.clmUnderstanding, Me.clmCaring, Me.clmTrust, Me.clmConfidence, Me.clmAcceptance, Me.clmInvolvement, Me.clmSharing, Me.clmComments})
        Me.ListViewDisplayAppointments.GridLines = True
        Me.ListViewDisplayAppointments.Location = New System.Drawing.Point(12, 27)
        Me.ListViewDisplayAppointments.Name = "ListViewDisplayAppointments"
        Me.ListViewDisplayAppointments.Size = New System.Drawing.Size(1003, 424)
        Me.ListViewDisplayAppointments.TabIndex = 8
        Me.ListViewDisplayAppointments.UseCompatibleStateImageBehavior = False
        Me.ListViewDisplayAppointments.View = System.Windows.Forms.View.Details
        '
        'clmAppointmentDate
        '
        Me.clmAppointmentDate.Text = "Appointment Date"
        Me.clmAppointmentDate.Width = 140
        '
        'clmAppointmentTime
        '
        Me.clmAppointmentTime.Text = "Appointment Time"
        Me.clmAppointmentTime.Width = 100
        '
        'clmRealAppointmentTime
        '
        Me.clmRealAppointmentTime.Text = "Real Appointment Time"
        Me.clmRealAppointmentTime.Width = 130
        '
        'clmOnTime
        '
        Me.clmOnTime.Text = "On Time"
        '
        'clmSmallDelay
        '
        Me.clmSmallDelay.Text = "Small Delay"
        Me.clmSmallDelay.Width = 70
        '
        'clmLargeDelay
        '
        Me.clmLargeDelay.Text = "Large Delay"
        Me.clmLargeDelay.Width = 70
        '
        'clmAngry
        '
        Me.clmAngry.Text = "Angry"
        '
        'clmEncouragement
        '
        Me.clmEncouragement.Text = "Encouragement"
        Me.clmEncouragement.Width = 100
        '
        'clmCourage
        '
        Me.clmCourage.Text = "Courage"
        '
        'clmSupport
        '
        Me.clmSupport.Text = "Support"
        '
        'clmAcknowledgement
        '
        Me.clmAcknowledgement.Text = "Acknowledgement"
        Me.clmAcknowledgement.Width = 100
        '
        'clmSecurity
        '
        Me.clmSecurity.Text = "Security"
        '
        'clmUnderstanding
        '
        Me.clmUnderstanding.Text = "Understanding"
        Me.clmUnderstanding.Width = 100
        '
        'clmCaring
        '
        Me.clmCaring.Text = "Caring"
        '
        'clmTrust
        '
        Me.clmTrust.Text = "Trust"
        '
        'clmConfidence
        '
        Me.clmConfidence.Text = "Confidence"
        Me.clmConfidence.Width = 80
        '
        'clmAcceptance
        '
        Me.clmAcceptance.Text = "Acceptance"
        Me.clmAcceptance.Width = 80
        '
        'clmInvolvement
        '
        Me.clmInvolvement.Text = "Involvement"
        Me.clmInvolvement.Width = 80
        '
        'clmSharing
        '
        Me.clmSharing.Text = "Sharing"
        '
        'clmComments
        '
        Me.clmComments.Text = "Comments"
        Me.clmComments.Width = 600
        '
        'DecisionsDataSet
        '
        Me.DecisionsDataSet.DataSetName = "DecisionsDataSet"
        Me.DecisionsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblDecisionsBindingSource
        '
        Me.TblDecisionsBindingSource.DataMember = "tblDecisions"
        Me.TblDecisionsBindingSource.DataSource = Me.DecisionsDataSet
        '
        'TblDecisionsTableAdapter
        '
        Me.TblDecisionsTableAdapter.ClearBeforeFill = True
        '
        'mnuMenu
        '
        Me.mnuMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMainMenu, Me.mnuAppointmentSummary})
        Me.mnuMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMenu.Name = "mnuMenu"
        Me.mnuMenu.Size = New System.Drawing.Size(1065, 24)
        Me.mnuMenu.TabIndex = 9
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
        Me.mnuAddNewAppointmentSummary.Name = "mnuAddNewAppointmentSummary"
        Me.mnuAddNewAppointmentSummary.Size = New System.Drawing.Size(251, 22)
        Me.mnuAddNewAppointmentSummary.Text = "Add New Appointment Summary"
        '
        'mnuDisplayAppointmentSummary
        '
        Me.mnuDisplayAppointmentSummary.Enabled = False
        Me.mnuDisplayAppointmentSummary.Name = "mnuDisplayAppointmentSummary"
        Me.mnuDisplayAppointmentSummary.Size = New System.Drawing.Size(251, 22)
        Me.mnuDisplayAppointmentSummary.Text = "Display Appointment Summary"
        '
        'frmDisplayAppointments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1065, 486)
        Me.Controls.Add(Me.mnuMenu)
        Me.Controls.Add(Me.ListViewDisplayAppointments)
        Me.Name = "frmDisplayAppointments"
        Me.Text = "Psychological Mood Tracker - Decisions"
        CType(Me.DecisionsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDecisionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuMenu.ResumeLayout(False)
        Me.mnuMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListViewDisplayAppointments As System.Windows.Forms.ListView
    Friend WithEvents clmAppointmentDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmAppointmentTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmRealAppointmentTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmOnTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmSmallDelay As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmLargeDelay As System.Windows.Forms.ColumnHeader
    Friend WithEvents DecisionsDataSet As Decision.DecisionsDataSet
    Friend WithEvents TblDecisionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDecisionsTableAdapter As Decision.DecisionsDataSetTableAdapters.tblDecisionsTableAdapter
    Friend WithEvents clmEncouragement As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmCourage As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmSupport As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmAcknowledgement As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmSecurity As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmUnderstanding As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmCaring As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmTrust As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmConfidence As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmAcceptance As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmInvolvement As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmSharing As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmAngry As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmComments As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuMainMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStartPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddNewAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDisplayAppointmentSummary As System.Windows.Forms.ToolStripMenuItem
End Class
