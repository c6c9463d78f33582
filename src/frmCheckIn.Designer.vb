<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckIn))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnTicketAndGo = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.lbBarcode = New System.Windows.Forms.Label
        Me.lblEvent = New System.Windows.Forms.Label
        Me.txtEventName = New System.Windows.Forms.TextBox
        Me.cboBarcode = New System.Windows.Forms.ComboBox
        Me.QryAttendeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.btnViewAttendees = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtStudentType = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblMessages = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.bsTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCheckIn = New System.Windows.Forms.Label
        Me.bsTblStudent = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblStudent = New Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
        Me.taTransactions = New Tickets.TicketDBDataSetTableAdapters.tblTransactionTableAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daAttendees = New System.Data.OleDb.OleDbDataAdapter
        Me.QryAttendeesTableAdapter = New Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.QryAttendeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnTicketAndGo)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.lbBarcode)
        Me.Panel1.Controls.Add(Me.lblEvent)
        Me.Panel1.Controls.Add(Me.txtEventName)
        Me.Panel1.Controls.Add(Me.cboBarcode)
        Me.Panel1.Controls.Add(Me.btnViewAttendees)
        Me.Panel1.Controls.Add(Me.btnExit)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(711, 380)
        Me.Panel1.TabIndex = 0
        '
        'btnTicketAndGo
        '
        Me.btnTicketAndGo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTicketAndGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTicketAndGo.ForeColor = System.Drawing.Color.Black
        Me.btnTicketAndGo.Location = New System.Drawing.Point(263, 316)
        Me.btnTicketAndGo.Name = "btnTicketAndGo"
        Me.btnTicketAndGo.Size = New System.Drawing.Size(136, 49)
        Me.btnTicketAndGo.TabIndex = 86
        Me.btnTicketAndGo.TabStop = False
        Me.btnTicketAndGo.Text = "Ticket and Go"
        Me.btnTicketAndGo.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.SystemColors.Control
        Me.btnHelp.FlatAppearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.btnHelp.FlatAppearance.BorderSize = 0
        Me.btnHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SteelBlue
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.Black
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnHelp.Location = New System.Drawing.Point(15, 328)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 25)
        Me.btnHelp.TabIndex = 85
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'lbBarcode
        '
        Me.lbBarcode.AutoSize = True
        Me.lbBarcode.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbBarcode.Location = New System.Drawing.Point(9, 119)
        Me.lbBarcode.Name = "lbBarcode"
        Me.lbBarcode.Size = New System.Drawing.Size(138, 29)
        Me.lbBarcode.TabIndex = 13
        Me.lbBarcode.Text = "BARCODE:"
        '
        'lblEvent
        '
        Me.lblEvent.AutoSize = True
        Me.lblEvent.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblEvent.Location = New System.Drawing.Point(329, 119)
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Size = New System.Drawing.Size(102, 29)
        Me.lblEvent.TabIndex = 12
        Me.lblEvent.Text = "EVENT:"
        '
        'txtEventName
        '
        Me.txtEventName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEventName.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEventName.Location = New System.Drawing.Point(435, 116)
        Me.txtEventName.Name = "txtEventName"
        Me.txtEventName.ReadOnly = True
        Me.txtEventName.Size = New System.Drawing.Size(260, 33)
        Me.txtEventName.TabIndex = 10
        Me.txtEventName.TabStop = False
        Me.txtEventName.Text = "Valentine's Ball"
        Me.txtEventName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboBarcode
        '
        Me.cboBarcode.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cboBarcode.AllowDrop = True
        Me.cboBarcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboBarcode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.QryAttendeesBindingSource, "nbrBarcode", True))
        Me.cboBarcode.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.QryAttendeesBindingSource, "nbrBarcode", True))
        Me.cboBarcode.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBarcode.FormattingEnabled = True
        Me.cboBarcode.Location = New System.Drawing.Point(153, 115)
        Me.cboBarcode.Name = "cboBarcode"
        Me.cboBarcode.Size = New System.Drawing.Size(172, 37)
        Me.cboBarcode.TabIndex = 9
        '
        'QryAttendeesBindingSource
        '
        Me.QryAttendeesBindingSource.DataMember = "qryAttendees"
        Me.QryAttendeesBindingSource.DataSource = Me.TicketDBDataSet
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnViewAttendees
        '
        Me.btnViewAttendees.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnViewAttendees.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAttendees.ForeColor = System.Drawing.Color.Black
        Me.btnViewAttendees.Location = New System.Drawing.Point(410, 316)
        Me.btnViewAttendees.Name = "btnViewAttendees"
        Me.btnViewAttendees.Size = New System.Drawing.Size(128, 49)
        Me.btnViewAttendees.TabIndex = 8
        Me.btnViewAttendees.TabStop = False
        Me.btnViewAttendees.Text = "VIEW Attendees"
        Me.btnViewAttendees.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Location = New System.Drawing.Point(563, 316)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(128, 49)
        Me.btnExit.TabIndex = 7
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "< &BACK"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gold
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtStudentType)
        Me.Panel5.Location = New System.Drawing.Point(15, 243)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(293, 53)
        Me.Panel5.TabIndex = 3
        '
        'txtStudentType
        '
        Me.txtStudentType.BackColor = System.Drawing.Color.Gold
        Me.txtStudentType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStudentType.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStudentType.Location = New System.Drawing.Point(3, 7)
        Me.txtStudentType.Name = "txtStudentType"
        Me.txtStudentType.ReadOnly = True
        Me.txtStudentType.Size = New System.Drawing.Size(285, 39)
        Me.txtStudentType.TabIndex = 0
        Me.txtStudentType.TabStop = False
        Me.txtStudentType.Text = "Student Type"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gold
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtFirstName)
        Me.Panel4.Location = New System.Drawing.Point(361, 159)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(334, 69)
        Me.Panel4.TabIndex = 2
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.Color.Gold
        Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstName.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.Location = New System.Drawing.Point(3, 4)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(329, 58)
        Me.txtFirstName.TabIndex = 1
        Me.txtFirstName.TabStop = False
        Me.txtFirstName.Text = "First Name"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gold
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtLastName)
        Me.Panel3.Location = New System.Drawing.Point(15, 159)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(339, 69)
        Me.Panel3.TabIndex = 1
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.Color.Gold
        Me.txtLastName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLastName.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastName.Location = New System.Drawing.Point(3, 5)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ReadOnly = True
        Me.txtLastName.Size = New System.Drawing.Size(325, 58)
        Me.txtLastName.TabIndex = 0
        Me.txtLastName.TabStop = False
        Me.txtLastName.Text = "Last Name"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblMessages)
        Me.Panel2.Location = New System.Drawing.Point(14, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(681, 95)
        Me.Panel2.TabIndex = 0
        '
        'lblMessages
        '
        Me.lblMessages.AutoSize = True
        Me.lblMessages.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessages.ForeColor = System.Drawing.Color.White
        Me.lblMessages.Location = New System.Drawing.Point(3, 13)
        Me.lblMessages.Name = "lblMessages"
        Me.lblMessages.Size = New System.Drawing.Size(520, 55)
        Me.lblMessages.TabIndex = 0
        Me.lblMessages.Text = "Check-in messages ..."
        Me.lblMessages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Blue
        Me.Panel7.Controls.Add(Me.txtTime)
        Me.Panel7.Controls.Add(Me.lblCheckIn)
        Me.Panel7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel7.Location = New System.Drawing.Point(90, 316)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(78, 49)
        Me.Panel7.TabIndex = 16
        '
        'txtTime
        '
        Me.txtTime.BackColor = System.Drawing.Color.White
        Me.txtTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTime.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsTransactions, "dteCheckInTime", True))
        Me.txtTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTransactions, "dteCheckInTime", True, System.Windows.Forms.DataSourceUpdateMode.Never, Nothing, "t"))
        Me.txtTime.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Location = New System.Drawing.Point(6, 29)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(66, 13)
        Me.txtTime.TabIndex = 5
        Me.txtTime.TabStop = False
        Me.txtTime.Text = "Time"
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bsTransactions
        '
        Me.bsTransactions.DataMember = "tblTransaction"
        Me.bsTransactions.DataSource = Me.TicketDBDataSet
        '
        'lblCheckIn
        '
        Me.lblCheckIn.AutoSize = True
        Me.lblCheckIn.BackColor = System.Drawing.Color.Transparent
        Me.lblCheckIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckIn.ForeColor = System.Drawing.Color.White
        Me.lblCheckIn.Location = New System.Drawing.Point(13, 8)
        Me.lblCheckIn.Name = "lblCheckIn"
        Me.lblCheckIn.Size = New System.Drawing.Size(53, 13)
        Me.lblCheckIn.TabIndex = 4
        Me.lblCheckIn.Text = "Check In:"
        '
        'bsTblStudent
        '
        Me.bsTblStudent.DataMember = "tblStudent"
        Me.bsTblStudent.DataSource = Me.TicketDBDataSet
        '
        'taTblStudent
        '
        Me.taTblStudent.ClearBeforeFill = True
        '
        'taTransactions
        '
        Me.taTransactions.ClearBeforeFill = True
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     nbrBarcode, nbrEventID, chrRefundCode, chrCheckedIn, chrLastName, " & _
            "chrFirstName, chrPaymentStatus, curRefundAmount, curAmountPaid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         qryAttendees" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (nbrEventID = ?)"
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nbrEventID", System.Data.OleDb.OleDbType.Integer, 0, "nbrEventID")})
        '
        'daAttendees
        '
        Me.daAttendees.SelectCommand = Me.OleDbSelectCommand1
        Me.daAttendees.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "qryAttendees", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nbrBarcode", "nbrBarcode"), New System.Data.Common.DataColumnMapping("nbrEventID", "nbrEventID"), New System.Data.Common.DataColumnMapping("chrRefundCode", "chrRefundCode"), New System.Data.Common.DataColumnMapping("chrCheckedIn", "chrCheckedIn"), New System.Data.Common.DataColumnMapping("chrLastName", "chrLastName"), New System.Data.Common.DataColumnMapping("chrFirstName", "chrFirstName"), New System.Data.Common.DataColumnMapping("chrPaymentStatus", "chrPaymentStatus"), New System.Data.Common.DataColumnMapping("curRefundAmount", "curRefundAmount"), New System.Data.Common.DataColumnMapping("curAmountPaid", "curAmountPaid")})})
        '
        'QryAttendeesTableAdapter
        '
        Me.QryAttendeesTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(717, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(190, 209)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'frmCheckIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(911, 379)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckIn"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check in Guests"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.QryAttendeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.bsTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblMessages As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtStudentType As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtEventName As System.Windows.Forms.TextBox
    Friend WithEvents cboBarcode As System.Windows.Forms.ComboBox
    Friend WithEvents btnViewAttendees As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lbBarcode As System.Windows.Forms.Label
    Friend WithEvents lblEvent As System.Windows.Forms.Label
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents bsTblStudent As System.Windows.Forms.BindingSource
    Friend WithEvents taTblStudent As Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
    Friend WithEvents bsTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents taTransactions As Tickets.TicketDBDataSetTableAdapters.tblTransactionTableAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daAttendees As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents QryAttendeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryAttendeesTableAdapter As Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
    Friend WithEvents lblCheckIn As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnTicketAndGo As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
