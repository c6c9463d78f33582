<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.components = New System.ComponentModel.Container
        Me.lblSchool = New System.Windows.Forms.Label
        Me.lblMode = New System.Windows.Forms.Label
        Me.lblEvents = New System.Windows.Forms.Label
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.bsEvents = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblEventTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblEventTableAdapter
        Me.dgvEvents = New System.Windows.Forms.DataGridView
        Me.btnNewEvent = New System.Windows.Forms.Button
        Me.btnSaveEvents = New System.Windows.Forms.Button
        Me.colEventName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEventType = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colEventDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees1Label = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees2Label = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFees3Label = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPermissions = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colAsStuType = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colPreRegister = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colAllowGuests = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colEventSts = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.btnTicketing = New System.Windows.Forms.Button
        Me.btnCheckIn = New System.Windows.Forms.Button
        Me.btnAttendees = New System.Windows.Forms.Button
        Me.btnChaperones = New System.Windows.Forms.Button
        Me.btnStudents = New System.Windows.Forms.Button
        Me.btnAddStu = New System.Windows.Forms.Button
        Me.btnAdmin = New System.Windows.Forms.Button
        Me.btnUsers = New System.Windows.Forms.Button
        Me.btnReports = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSchool
        '
        Me.lblSchool.AutoSize = True
        Me.lblSchool.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchool.ForeColor = System.Drawing.Color.White
        Me.lblSchool.Location = New System.Drawing.Point(4, 3)
        Me.lblSchool.Name = "lblSchool"
        Me.lblSchool.Size = New System.Drawing.Size(100, 35)
        Me.lblSchool.TabIndex = 0
        Me.lblSchool.Text = "Tickets"
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.BackColor = System.Drawing.Color.White
        Me.lblMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.Red
        Me.lblMode.Location = New System.Drawing.Point(400, 12)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(200, 20)
        Me.lblMode.TabIndex = 1
        Me.lblMode.Visible = False
        '
        'lblEvents
        '
        Me.lblEvents.AutoSize = True
        Me.lblEvents.ForeColor = System.Drawing.Color.White
        Me.lblEvents.Location = New System.Drawing.Point(8, 46)
        Me.lblEvents.Name = "lblEvents"
        Me.lblEvents.Size = New System.Drawing.Size(200, 13)
        Me.lblEvents.TabIndex = 2
        Me.lblEvents.Text = "Choose an event:"
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsEvents
        '
        Me.bsEvents.DataMember = "tblEvent"
        Me.bsEvents.DataSource = Me.TicketDBDataSet
        '
        'TblEventTableAdapter
        '
        Me.TblEventTableAdapter.ClearBeforeFill = True
        '
        'dgvEvents
        '
        Me.dgvEvents.AllowUserToAddRows = False
        Me.dgvEvents.AllowUserToDeleteRows = False
        Me.dgvEvents.AutoGenerateColumns = False
        Me.dgvEvents.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgvEvents.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEvents.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEventName, Me.colEventType, Me.colEventDate, Me.colFees1, Me.colFees1Label, Me.colFees2, Me.colFees2Label, Me.colFees3, Me.colFees3Label, Me.colPermissions, Me.colAsStuType, Me.colPreRegister, Me.colAllowGuests, Me.colEventSts})
        Me.dgvEvents.DataSource = Me.bsEvents
        Me.dgvEvents.Location = New System.Drawing.Point(8, 64)
        Me.dgvEvents.MultiSelect = False
        Me.dgvEvents.Name = "dgvEvents"
        Me.dgvEvents.RowHeadersWidth = 24
        Me.dgvEvents.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEvents.Size = New System.Drawing.Size(620, 330)
        Me.dgvEvents.TabIndex = 3
        '
        'colEventName
        '
        Me.colEventName.DataPropertyName = "chrEventName"
        Me.colEventName.HeaderText = "Event"
        Me.colEventName.Name = "colEventName"
        Me.colEventName.Width = 140
        '
        'colEventType
        '
        Me.colEventType.DataPropertyName = "chrEventType"
        Me.colEventType.HeaderText = "Type"
        Me.colEventType.Name = "colEventType"
        Me.colEventType.Width = 50
        Me.colEventType.Items.AddRange(New Object() {"TA", "T", "IO", "A"})
        '
        'colEventDate
        '
        Me.colEventDate.DataPropertyName = "dtmEventDate"
        Me.colEventDate.HeaderText = "Date"
        Me.colEventDate.Name = "colEventDate"
        Me.colEventDate.Width = 75
        Me.colEventDate.DefaultCellStyle.Format = "d"
        '
        'colFees1
        '
        Me.colFees1.DataPropertyName = "curFees1"
        Me.colFees1.HeaderText = "Fees 1"
        Me.colFees1.Name = "colFees1"
        Me.colFees1.Width = 50
        Me.colFees1.DefaultCellStyle.Format = "N2"
        '
        'colFees1Label
        '
        Me.colFees1Label.DataPropertyName = "chrFeel1Label"
        Me.colFees1Label.HeaderText = "Label 1"
        Me.colFees1Label.Name = "colFees1Label"
        Me.colFees1Label.Width = 60
        '
        'colFees2
        '
        Me.colFees2.DataPropertyName = "curFees2"
        Me.colFees2.HeaderText = "Fees 2"
        Me.colFees2.Name = "colFees2"
        Me.colFees2.Width = 50
        Me.colFees2.DefaultCellStyle.Format = "N2"
        '
        'colFees2Label
        '
        Me.colFees2Label.DataPropertyName = "chrFees2Label"
        Me.colFees2Label.HeaderText = "Label 2"
        Me.colFees2Label.Name = "colFees2Label"
        Me.colFees2Label.Width = 60
        '
        'colFees3
        '
        Me.colFees3.DataPropertyName = "curFees3"
        Me.colFees3.HeaderText = "Fees 3"
        Me.colFees3.Name = "colFees3"
        Me.colFees3.Width = 50
        Me.colFees3.DefaultCellStyle.Format = "N2"
        '
        'colFees3Label
        '
        Me.colFees3Label.DataPropertyName = "chrFees3Label"
        Me.colFees3Label.HeaderText = "Label 3"
        Me.colFees3Label.Name = "colFees3Label"
        Me.colFees3Label.Width = 60
        '
        'colPermissions
        '
        Me.colPermissions.DataPropertyName = "stsPermissions"
        Me.colPermissions.HeaderText = "Permission"
        Me.colPermissions.Name = "colPermissions"
        Me.colPermissions.Width = 65
        '
        'colAsStuType
        '
        Me.colAsStuType.DataPropertyName = "stsAsStuType"
        Me.colAsStuType.HeaderText = "Price by Type"
        Me.colAsStuType.Name = "colAsStuType"
        Me.colAsStuType.Width = 65
        '
        'colPreRegister
        '
        Me.colPreRegister.DataPropertyName = "blnSpare1"
        Me.colPreRegister.HeaderText = "Pre-register"
        Me.colPreRegister.Name = "colPreRegister"
        Me.colPreRegister.Width = 65
        '
        'colAllowGuests
        '
        Me.colAllowGuests.DataPropertyName = "blnSpare2"
        Me.colAllowGuests.HeaderText = "Guests"
        Me.colAllowGuests.Name = "colAllowGuests"
        Me.colAllowGuests.Width = 50
        '
        'colEventSts
        '
        Me.colEventSts.DataPropertyName = "chrEventSts"
        Me.colEventSts.HeaderText = "Status"
        Me.colEventSts.Name = "colEventSts"
        Me.colEventSts.Width = 75
        Me.colEventSts.Items.AddRange(New Object() {"ACTIVE", "INACTIVE"})
        '
        'btnNewEvent
        '
        Me.btnNewEvent.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNewEvent.Location = New System.Drawing.Point(8, 400)
        Me.btnNewEvent.Name = "btnNewEvent"
        Me.btnNewEvent.Size = New System.Drawing.Size(110, 30)
        Me.btnNewEvent.TabIndex = 4
        Me.btnNewEvent.Text = "&New Event"
        Me.btnNewEvent.UseVisualStyleBackColor = False
        '
        'btnSaveEvents
        '
        Me.btnSaveEvents.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSaveEvents.Location = New System.Drawing.Point(124, 400)
        Me.btnSaveEvents.Name = "btnSaveEvents"
        Me.btnSaveEvents.Size = New System.Drawing.Size(110, 30)
        Me.btnSaveEvents.TabIndex = 4
        Me.btnSaveEvents.Text = "Sa&ve Events"
        Me.btnSaveEvents.UseVisualStyleBackColor = False
        '
        'btnTicketing
        '
        Me.btnTicketing.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTicketing.Location = New System.Drawing.Point(640, 64)
        Me.btnTicketing.Name = "btnTicketing"
        Me.btnTicketing.Size = New System.Drawing.Size(110, 30)
        Me.btnTicketing.TabIndex = 5
        Me.btnTicketing.Text = "&Ticketing"
        Me.btnTicketing.UseVisualStyleBackColor = False
        '
        'btnCheckIn
        '
        Me.btnCheckIn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCheckIn.Location = New System.Drawing.Point(640, 97)
        Me.btnCheckIn.Name = "btnCheckIn"
        Me.btnCheckIn.Size = New System.Drawing.Size(110, 30)
        Me.btnCheckIn.TabIndex = 6
        Me.btnCheckIn.Text = "&Check-In"
        Me.btnCheckIn.UseVisualStyleBackColor = False
        '
        'btnAttendees
        '
        Me.btnAttendees.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendees.Location = New System.Drawing.Point(640, 130)
        Me.btnAttendees.Name = "btnAttendees"
        Me.btnAttendees.Size = New System.Drawing.Size(110, 30)
        Me.btnAttendees.TabIndex = 7
        Me.btnAttendees.Text = "&Attendees"
        Me.btnAttendees.UseVisualStyleBackColor = False
        '
        'btnChaperones
        '
        Me.btnChaperones.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnChaperones.Location = New System.Drawing.Point(640, 163)
        Me.btnChaperones.Name = "btnChaperones"
        Me.btnChaperones.Size = New System.Drawing.Size(110, 30)
        Me.btnChaperones.TabIndex = 8
        Me.btnChaperones.Text = "C&haperones"
        Me.btnChaperones.UseVisualStyleBackColor = False
        '
        'btnStudents
        '
        Me.btnStudents.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnStudents.Location = New System.Drawing.Point(640, 196)
        Me.btnStudents.Name = "btnStudents"
        Me.btnStudents.Size = New System.Drawing.Size(110, 30)
        Me.btnStudents.TabIndex = 9
        Me.btnStudents.Text = "&Students"
        Me.btnStudents.UseVisualStyleBackColor = False
        '
        'btnAddStu
        '
        Me.btnAddStu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddStu.Location = New System.Drawing.Point(640, 229)
        Me.btnAddStu.Name = "btnAddStu"
        Me.btnAddStu.Size = New System.Drawing.Size(110, 30)
        Me.btnAddStu.TabIndex = 10
        Me.btnAddStu.Text = "Add S&tudent"
        Me.btnAddStu.UseVisualStyleBackColor = False
        '
        'btnAdmin
        '
        Me.btnAdmin.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAdmin.Location = New System.Drawing.Point(640, 262)
        Me.btnAdmin.Name = "btnAdmin"
        Me.btnAdmin.Size = New System.Drawing.Size(110, 30)
        Me.btnAdmin.TabIndex = 11
        Me.btnAdmin.Text = "A&dmin"
        Me.btnAdmin.UseVisualStyleBackColor = False
        '
        'btnUsers
        '
        Me.btnUsers.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnUsers.Location = New System.Drawing.Point(640, 295)
        Me.btnUsers.Name = "btnUsers"
        Me.btnUsers.Size = New System.Drawing.Size(110, 30)
        Me.btnUsers.TabIndex = 12
        Me.btnUsers.Text = "&Users"
        Me.btnUsers.UseVisualStyleBackColor = False
        '
        'btnReports
        '
        Me.btnReports.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnReports.Location = New System.Drawing.Point(640, 328)
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(110, 30)
        Me.btnReports.TabIndex = 13
        Me.btnReports.Text = "&Reports"
        Me.btnReports.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnHelp.Location = New System.Drawing.Point(640, 361)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(110, 30)
        Me.btnHelp.TabIndex = 14
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnExit.Location = New System.Drawing.Point(640, 394)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(110, 30)
        Me.btnExit.TabIndex = 15
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(760, 440)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnReports)
        Me.Controls.Add(Me.btnUsers)
        Me.Controls.Add(Me.btnAdmin)
        Me.Controls.Add(Me.btnAddStu)
        Me.Controls.Add(Me.btnStudents)
        Me.Controls.Add(Me.btnChaperones)
        Me.Controls.Add(Me.btnAttendees)
        Me.Controls.Add(Me.btnCheckIn)
        Me.Controls.Add(Me.btnTicketing)
        Me.Controls.Add(Me.btnSaveEvents)
        Me.Controls.Add(Me.btnNewEvent)
        Me.Controls.Add(Me.dgvEvents)
        Me.Controls.Add(Me.lblEvents)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblSchool)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEvents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSchool As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblEvents As System.Windows.Forms.Label
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents bsEvents As System.Windows.Forms.BindingSource
    Friend WithEvents TblEventTableAdapter As Tickets.TicketDBDataSetTableAdapters.tblEventTableAdapter
    Friend WithEvents dgvEvents As System.Windows.Forms.DataGridView
    Friend WithEvents btnNewEvent As System.Windows.Forms.Button
    Friend WithEvents btnSaveEvents As System.Windows.Forms.Button
    Friend WithEvents colEventName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEventType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colEventDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees1Label As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees2Label As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFees3Label As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPermissions As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colAsStuType As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colPreRegister As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colAllowGuests As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colEventSts As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents btnTicketing As System.Windows.Forms.Button
    Friend WithEvents btnCheckIn As System.Windows.Forms.Button
    Friend WithEvents btnAttendees As System.Windows.Forms.Button
    Friend WithEvents btnChaperones As System.Windows.Forms.Button
    Friend WithEvents btnStudents As System.Windows.Forms.Button
    Friend WithEvents btnAddStu As System.Windows.Forms.Button
    Friend WithEvents btnAdmin As System.Windows.Forms.Button
    Friend WithEvents btnUsers As System.Windows.Forms.Button
    Friend WithEvents btnReports As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
