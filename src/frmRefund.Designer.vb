<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRefund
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
        Dim DtmTxCreatedLabel As System.Windows.Forms.Label
        Dim CurAmountPaidLabel As System.Windows.Forms.Label
        Dim ChrRefundCodeLabel As System.Windows.Forms.Label
        Dim CurRefundAmountLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRefund))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbFullName = New System.Windows.Forms.TextBox
        Me.tbMsg = New System.Windows.Forms.TextBox
        Me.CurRefundAmountTextBox = New System.Windows.Forms.TextBox
        Me.bsQryAttendees = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.cboRefund = New System.Windows.Forms.ComboBox
        Me.CurAmountPaidLabel1 = New System.Windows.Forms.Label
        Me.DtmTxCreatedLabel1 = New System.Windows.Forms.Label
        Me.tbEventDate = New System.Windows.Forms.TextBox
        Me.tbEventName = New System.Windows.Forms.TextBox
        Me.ChrFirstNameLabel1 = New System.Windows.Forms.Label
        Me.ChrLastNameLabel1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOkay = New System.Windows.Forms.Button
        Me.QryAttendeesTableAdapter = New Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.daAttendees = New System.Data.OleDb.OleDbDataAdapter
        Me.LngzTicketIdTextBox = New System.Windows.Forms.TextBox
        Me.ChrCheckedInCheckBox = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TblTransactionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTransactionTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblTransactionTableAdapter
        Me.CurRefundAmountTextBox1 = New System.Windows.Forms.TextBox
        Me.ChrRefundCodeTextBox = New System.Windows.Forms.TextBox
        DtmTxCreatedLabel = New System.Windows.Forms.Label
        CurAmountPaidLabel = New System.Windows.Forms.Label
        ChrRefundCodeLabel = New System.Windows.Forms.Label
        CurRefundAmountLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTransactionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtmTxCreatedLabel
        '
        DtmTxCreatedLabel.AutoSize = True
        DtmTxCreatedLabel.Location = New System.Drawing.Point(37, 87)
        DtmTxCreatedLabel.Name = "DtmTxCreatedLabel"
        DtmTxCreatedLabel.Size = New System.Drawing.Size(57, 13)
        DtmTxCreatedLabel.TabIndex = 11
        DtmTxCreatedLabel.Text = "Date Paid:"
        '
        'CurAmountPaidLabel
        '
        CurAmountPaidLabel.AutoSize = True
        CurAmountPaidLabel.Location = New System.Drawing.Point(26, 117)
        CurAmountPaidLabel.Name = "CurAmountPaidLabel"
        CurAmountPaidLabel.Size = New System.Drawing.Size(70, 13)
        CurAmountPaidLabel.TabIndex = 12
        CurAmountPaidLabel.Text = "Amount Paid:"
        '
        'ChrRefundCodeLabel
        '
        ChrRefundCodeLabel.AutoSize = True
        ChrRefundCodeLabel.Location = New System.Drawing.Point(23, 142)
        ChrRefundCodeLabel.Name = "ChrRefundCodeLabel"
        ChrRefundCodeLabel.Size = New System.Drawing.Size(73, 13)
        ChrRefundCodeLabel.TabIndex = 13
        ChrRefundCodeLabel.Text = "Refund Code:"
        '
        'CurRefundAmountLabel
        '
        CurRefundAmountLabel.AutoSize = True
        CurRefundAmountLabel.Location = New System.Drawing.Point(12, 169)
        CurRefundAmountLabel.Name = "CurRefundAmountLabel"
        CurRefundAmountLabel.Size = New System.Drawing.Size(84, 13)
        CurRefundAmountLabel.TabIndex = 14
        CurRefundAmountLabel.Text = "Refund Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 35)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Issue refund"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.tbFullName)
        Me.Panel1.Controls.Add(Me.tbMsg)
        Me.Panel1.Controls.Add(CurRefundAmountLabel)
        Me.Panel1.Controls.Add(Me.CurRefundAmountTextBox)
        Me.Panel1.Controls.Add(ChrRefundCodeLabel)
        Me.Panel1.Controls.Add(Me.cboRefund)
        Me.Panel1.Controls.Add(CurAmountPaidLabel)
        Me.Panel1.Controls.Add(Me.CurAmountPaidLabel1)
        Me.Panel1.Controls.Add(DtmTxCreatedLabel)
        Me.Panel1.Controls.Add(Me.DtmTxCreatedLabel1)
        Me.Panel1.Controls.Add(Me.tbEventDate)
        Me.Panel1.Controls.Add(Me.tbEventName)
        Me.Panel1.Location = New System.Drawing.Point(1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(306, 244)
        Me.Panel1.TabIndex = 27
        '
        'tbFullName
        '
        Me.tbFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFullName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFullName.Location = New System.Drawing.Point(85, 59)
        Me.tbFullName.Name = "tbFullName"
        Me.tbFullName.ReadOnly = True
        Me.tbFullName.Size = New System.Drawing.Size(144, 20)
        Me.tbFullName.TabIndex = 17
        Me.tbFullName.TabStop = False
        Me.tbFullName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbMsg
        '
        Me.tbMsg.BackColor = System.Drawing.Color.LemonChiffon
        Me.tbMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMsg.ForeColor = System.Drawing.Color.Maroon
        Me.tbMsg.Location = New System.Drawing.Point(18, 204)
        Me.tbMsg.Name = "tbMsg"
        Me.tbMsg.ReadOnly = True
        Me.tbMsg.Size = New System.Drawing.Size(271, 20)
        Me.tbMsg.TabIndex = 16
        Me.tbMsg.TabStop = False
        Me.tbMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurRefundAmountTextBox
        '
        Me.CurRefundAmountTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurRefundAmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "curRefundAmount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.CurRefundAmountTextBox.Location = New System.Drawing.Point(109, 169)
        Me.CurRefundAmountTextBox.Name = "CurRefundAmountTextBox"
        Me.CurRefundAmountTextBox.ReadOnly = True
        Me.CurRefundAmountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CurRefundAmountTextBox.TabIndex = 15
        Me.CurRefundAmountTextBox.TabStop = False
        '
        'bsQryAttendees
        '
        Me.bsQryAttendees.DataMember = "qryAttendees"
        Me.bsQryAttendees.DataSource = Me.TicketDBDataSet
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboRefund
        '
        Me.cboRefund.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrRefundCode", True))
        Me.cboRefund.FormattingEnabled = True
        Me.cboRefund.Items.AddRange(New Object() {"", "Unable to attend", "Changed mind", "Missed event", "Barred from event", "User error"})
        Me.cboRefund.Location = New System.Drawing.Point(109, 142)
        Me.cboRefund.Name = "cboRefund"
        Me.cboRefund.Size = New System.Drawing.Size(121, 21)
        Me.cboRefund.TabIndex = 1
        '
        'CurAmountPaidLabel1
        '
        Me.CurAmountPaidLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.CurAmountPaidLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurAmountPaidLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "curAmountPaid", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.CurAmountPaidLabel1.Location = New System.Drawing.Point(109, 116)
        Me.CurAmountPaidLabel1.Name = "CurAmountPaidLabel1"
        Me.CurAmountPaidLabel1.Size = New System.Drawing.Size(100, 23)
        Me.CurAmountPaidLabel1.TabIndex = 13
        '
        'DtmTxCreatedLabel1
        '
        Me.DtmTxCreatedLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.DtmTxCreatedLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtmTxCreatedLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "dtmTxCreated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.DtmTxCreatedLabel1.Location = New System.Drawing.Point(109, 86)
        Me.DtmTxCreatedLabel1.Name = "DtmTxCreatedLabel1"
        Me.DtmTxCreatedLabel1.Size = New System.Drawing.Size(100, 23)
        Me.DtmTxCreatedLabel1.TabIndex = 12
        '
        'tbEventDate
        '
        Me.tbEventDate.BackColor = System.Drawing.Color.Gainsboro
        Me.tbEventDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbEventDate.Location = New System.Drawing.Point(58, 33)
        Me.tbEventDate.Name = "tbEventDate"
        Me.tbEventDate.ReadOnly = True
        Me.tbEventDate.Size = New System.Drawing.Size(194, 13)
        Me.tbEventDate.TabIndex = 1
        Me.tbEventDate.TabStop = False
        Me.tbEventDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbEventName
        '
        Me.tbEventName.BackColor = System.Drawing.SystemColors.Control
        Me.tbEventName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEventName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEventName.Location = New System.Drawing.Point(18, 7)
        Me.tbEventName.Name = "tbEventName"
        Me.tbEventName.ReadOnly = True
        Me.tbEventName.Size = New System.Drawing.Size(271, 23)
        Me.tbEventName.TabIndex = 0
        Me.tbEventName.TabStop = False
        Me.tbEventName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChrFirstNameLabel1
        '
        Me.ChrFirstNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrFirstName", True))
        Me.ChrFirstNameLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrFirstNameLabel1.Location = New System.Drawing.Point(38, 296)
        Me.ChrFirstNameLabel1.Name = "ChrFirstNameLabel1"
        Me.ChrFirstNameLabel1.Size = New System.Drawing.Size(23, 23)
        Me.ChrFirstNameLabel1.TabIndex = 11
        '
        'ChrLastNameLabel1
        '
        Me.ChrLastNameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "chrLastName", True))
        Me.ChrLastNameLabel1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrLastNameLabel1.Location = New System.Drawing.Point(10, 296)
        Me.ChrLastNameLabel1.Name = "ChrLastNameLabel1"
        Me.ChrLastNameLabel1.Size = New System.Drawing.Size(23, 23)
        Me.ChrLastNameLabel1.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.Location = New System.Drawing.Point(141, 299)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.Control
        Me.btnOkay.Location = New System.Drawing.Point(219, 299)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(75, 25)
        Me.btnOkay.TabIndex = 2
        Me.btnOkay.Text = "&OK"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'QryAttendeesTableAdapter
        '
        Me.QryAttendeesTableAdapter.ClearBeforeFill = True
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\RalriVex\Ti" & _
            "cketDB.mdb"""
        '
        'daAttendees
        '
        Me.daAttendees.SelectCommand = Me.OleDbSelectCommand1
        Me.daAttendees.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "qryAttendees", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nbrBarcode", "nbrBarcode"), New System.Data.Common.DataColumnMapping("chrLastName", "chrLastName"), New System.Data.Common.DataColumnMapping("chrFirstName", "chrFirstName"), New System.Data.Common.DataColumnMapping("curAmountPaid", "curAmountPaid"), New System.Data.Common.DataColumnMapping("chrPaymentStatus", "chrPaymentStatus"), New System.Data.Common.DataColumnMapping("dtmTxCreated", "dtmTxCreated"), New System.Data.Common.DataColumnMapping("chrCheckedIn", "chrCheckedIn"), New System.Data.Common.DataColumnMapping("chrFeesLevel", "chrFeesLevel"), New System.Data.Common.DataColumnMapping("dteCheckInTime", "dteCheckInTime"), New System.Data.Common.DataColumnMapping("nbrEventID", "nbrEventID"), New System.Data.Common.DataColumnMapping("curRefundAmount", "curRefundAmount"), New System.Data.Common.DataColumnMapping("chrRefundCode", "chrRefundCode"), New System.Data.Common.DataColumnMapping("lngzTicketId", "lngzTicketId"), New System.Data.Common.DataColumnMapping("nbrStudentKey", "nbrStudentKey"), New System.Data.Common.DataColumnMapping("dtmTxUpdated", "dtmTxUpdated")})})
        '
        'LngzTicketIdTextBox
        '
        Me.LngzTicketIdTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.LngzTicketIdTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LngzTicketIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsQryAttendees, "lngzTicketId", True))
        Me.LngzTicketIdTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.LngzTicketIdTextBox.Location = New System.Drawing.Point(68, 294)
        Me.LngzTicketIdTextBox.Name = "LngzTicketIdTextBox"
        Me.LngzTicketIdTextBox.ReadOnly = True
        Me.LngzTicketIdTextBox.Size = New System.Drawing.Size(29, 13)
        Me.LngzTicketIdTextBox.TabIndex = 18
        Me.LngzTicketIdTextBox.TabStop = False
        '
        'ChrCheckedInCheckBox
        '
        Me.ChrCheckedInCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsQryAttendees, "chrCheckedIn", True))
        Me.ChrCheckedInCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.SteelBlue
        Me.ChrCheckedInCheckBox.FlatAppearance.BorderSize = 0
        Me.ChrCheckedInCheckBox.FlatAppearance.CheckedBackColor = System.Drawing.Color.SteelBlue
        Me.ChrCheckedInCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChrCheckedInCheckBox.Location = New System.Drawing.Point(76, 302)
        Me.ChrCheckedInCheckBox.Name = "ChrCheckedInCheckBox"
        Me.ChrCheckedInCheckBox.Size = New System.Drawing.Size(21, 24)
        Me.ChrCheckedInCheckBox.TabIndex = 28
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(10, 289)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(125, 37)
        Me.Panel2.TabIndex = 29
        '
        'TblTransactionBindingSource
        '
        Me.TblTransactionBindingSource.DataMember = "tblTransaction"
        Me.TblTransactionBindingSource.DataSource = Me.TicketDBDataSet
        '
        'TblTransactionTableAdapter
        '
        Me.TblTransactionTableAdapter.ClearBeforeFill = True
        '
        'CurRefundAmountTextBox1
        '
        Me.CurRefundAmountTextBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.CurRefundAmountTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurRefundAmountTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblTransactionBindingSource, "curRefundAmount", True))
        Me.CurRefundAmountTextBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.CurRefundAmountTextBox1.Location = New System.Drawing.Point(110, 311)
        Me.CurRefundAmountTextBox1.Name = "CurRefundAmountTextBox1"
        Me.CurRefundAmountTextBox1.ReadOnly = True
        Me.CurRefundAmountTextBox1.Size = New System.Drawing.Size(11, 13)
        Me.CurRefundAmountTextBox1.TabIndex = 30
        Me.CurRefundAmountTextBox1.TabStop = False
        '
        'ChrRefundCodeTextBox
        '
        Me.ChrRefundCodeTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrRefundCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrRefundCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblTransactionBindingSource, "chrRefundCode", True))
        Me.ChrRefundCodeTextBox.ForeColor = System.Drawing.Color.Gainsboro
        Me.ChrRefundCodeTextBox.Location = New System.Drawing.Point(103, 296)
        Me.ChrRefundCodeTextBox.Name = "ChrRefundCodeTextBox"
        Me.ChrRefundCodeTextBox.ReadOnly = True
        Me.ChrRefundCodeTextBox.Size = New System.Drawing.Size(18, 13)
        Me.ChrRefundCodeTextBox.TabIndex = 18
        '
        'frmRefund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(308, 338)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ChrRefundCodeTextBox)
        Me.Controls.Add(Me.CurRefundAmountTextBox1)
        Me.Controls.Add(Me.ChrCheckedInCheckBox)
        Me.Controls.Add(Me.LngzTicketIdTextBox)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChrLastNameLabel1)
        Me.Controls.Add(Me.ChrFirstNameLabel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRefund"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.bsQryAttendees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTransactionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOkay As System.Windows.Forms.Button
    Friend WithEvents tbEventDate As System.Windows.Forms.TextBox
    Friend WithEvents tbEventName As System.Windows.Forms.TextBox
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents bsQryAttendees As System.Windows.Forms.BindingSource
    Friend WithEvents QryAttendeesTableAdapter As Tickets.TicketDBDataSetTableAdapters.qryAttendeesTableAdapter
    Friend WithEvents CurRefundAmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cboRefund As System.Windows.Forms.ComboBox
    Friend WithEvents CurAmountPaidLabel1 As System.Windows.Forms.Label
    Friend WithEvents DtmTxCreatedLabel1 As System.Windows.Forms.Label
    Friend WithEvents ChrFirstNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents ChrLastNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents tbFullName As System.Windows.Forms.TextBox
    Friend WithEvents tbMsg As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daAttendees As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents LngzTicketIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrCheckedInCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TblTransactionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTransactionTableAdapter As Tickets.TicketDBDataSetTableAdapters.tblTransactionTableAdapter
    Friend WithEvents CurRefundAmountTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ChrRefundCodeTextBox As System.Windows.Forms.TextBox

End Class
