<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttendees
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
        Dim ChrPaymentStatusLabel As System.Windows.Forms.Label
        Dim ChrFeesLevelLabel As System.Windows.Forms.Label
        Dim DteCheckInTimeLabel As System.Windows.Forms.Label
        Dim ChrRefundCodeLabel As System.Windows.Forms.Label
        Dim DtmTxUpdatedLabel As System.Windows.Forms.Label
        Dim NbrBarcodeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttendees))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.cnTickets = New System.Data.OleDb.OleDbConnection
        Me.daAttendees = New System.Data.OleDb.OleDbDataAdapter
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.TblEventTxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsQryAttendees = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryAttendeesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtGuestOf = New System.Windows.Forms.TextBox
        Me.txtFullName = New System.Windows.Forms.TextBox
        Me.DtmTxUpdatedTextBox = New System.Windows.Forms.TextBox
        Me.ChrRefundCodeTextBox = New System.Windows.Forms.TextBox
        Me.DteCheckInTimeTextBox = New System.Windows.Forms.TextBox
        Me.ChrFeesLevelTextBox = New System.Windows.Forms.TextBox
        Me.ChrPaymentStatusTextBox = New System.Windows.Forms.TextBox
        Me.QryAttendeesTableAdapter = New Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
        Me.NbrEventIDTextBox = New System.Windows.Forms.TextBox
        Me.lblEventName = New System.Windows.Forms.Label
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnRefund = New System.Windows.Forms.Button
        Me.ChrFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.NbrStudentKeyTextBox = New System.Windows.Forms.TextBox
        Me.tbNbrTix = New System.Windows.Forms.TextBox
        Me.tbNbrRef = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbNbrChk = New System.Windows.Forms.TextBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.LngzTicketIdTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.NbrBarcodeTextBox = New System.Windows.Forms.TextBox
        Me.ChrLastNameTextBox = New System.Windows.Forms.TextBox
        Me.btnReprint = New System.Windows.Forms.Button
        Me.CurAmountPaidTextBox = New System.Windows.Forms.TextBox
        ChrPaymentStatusLabel = New System.Windows.Forms.Label
        ChrFeesLevelLabel = New System.Windows.Forms.Label
        DteCheckInTimeLabel = New System.Windows.Forms.Label
        ChrRefundCodeLabel = New System.Windows.Forms.Label
        DtmTxUpdatedLabel = New System.Windows.Forms.Label
        NbrBarcodeLabel = New System.Windows.Forms.Label
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEventTxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryAttendeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChrPaymentStatusLabel
        '
        ChrPaymentStatusLabel.AutoSize = True
        ChrPaymentStatusLabel.ForeColor = System.Drawing.Color.Black
        ChrPaymentStatusLabel.Location = New System.Drawing.Point(4, 56)
        ChrPaymentStatusLabel.Name = "ChrPaymentStatusLabel"
        ChrPaymentStatusLabel.Size = New System.Drawing.Size(84, 13)
        ChrPaymentStatusLabel.TabIndex = 0
        ChrPaymentStatusLabel.Text = "Payment Status:"
        '
        'ChrFeesLevelLabel
        '
        ChrFeesLevelLabel.AutoSize = True
        ChrFeesLevelLabel.ForeColor = System.Drawing.Color.Black
        ChrFeesLevelLabel.Location = New System.Drawing.Point(26, 82)
        ChrFeesLevelLabel.Name = "ChrFeesLevelLabel"
        ChrFeesLevelLabel.Size = New System.Drawing.Size(62, 13)
        ChrFeesLevelLabel.TabIndex = 2
        ChrFeesLevelLabel.Text = "Fees Level:"
        '
        'DteCheckInTimeLabel
        '
        DteCheckInTimeLabel.AutoSize = True
        DteCheckInTimeLabel.ForeColor = System.Drawing.Color.Black
        DteCheckInTimeLabel.Location = New System.Drawing.Point(9, 108)
        DteCheckInTimeLabel.Name = "DteCheckInTimeLabel"
        DteCheckInTimeLabel.Size = New System.Drawing.Size(79, 13)
        DteCheckInTimeLabel.TabIndex = 4
        DteCheckInTimeLabel.Text = "Check In Time:"
        '
        'ChrRefundCodeLabel
        '
        ChrRefundCodeLabel.AutoSize = True
        ChrRefundCodeLabel.ForeColor = System.Drawing.Color.Black
        ChrRefundCodeLabel.Location = New System.Drawing.Point(15, 134)
        ChrRefundCodeLabel.Name = "ChrRefundCodeLabel"
        ChrRefundCodeLabel.Size = New System.Drawing.Size(73, 13)
        ChrRefundCodeLabel.TabIndex = 6
        ChrRefundCodeLabel.Text = "Refund Code:"
        '
        'DtmTxUpdatedLabel
        '
        DtmTxUpdatedLabel.AutoSize = True
        DtmTxUpdatedLabel.ForeColor = System.Drawing.Color.Black
        DtmTxUpdatedLabel.Location = New System.Drawing.Point(37, 160)
        DtmTxUpdatedLabel.Name = "DtmTxUpdatedLabel"
        DtmTxUpdatedLabel.Size = New System.Drawing.Size(51, 13)
        DtmTxUpdatedLabel.TabIndex = 8
        DtmTxUpdatedLabel.Text = "Updated:"
        '
        'NbrBarcodeLabel
        '
        NbrBarcodeLabel.AutoSize = True
        NbrBarcodeLabel.Location = New System.Drawing.Point(787, 241)
        NbrBarcodeLabel.Name = "NbrBarcodeLabel"
        NbrBarcodeLabel.Size = New System.Drawing.Size(0, 13)
        NbrBarcodeLabel.TabIndex = 88
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.cnTickets
        '
        'cnTickets
        '
        Me.cnTickets.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\RalriVex\" & _
            "TicketDB.mdb"""
        '
        'daAttendees
        '
        Me.daAttendees.SelectCommand = Me.OleDbSelectCommand1
        Me.daAttendees.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "qryAttendees", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nbrBarcode", "nbrBarcode"), New System.Data.Common.DataColumnMapping("chrLastName", "chrLastName"), New System.Data.Common.DataColumnMapping("chrFirstName", "chrFirstName"), New System.Data.Common.DataColumnMapping("curAmountPaid", "curAmountPaid"), New System.Data.Common.DataColumnMapping("chrPaymentStatus", "chrPaymentStatus"), New System.Data.Common.DataColumnMapping("dtmTxCreated", "dtmTxCreated"), New System.Data.Common.DataColumnMapping("chrCheckedIn", "chrCheckedIn"), New System.Data.Common.DataColumnMapping("chrFeesLevel", "chrFeesLevel"), New System.Data.Common.DataColumnMapping("dteCheckInTime", "dteCheckInTime"), New System.Data.Common.DataColumnMapping("nbrEventID", "nbrEventID"), New System.Data.Common.DataColumnMapping("curRefundAmount", "curRefundAmount"), New System.Data.Common.DataColumnMapping("chrRefundCode", "chrRefundCode"), New System.Data.Common.DataColumnMapping("lngzTicketId", "lngzTicketId"), New System.Data.Common.DataColumnMapping("nbrStudentKey", "nbrStudentKey"), New System.Data.Common.DataColumnMapping("dtmTxUpdated", "dtmTxUpdated")})})
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblEventTxBindingSource
        '
        Me.TblEventTxBindingSource.DataMember = "tblEventTx"
        Me.TblEventTxBindingSource.DataSource = Me.TicketDBDataSet
        '
        'bsQryAttendees
        '
        Me.bsQryAttendees.DataMember = "qryAttendees"
        Me.bsQryAttendees.DataSource = Me.TicketDBDataSet
        '
        'QryAttendeesDataGridView
        '
        Me.QryAttendeesDataGridView.AllowUserToAddRows = False
        Me.QryAttendeesDataGridView.AllowUserToDeleteRows = False
        Me.QryAttendeesDataGridView.AllowUserToOrderColumns = True
        Me.QryAttendeesDataGridView.AllowUserToResizeColumns = False
        Me.QryAttendeesDataGridView.AllowUserToResizeRows = False
        Me.QryAttendeesDataGridView.AutoGenerateColumns = False
        Me.QryAttendeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn10})
        Me.QryAttendeesDataGridView.DataSource = Me.bsQryAttendees
        Me.QryAttendeesDataGridView.Location = New System.Drawing.Point(4, 38)
        Me.QryAttendeesDataGridView.Name = "QryAttendeesDataGridView"
        Me.QryAttendeesDataGridView.RowHeadersVisible = False
        Me.QryAttendeesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QryAttendeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QryAttendeesDataGridView.Size = New System.Drawing.Size(500, 220)
        Me.QryAttendeesDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "nbrBarcode"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Stu ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "chrLastName"
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "chrFirstName"
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "curAmountPaid"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "dtmTxCreated"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "d"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "Date Paid"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "chrCheckedIn"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.NullValue = False
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Check-In"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "curRefundAmount"
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn10.HeaderText = "Refund"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(3, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(133, 35)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "Attendees"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtGuestOf)
        Me.Panel1.Controls.Add(Me.txtFullName)
        Me.Panel1.Controls.Add(DtmTxUpdatedLabel)
        Me.Panel1.Controls.Add(Me.DtmTxUpdatedTextBox)
        Me.Panel1.Controls.Add(ChrRefundCodeLabel)
        Me.Panel1.Controls.Add(Me.ChrRefundCodeTextBox)
        Me.Panel1.Controls.Add(DteCheckInTimeLabel)
        Me.Panel1.Controls.Add(Me.DteCheckInTimeTextBox)
        Me.Panel1.Controls.Add(ChrFeesLevelLabel)
        Me.Panel1.Controls.Add(Me.ChrFeesLevelTextBox)
        Me.Panel1.Controls.Add(ChrPaymentStatusLabel)
        Me.Panel1.Controls.Add(Me.ChrPaymentStatusTextBox)
        Me.Panel1.Location = New System.Drawing.Point(504, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 219)
        Me.Panel1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Invited by:"
        '
        'txtGuestOf
        '
        Me.txtGuestOf.BackColor = System.Drawing.Color.PowderBlue
        Me.txtGuestOf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGuestOf.Location = New System.Drawing.Point(96, 187)
        Me.txtGuestOf.Name = "txtGuestOf"
        Me.txtGuestOf.ReadOnly = True
        Me.txtGuestOf.Size = New System.Drawing.Size(100, 20)
        Me.txtGuestOf.TabIndex = 11
        Me.txtGuestOf.TabStop = False
        '
        'txtFullName
        '
        Me.txtFullName.BackColor = System.Drawing.Color.Gainsboro
        Me.txtFullName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFullName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFullName.Location = New System.Drawing.Point(18, 18)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFullName.Size = New System.Drawing.Size(178, 16)
        Me.txtFullName.TabIndex = 10
        Me.txtFullName.TabStop = False
        Me.txtFullName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DtmTxUpdatedTextBox
        '
        Me.DtmTxUpdatedTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.DtmTxUpdatedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtmTxUpdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dtmTxUpdated", True))
        Me.DtmTxUpdatedTextBox.Location = New System.Drawing.Point(96, 160)
        Me.DtmTxUpdatedTextBox.Name = "DtmTxUpdatedTextBox"
        Me.DtmTxUpdatedTextBox.ReadOnly = True
        Me.DtmTxUpdatedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DtmTxUpdatedTextBox.TabIndex = 9
        '
        'ChrRefundCodeTextBox
        '
        Me.ChrRefundCodeTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrRefundCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChrRefundCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrRefundCode", True))
        Me.ChrRefundCodeTextBox.Location = New System.Drawing.Point(96, 134)
        Me.ChrRefundCodeTextBox.Name = "ChrRefundCodeTextBox"
        Me.ChrRefundCodeTextBox.ReadOnly = True
        Me.ChrRefundCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChrRefundCodeTextBox.TabIndex = 7
        '
        'DteCheckInTimeTextBox
        '
        Me.DteCheckInTimeTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.DteCheckInTimeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DteCheckInTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dteCheckInTime", True))
        Me.DteCheckInTimeTextBox.Location = New System.Drawing.Point(96, 108)
        Me.DteCheckInTimeTextBox.Name = "DteCheckInTimeTextBox"
        Me.DteCheckInTimeTextBox.ReadOnly = True
        Me.DteCheckInTimeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DteCheckInTimeTextBox.TabIndex = 5
        '
        'ChrFeesLevelTextBox
        '
        Me.ChrFeesLevelTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrFeesLevelTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChrFeesLevelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrFeesLevel", True))
        Me.ChrFeesLevelTextBox.Location = New System.Drawing.Point(96, 82)
        Me.ChrFeesLevelTextBox.Name = "ChrFeesLevelTextBox"
        Me.ChrFeesLevelTextBox.ReadOnly = True
        Me.ChrFeesLevelTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChrFeesLevelTextBox.TabIndex = 3
        '
        'ChrPaymentStatusTextBox
        '
        Me.ChrPaymentStatusTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrPaymentStatusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChrPaymentStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrPaymentStatus", True))
        Me.ChrPaymentStatusTextBox.Location = New System.Drawing.Point(96, 56)
        Me.ChrPaymentStatusTextBox.Name = "ChrPaymentStatusTextBox"
        Me.ChrPaymentStatusTextBox.ReadOnly = True
        Me.ChrPaymentStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChrPaymentStatusTextBox.TabIndex = 1
        '
        'QryAttendeesTableAdapter
        '
        Me.QryAttendeesTableAdapter.ClearBeforeFill = True
        '
        'NbrEventIDTextBox
        '
        Me.NbrEventIDTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.NbrEventIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NbrEventIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrEventID", True))
        Me.NbrEventIDTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.NbrEventIDTextBox.Location = New System.Drawing.Point(427, 265)
        Me.NbrEventIDTextBox.Name = "NbrEventIDTextBox"
        Me.NbrEventIDTextBox.ReadOnly = True
        Me.NbrEventIDTextBox.Size = New System.Drawing.Size(28, 13)
        Me.NbrEventIDTextBox.TabIndex = 7
        Me.NbrEventIDTextBox.TabStop = False
        '
        'lblEventName
        '
        Me.lblEventName.AutoSize = True
        Me.lblEventName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEventName.ForeColor = System.Drawing.Color.Black
        Me.lblEventName.Location = New System.Drawing.Point(170, 5)
        Me.lblEventName.Name = "lblEventName"
        Me.lblEventName.Size = New System.Drawing.Size(144, 29)
        Me.lblEventName.TabIndex = 8
        Me.lblEventName.Text = "Event Name"
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBack.ForeColor = System.Drawing.Color.Black
        Me.btnBack.Location = New System.Drawing.Point(631, 267)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 25)
        Me.btnBack.TabIndex = 9
        Me.btnBack.Text = "< &Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnRefund
        '
        Me.btnRefund.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRefund.ForeColor = System.Drawing.Color.Black
        Me.btnRefund.Location = New System.Drawing.Point(408, 267)
        Me.btnRefund.Name = "btnRefund"
        Me.btnRefund.Size = New System.Drawing.Size(75, 25)
        Me.btnRefund.TabIndex = 10
        Me.btnRefund.Text = "&Refund"
        Me.btnRefund.UseVisualStyleBackColor = False
        '
        'ChrFirstNameTextBox
        '
        Me.ChrFirstNameTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.ChrFirstNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrFirstName", True))
        Me.ChrFirstNameTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrFirstNameTextBox.Location = New System.Drawing.Point(455, 273)
        Me.ChrFirstNameTextBox.Name = "ChrFirstNameTextBox"
        Me.ChrFirstNameTextBox.ReadOnly = True
        Me.ChrFirstNameTextBox.Size = New System.Drawing.Size(21, 13)
        Me.ChrFirstNameTextBox.TabIndex = 13
        Me.ChrFirstNameTextBox.TabStop = False
        '
        'NbrStudentKeyTextBox
        '
        Me.NbrStudentKeyTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.NbrStudentKeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NbrStudentKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrStudentKey", True))
        Me.NbrStudentKeyTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.NbrStudentKeyTextBox.Location = New System.Drawing.Point(648, 273)
        Me.NbrStudentKeyTextBox.Name = "NbrStudentKeyTextBox"
        Me.NbrStudentKeyTextBox.ReadOnly = True
        Me.NbrStudentKeyTextBox.Size = New System.Drawing.Size(57, 13)
        Me.NbrStudentKeyTextBox.TabIndex = 14
        Me.NbrStudentKeyTextBox.TabStop = False
        '
        'tbNbrTix
        '
        Me.tbNbrTix.BackColor = System.Drawing.Color.Gainsboro
        Me.tbNbrTix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNbrTix.Location = New System.Drawing.Point(79, 269)
        Me.tbNbrTix.Name = "tbNbrTix"
        Me.tbNbrTix.ReadOnly = True
        Me.tbNbrTix.Size = New System.Drawing.Size(30, 20)
        Me.tbNbrTix.TabIndex = 15
        Me.tbNbrTix.TabStop = False
        '
        'tbNbrRef
        '
        Me.tbNbrRef.BackColor = System.Drawing.Color.Gainsboro
        Me.tbNbrRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNbrRef.Location = New System.Drawing.Point(171, 269)
        Me.tbNbrRef.Name = "tbNbrRef"
        Me.tbNbrRef.ReadOnly = True
        Me.tbNbrRef.Size = New System.Drawing.Size(30, 20)
        Me.tbNbrRef.TabIndex = 16
        Me.tbNbrRef.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Tickets sold:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(114, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Refunded:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(208, 273)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Checked in:"
        '
        'tbNbrChk
        '
        Me.tbNbrChk.BackColor = System.Drawing.Color.Gainsboro
        Me.tbNbrChk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNbrChk.Location = New System.Drawing.Point(272, 270)
        Me.tbNbrChk.Name = "tbNbrChk"
        Me.tbNbrChk.ReadOnly = True
        Me.tbNbrChk.Size = New System.Drawing.Size(30, 20)
        Me.tbNbrChk.TabIndex = 20
        Me.tbNbrChk.TabStop = False
        '
        'btnDelete
        '
        Me.btnDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDelete.Location = New System.Drawing.Point(325, 267)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 25)
        Me.btnDelete.TabIndex = 21
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'LngzTicketIdTextBox
        '
        Me.LngzTicketIdTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LngzTicketIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "lngzTicketId", True))
        Me.LngzTicketIdTextBox.Location = New System.Drawing.Point(459, 273)
        Me.LngzTicketIdTextBox.Name = "LngzTicketIdTextBox"
        Me.LngzTicketIdTextBox.ReadOnly = True
        Me.LngzTicketIdTextBox.Size = New System.Drawing.Size(17, 13)
        Me.LngzTicketIdTextBox.TabIndex = 26
        Me.LngzTicketIdTextBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(722, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'NbrBarcodeTextBox
        '
        Me.NbrBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrBarcode", True))
        Me.NbrBarcodeTextBox.Location = New System.Drawing.Point(754, 221)
        Me.NbrBarcodeTextBox.Name = "NbrBarcodeTextBox"
        Me.NbrBarcodeTextBox.ReadOnly = True
        Me.NbrBarcodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrBarcodeTextBox.TabIndex = 89
        Me.NbrBarcodeTextBox.TabStop = False
        Me.NbrBarcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChrLastNameTextBox
        '
        Me.ChrLastNameTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.ChrLastNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrLastName", True))
        Me.ChrLastNameTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrLastNameTextBox.Location = New System.Drawing.Point(459, 306)
        Me.ChrLastNameTextBox.Name = "ChrLastNameTextBox"
        Me.ChrLastNameTextBox.ReadOnly = True
        Me.ChrLastNameTextBox.Size = New System.Drawing.Size(20, 13)
        Me.ChrLastNameTextBox.TabIndex = 90
        '
        'btnReprint
        '
        Me.btnReprint.ForeColor = System.Drawing.Color.Black
        Me.btnReprint.Location = New System.Drawing.Point(504, 267)
        Me.btnReprint.Name = "btnReprint"
        Me.btnReprint.Size = New System.Drawing.Size(106, 25)
        Me.btnReprint.TabIndex = 91
        Me.btnReprint.Text = "Reprint Receipt"
        Me.btnReprint.UseVisualStyleBackColor = True
        '
        'CurAmountPaidTextBox
        '
        Me.CurAmountPaidTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.CurAmountPaidTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurAmountPaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "curAmountPaid", True))
        Me.CurAmountPaidTextBox.Location = New System.Drawing.Point(544, 271)
        Me.CurAmountPaidTextBox.Name = "CurAmountPaidTextBox"
        Me.CurAmountPaidTextBox.Size = New System.Drawing.Size(38, 13)
        Me.CurAmountPaidTextBox.TabIndex = 92
        Me.CurAmountPaidTextBox.TabStop = False
        Me.CurAmountPaidTextBox.Visible = False
        '
        'frmAttendees
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(885, 339)
        Me.Controls.Add(Me.btnReprint)
        Me.Controls.Add(NbrBarcodeLabel)
        Me.Controls.Add(Me.NbrBarcodeTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.tbNbrChk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbNbrRef)
        Me.Controls.Add(Me.tbNbrTix)
        Me.Controls.Add(Me.btnRefund)
        Me.Controls.Add(Me.ChrFirstNameTextBox)
        Me.Controls.Add(Me.lblEventName)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.QryAttendeesDataGridView)
        Me.Controls.Add(Me.LngzTicketIdTextBox)
        Me.Controls.Add(Me.NbrEventIDTextBox)
        Me.Controls.Add(Me.ChrLastNameTextBox)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.NbrStudentKeyTextBox)
        Me.Controls.Add(Me.CurAmountPaidTextBox)
        Me.ForeColor = System.Drawing.Color.SteelBlue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAttendees"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Attendees"
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEventTxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryAttendeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cnTickets As System.Data.OleDb.OleDbConnection
    Friend WithEvents daAttendees As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents TblEventTxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bsQryAttendees As System.Windows.Forms.BindingSource
    Friend WithEvents QryAttendeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DtmTxUpdatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrRefundCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DteCheckInTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrFeesLevelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrPaymentStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QryAttendeesTableAdapter As Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
    Friend WithEvents NbrEventIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblEventName As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnRefund As System.Windows.Forms.Button
    Friend WithEvents ChrFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NbrStudentKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tbNbrTix As System.Windows.Forms.TextBox
    Friend WithEvents tbNbrRef As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbNbrChk As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents LngzTicketIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NbrBarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrLastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtFullName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtGuestOf As System.Windows.Forms.TextBox
    Friend WithEvents btnReprint As System.Windows.Forms.Button
    Friend WithEvents CurAmountPaidTextBox As System.Windows.Forms.TextBox
End Class
