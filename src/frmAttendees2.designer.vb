<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttendees2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttendees2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DtmTxUpdatedLabel As System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblEventName = New System.Windows.Forms.Label
        Me.daAttendees = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.cnTickets = New System.Data.OleDb.OleDbConnection
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.TblEventTxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsQryAttendees = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryAttendeesTableAdapter = New Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
        Me.QryAttendeesDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.curRefundAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnBack = New System.Windows.Forms.Button
        Me.tbTotalAdmissions = New System.Windows.Forms.TextBox
        Me.tbActualAdmissions = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ChrFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.NbrStudentKeyTextBox = New System.Windows.Forms.TextBox
        Me.DtmEventDateTextBox = New System.Windows.Forms.TextBox
        Me.ChrLastNameTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.NbrBarcodeTextBox = New System.Windows.Forms.TextBox
        Me.btnCheckout = New System.Windows.Forms.Button
        Me.DtmTxUpdatedTextBox = New System.Windows.Forms.TextBox
        Me.DtmTxCreatedTextBox = New System.Windows.Forms.TextBox
        Me.txtRefundAmount = New System.Windows.Forms.TextBox
        Me.NbrStudentKeyTextBox1 = New System.Windows.Forms.TextBox
        Me.LngzTicketIdTextBox = New System.Windows.Forms.TextBox
        DtmTxUpdatedLabel = New System.Windows.Forms.Label
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEventTxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryAttendeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtmTxUpdatedLabel
        '
        DtmTxUpdatedLabel.AutoSize = True
        DtmTxUpdatedLabel.Location = New System.Drawing.Point(491, 307)
        DtmTxUpdatedLabel.Name = "DtmTxUpdatedLabel"
        DtmTxUpdatedLabel.Size = New System.Drawing.Size(0, 13)
        DtmTxUpdatedLabel.TabIndex = 91
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(3, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(133, 35)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "Attendees"
        '
        'lblEventName
        '
        Me.lblEventName.AutoSize = True
        Me.lblEventName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEventName.ForeColor = System.Drawing.Color.Black
        Me.lblEventName.Location = New System.Drawing.Point(170, 5)
        Me.lblEventName.Name = "lblEventName"
        Me.lblEventName.Size = New System.Drawing.Size(144, 29)
        Me.lblEventName.TabIndex = 9
        Me.lblEventName.Text = "Event Name"
        '
        'daAttendees
        '
        Me.daAttendees.SelectCommand = Me.OleDbSelectCommand1
        Me.daAttendees.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "qryAttendees", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nbrBarcode", "nbrBarcode"), New System.Data.Common.DataColumnMapping("chrLastName", "chrLastName"), New System.Data.Common.DataColumnMapping("chrFirstName", "chrFirstName"), New System.Data.Common.DataColumnMapping("curAmountPaid", "curAmountPaid"), New System.Data.Common.DataColumnMapping("chrPaymentStatus", "chrPaymentStatus"), New System.Data.Common.DataColumnMapping("dtmTxCreated", "dtmTxCreated"), New System.Data.Common.DataColumnMapping("chrCheckedIn", "chrCheckedIn"), New System.Data.Common.DataColumnMapping("chrFeesLevel", "chrFeesLevel"), New System.Data.Common.DataColumnMapping("dteCheckInTime", "dteCheckInTime"), New System.Data.Common.DataColumnMapping("nbrEventID", "nbrEventID"), New System.Data.Common.DataColumnMapping("curRefundAmount", "curRefundAmount"), New System.Data.Common.DataColumnMapping("chrRefundCode", "chrRefundCode"), New System.Data.Common.DataColumnMapping("lngzTicketId", "lngzTicketId"), New System.Data.Common.DataColumnMapping("nbrStudentKey", "nbrStudentKey"), New System.Data.Common.DataColumnMapping("dtmTxUpdated", "dtmTxUpdated")})})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.cnTickets
        '
        'cnTickets
        '
        Me.cnTickets.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\RalriVex\Ti" & _
            "cketDB.mdb"""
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
        'QryAttendeesTableAdapter
        '
        Me.QryAttendeesTableAdapter.ClearBeforeFill = True
        '
        'QryAttendeesDataGridView
        '
        Me.QryAttendeesDataGridView.AllowUserToAddRows = False
        Me.QryAttendeesDataGridView.AllowUserToDeleteRows = False
        Me.QryAttendeesDataGridView.AllowUserToResizeColumns = False
        Me.QryAttendeesDataGridView.AllowUserToResizeRows = False
        Me.QryAttendeesDataGridView.AutoGenerateColumns = False
        Me.QryAttendeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.curRefundAmount, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.QryAttendeesDataGridView.DataSource = Me.bsQryAttendees
        Me.QryAttendeesDataGridView.Location = New System.Drawing.Point(4, 38)
        Me.QryAttendeesDataGridView.MultiSelect = False
        Me.QryAttendeesDataGridView.Name = "QryAttendeesDataGridView"
        Me.QryAttendeesDataGridView.ReadOnly = True
        Me.QryAttendeesDataGridView.RowHeadersVisible = False
        Me.QryAttendeesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QryAttendeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QryAttendeesDataGridView.Size = New System.Drawing.Size(514, 220)
        Me.QryAttendeesDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "nbrBarcode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Stu ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "chrLastName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "chrFirstName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "dteCheckInTime"
        DataGridViewCellStyle1.Format = "T"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn8.HeaderText = "Checked In"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "dtmTxUpdated"
        DataGridViewCellStyle2.Format = "T"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn14.HeaderText = "Checked Out"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'curRefundAmount
        '
        Me.curRefundAmount.DataPropertyName = "curRefundAmount"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.curRefundAmount.DefaultCellStyle = DataGridViewCellStyle3
        Me.curRefundAmount.HeaderText = "Minutes"
        Me.curRefundAmount.Name = "curRefundAmount"
        Me.curRefundAmount.ReadOnly = True
        Me.curRefundAmount.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "nbrEventID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "nbrEventID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "lngzTicketId"
        Me.DataGridViewTextBoxColumn12.HeaderText = "lngzTicketId"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "nbrStudentKey"
        Me.DataGridViewTextBoxColumn13.HeaderText = "nbrStudentKey"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "chrEventName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "chrEventName"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "dtmEventDate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "dtmEventDate"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBack.ForeColor = System.Drawing.Color.Black
        Me.btnBack.Location = New System.Drawing.Point(441, 269)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 25)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "< &Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'tbTotalAdmissions
        '
        Me.tbTotalAdmissions.BackColor = System.Drawing.Color.Gainsboro
        Me.tbTotalAdmissions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTotalAdmissions.Location = New System.Drawing.Point(122, 269)
        Me.tbTotalAdmissions.Name = "tbTotalAdmissions"
        Me.tbTotalAdmissions.ReadOnly = True
        Me.tbTotalAdmissions.Size = New System.Drawing.Size(30, 20)
        Me.tbTotalAdmissions.TabIndex = 16
        Me.tbTotalAdmissions.TabStop = False
        '
        'tbActualAdmissions
        '
        Me.tbActualAdmissions.BackColor = System.Drawing.Color.Gainsboro
        Me.tbActualAdmissions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbActualAdmissions.Location = New System.Drawing.Point(279, 269)
        Me.tbActualAdmissions.Name = "tbActualAdmissions"
        Me.tbActualAdmissions.ReadOnly = True
        Me.tbActualAdmissions.Size = New System.Drawing.Size(30, 20)
        Me.tbActualAdmissions.TabIndex = 21
        Me.tbActualAdmissions.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(24, 271)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Total Attendance:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(172, 271)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Current attendance:"
        '
        'ChrFirstNameTextBox
        '
        Me.ChrFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrFirstName", True))
        Me.ChrFirstNameTextBox.Location = New System.Drawing.Point(461, 269)
        Me.ChrFirstNameTextBox.Name = "ChrFirstNameTextBox"
        Me.ChrFirstNameTextBox.Size = New System.Drawing.Size(12, 20)
        Me.ChrFirstNameTextBox.TabIndex = 28
        '
        'NbrStudentKeyTextBox
        '
        Me.NbrStudentKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrStudentKey", True))
        Me.NbrStudentKeyTextBox.Location = New System.Drawing.Point(494, 271)
        Me.NbrStudentKeyTextBox.Name = "NbrStudentKeyTextBox"
        Me.NbrStudentKeyTextBox.Size = New System.Drawing.Size(12, 20)
        Me.NbrStudentKeyTextBox.TabIndex = 29
        '
        'DtmEventDateTextBox
        '
        Me.DtmEventDateTextBox.BackColor = System.Drawing.Color.White
        Me.DtmEventDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtmEventDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dtmEventDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.DtmEventDateTextBox.ForeColor = System.Drawing.Color.Black
        Me.DtmEventDateTextBox.Location = New System.Drawing.Point(418, 12)
        Me.DtmEventDateTextBox.Name = "DtmEventDateTextBox"
        Me.DtmEventDateTextBox.ReadOnly = True
        Me.DtmEventDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DtmEventDateTextBox.TabIndex = 31
        '
        'ChrLastNameTextBox
        '
        Me.ChrLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrLastName", True))
        Me.ChrLastNameTextBox.Location = New System.Drawing.Point(441, 271)
        Me.ChrLastNameTextBox.Name = "ChrLastNameTextBox"
        Me.ChrLastNameTextBox.Size = New System.Drawing.Size(14, 20)
        Me.ChrLastNameTextBox.TabIndex = 27
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(524, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'NbrBarcodeTextBox
        '
        Me.NbrBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrBarcode", True))
        Me.NbrBarcodeTextBox.Location = New System.Drawing.Point(555, 221)
        Me.NbrBarcodeTextBox.Name = "NbrBarcodeTextBox"
        Me.NbrBarcodeTextBox.ReadOnly = True
        Me.NbrBarcodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrBarcodeTextBox.TabIndex = 90
        Me.NbrBarcodeTextBox.TabStop = False
        Me.NbrBarcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCheckout
        '
        Me.btnCheckout.Location = New System.Drawing.Point(360, 269)
        Me.btnCheckout.Name = "btnCheckout"
        Me.btnCheckout.Size = New System.Drawing.Size(75, 25)
        Me.btnCheckout.TabIndex = 91
        Me.btnCheckout.Text = "Checkout"
        Me.btnCheckout.UseVisualStyleBackColor = True
        '
        'DtmTxUpdatedTextBox
        '
        Me.DtmTxUpdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dtmTxUpdated", True))
        Me.DtmTxUpdatedTextBox.Location = New System.Drawing.Point(555, 67)
        Me.DtmTxUpdatedTextBox.Name = "DtmTxUpdatedTextBox"
        Me.DtmTxUpdatedTextBox.ReadOnly = True
        Me.DtmTxUpdatedTextBox.Size = New System.Drawing.Size(49, 20)
        Me.DtmTxUpdatedTextBox.TabIndex = 92
        Me.DtmTxUpdatedTextBox.TabStop = False
        '
        'DtmTxCreatedTextBox
        '
        Me.DtmTxCreatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dtmTxCreated", True))
        Me.DtmTxCreatedTextBox.Location = New System.Drawing.Point(555, 93)
        Me.DtmTxCreatedTextBox.Name = "DtmTxCreatedTextBox"
        Me.DtmTxCreatedTextBox.ReadOnly = True
        Me.DtmTxCreatedTextBox.Size = New System.Drawing.Size(49, 20)
        Me.DtmTxCreatedTextBox.TabIndex = 93
        Me.DtmTxCreatedTextBox.TabStop = False
        '
        'txtRefundAmount
        '
        Me.txtRefundAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "curRefundAmount", True))
        Me.txtRefundAmount.Location = New System.Drawing.Point(555, 119)
        Me.txtRefundAmount.Name = "txtRefundAmount"
        Me.txtRefundAmount.ReadOnly = True
        Me.txtRefundAmount.Size = New System.Drawing.Size(49, 20)
        Me.txtRefundAmount.TabIndex = 94
        Me.txtRefundAmount.TabStop = False
        '
        'NbrStudentKeyTextBox1
        '
        Me.NbrStudentKeyTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "nbrStudentKey", True))
        Me.NbrStudentKeyTextBox1.Location = New System.Drawing.Point(555, 145)
        Me.NbrStudentKeyTextBox1.Name = "NbrStudentKeyTextBox1"
        Me.NbrStudentKeyTextBox1.ReadOnly = True
        Me.NbrStudentKeyTextBox1.Size = New System.Drawing.Size(44, 20)
        Me.NbrStudentKeyTextBox1.TabIndex = 95
        Me.NbrStudentKeyTextBox1.TabStop = False
        '
        'LngzTicketIdTextBox
        '
        Me.LngzTicketIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "lngzTicketId", True))
        Me.LngzTicketIdTextBox.Location = New System.Drawing.Point(555, 156)
        Me.LngzTicketIdTextBox.Name = "LngzTicketIdTextBox"
        Me.LngzTicketIdTextBox.Size = New System.Drawing.Size(44, 20)
        Me.LngzTicketIdTextBox.TabIndex = 96
        '
        'frmAttendees2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(694, 340)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.NbrStudentKeyTextBox1)
        Me.Controls.Add(Me.txtRefundAmount)
        Me.Controls.Add(Me.DtmTxCreatedTextBox)
        Me.Controls.Add(DtmTxUpdatedLabel)
        Me.Controls.Add(Me.DtmTxUpdatedTextBox)
        Me.Controls.Add(Me.btnCheckout)
        Me.Controls.Add(Me.NbrBarcodeTextBox)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.ChrLastNameTextBox)
        Me.Controls.Add(Me.ChrFirstNameTextBox)
        Me.Controls.Add(Me.NbrStudentKeyTextBox)
        Me.Controls.Add(Me.DtmEventDateTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbActualAdmissions)
        Me.Controls.Add(Me.tbTotalAdmissions)
        Me.Controls.Add(Me.QryAttendeesDataGridView)
        Me.Controls.Add(Me.lblEventName)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.LngzTicketIdTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAttendees2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEventTxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryAttendeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblEventName As System.Windows.Forms.Label
    Friend WithEvents daAttendees As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cnTickets As System.Data.OleDb.OleDbConnection
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents TblEventTxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bsQryAttendees As System.Windows.Forms.BindingSource
    Friend WithEvents QryAttendeesTableAdapter As Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
    Friend WithEvents QryAttendeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents tbTotalAdmissions As System.Windows.Forms.TextBox
    Friend WithEvents tbActualAdmissions As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChrFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NbrStudentKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents curRefundAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtmEventDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrLastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NbrBarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnCheckout As System.Windows.Forms.Button
    Friend WithEvents DtmTxUpdatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DtmTxCreatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtRefundAmount As System.Windows.Forms.TextBox
    Friend WithEvents NbrStudentKeyTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LngzTicketIdTextBox As System.Windows.Forms.TextBox

End Class
