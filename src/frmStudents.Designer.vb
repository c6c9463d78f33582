<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStudents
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
        Dim ChrStudentTypeLabel As System.Windows.Forms.Label
        Dim ChrPermissionLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DtmStuCreatedLabel As System.Windows.Forms.Label
        Dim DtmStuUpdatedLabel As System.Windows.Forms.Label
        Dim NbrBarcodeLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStudents))
        Me.bsStudents = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.TblStudentDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chrGrade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chrStudentType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chrPermission = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DtmStuCreatedTextBox = New System.Windows.Forms.TextBox
        Me.DtmStuUpdatedTextBox = New System.Windows.Forms.TextBox
        Me.btnType = New System.Windows.Forms.Button
        Me.btnPermission = New System.Windows.Forms.Button
        Me.ChrFirstNameTextBox = New System.Windows.Forms.TextBox
        Me.ChrLastNameTextBox = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.btnAddStu = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnStatus = New System.Windows.Forms.Button
        Me.btnMass = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboSelYear = New System.Windows.Forms.ComboBox
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.cnStudent = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daStudent = New System.Data.OleDb.OleDbDataAdapter
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.tbFindVal = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TblStudentTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
        Me.NbrBarcodeTextBox = New System.Windows.Forms.TextBox
        Me.ChrStudentTypeTextBox = New System.Windows.Forms.TextBox
        Me.ChrPermissionTextBox = New System.Windows.Forms.TextBox
        Me.cboFilter = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnActive = New System.Windows.Forms.Button
        Me.lblActiveSts = New System.Windows.Forms.Label
        Me.ChrRecStatusTextBox = New System.Windows.Forms.TextBox
        ChrStudentTypeLabel = New System.Windows.Forms.Label
        ChrPermissionLabel = New System.Windows.Forms.Label
        DtmStuCreatedLabel = New System.Windows.Forms.Label
        DtmStuUpdatedLabel = New System.Windows.Forms.Label
        NbrBarcodeLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        CType(Me.bsStudents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblStudentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChrStudentTypeLabel
        '
        ChrStudentTypeLabel.AutoSize = True
        ChrStudentTypeLabel.Location = New System.Drawing.Point(20, 43)
        ChrStudentTypeLabel.Name = "ChrStudentTypeLabel"
        ChrStudentTypeLabel.Size = New System.Drawing.Size(43, 13)
        ChrStudentTypeLabel.TabIndex = 6
        ChrStudentTypeLabel.Text = "Toggle:"
        '
        'ChrPermissionLabel
        '
        ChrPermissionLabel.AutoSize = True
        ChrPermissionLabel.Location = New System.Drawing.Point(3, 70)
        ChrPermissionLabel.Name = "ChrPermissionLabel"
        ChrPermissionLabel.Size = New System.Drawing.Size(0, 13)
        ChrPermissionLabel.TabIndex = 10
        '
        'DtmStuCreatedLabel
        '
        DtmStuCreatedLabel.AutoSize = True
        DtmStuCreatedLabel.Location = New System.Drawing.Point(20, 163)
        DtmStuCreatedLabel.Name = "DtmStuCreatedLabel"
        DtmStuCreatedLabel.Size = New System.Drawing.Size(47, 13)
        DtmStuCreatedLabel.TabIndex = 12
        DtmStuCreatedLabel.Text = "Created:"
        '
        'DtmStuUpdatedLabel
        '
        DtmStuUpdatedLabel.AutoSize = True
        DtmStuUpdatedLabel.Location = New System.Drawing.Point(20, 189)
        DtmStuUpdatedLabel.Name = "DtmStuUpdatedLabel"
        DtmStuUpdatedLabel.Size = New System.Drawing.Size(51, 13)
        DtmStuUpdatedLabel.TabIndex = 14
        DtmStuUpdatedLabel.Text = "Updated:"
        '
        'NbrBarcodeLabel
        '
        NbrBarcodeLabel.AutoSize = True
        NbrBarcodeLabel.Location = New System.Drawing.Point(170, 17)
        NbrBarcodeLabel.Name = "NbrBarcodeLabel"
        NbrBarcodeLabel.Size = New System.Drawing.Size(0, 13)
        NbrBarcodeLabel.TabIndex = 87
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(19, 74)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(43, 13)
        Label3.TabIndex = 27
        Label3.Text = "Toggle:"
        '
        'bsStudents
        '
        Me.bsStudents.DataMember = "tblStudent"
        Me.bsStudents.DataSource = Me.TicketDBDataSet
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblStudentDataGridView
        '
        Me.TblStudentDataGridView.AllowUserToAddRows = False
        Me.TblStudentDataGridView.AllowUserToDeleteRows = False
        Me.TblStudentDataGridView.AllowUserToResizeColumns = False
        Me.TblStudentDataGridView.AllowUserToResizeRows = False
        Me.TblStudentDataGridView.AutoGenerateColumns = False
        Me.TblStudentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.chrGrade, Me.chrStudentType, Me.chrPermission})
        Me.TblStudentDataGridView.DataSource = Me.bsStudents
        Me.TblStudentDataGridView.Location = New System.Drawing.Point(0, 46)
        Me.TblStudentDataGridView.Name = "TblStudentDataGridView"
        Me.TblStudentDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblStudentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblStudentDataGridView.Size = New System.Drawing.Size(437, 220)
        Me.TblStudentDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "lngzStuKey"
        Me.DataGridViewTextBoxColumn1.HeaderText = "lngzStuKey"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nbrBarcode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Stu ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "chrLastName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "chrFirstName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'chrGrade
        '
        Me.chrGrade.DataPropertyName = "chrGrade"
        Me.chrGrade.HeaderText = "Grade"
        Me.chrGrade.Name = "chrGrade"
        Me.chrGrade.Width = 40
        '
        'chrStudentType
        '
        Me.chrStudentType.DataPropertyName = "chrStudentType"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chrStudentType.DefaultCellStyle = DataGridViewCellStyle2
        Me.chrStudentType.HeaderText = "Type"
        Me.chrStudentType.Name = "chrStudentType"
        Me.chrStudentType.ReadOnly = True
        Me.chrStudentType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.chrStudentType.ToolTipText = "Toggle values with Alt+T or Button"
        Me.chrStudentType.Width = 60
        '
        'chrPermission
        '
        Me.chrPermission.DataPropertyName = "chrPermission"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chrPermission.DefaultCellStyle = DataGridViewCellStyle3
        Me.chrPermission.HeaderText = "Perm"
        Me.chrPermission.Name = "chrPermission"
        Me.chrPermission.ReadOnly = True
        Me.chrPermission.ToolTipText = "Toggle values with Alt+P or Button"
        Me.chrPermission.Width = 40
        '
        'DtmStuCreatedTextBox
        '
        Me.DtmStuCreatedTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.DtmStuCreatedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtmStuCreatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "dtmStuCreated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.DtmStuCreatedTextBox.Location = New System.Drawing.Point(76, 163)
        Me.DtmStuCreatedTextBox.Name = "DtmStuCreatedTextBox"
        Me.DtmStuCreatedTextBox.ReadOnly = True
        Me.DtmStuCreatedTextBox.Size = New System.Drawing.Size(110, 13)
        Me.DtmStuCreatedTextBox.TabIndex = 13
        '
        'DtmStuUpdatedTextBox
        '
        Me.DtmStuUpdatedTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.DtmStuUpdatedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtmStuUpdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "dtmStuUpdated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.DtmStuUpdatedTextBox.Location = New System.Drawing.Point(76, 189)
        Me.DtmStuUpdatedTextBox.Name = "DtmStuUpdatedTextBox"
        Me.DtmStuUpdatedTextBox.ReadOnly = True
        Me.DtmStuUpdatedTextBox.Size = New System.Drawing.Size(110, 13)
        Me.DtmStuUpdatedTextBox.TabIndex = 15
        '
        'btnType
        '
        Me.btnType.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnType.Location = New System.Drawing.Point(76, 37)
        Me.btnType.Name = "btnType"
        Me.btnType.Size = New System.Drawing.Size(91, 25)
        Me.btnType.TabIndex = 19
        Me.btnType.Text = "&Type"
        Me.btnType.UseVisualStyleBackColor = False
        '
        'btnPermission
        '
        Me.btnPermission.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPermission.Location = New System.Drawing.Point(76, 68)
        Me.btnPermission.Name = "btnPermission"
        Me.btnPermission.Size = New System.Drawing.Size(91, 25)
        Me.btnPermission.TabIndex = 20
        Me.btnPermission.Text = "&Permission"
        Me.btnPermission.UseVisualStyleBackColor = False
        '
        'ChrFirstNameTextBox
        '
        Me.ChrFirstNameTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.ChrFirstNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "chrFirstName", True))
        Me.ChrFirstNameTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrFirstNameTextBox.Location = New System.Drawing.Point(490, 43)
        Me.ChrFirstNameTextBox.Name = "ChrFirstNameTextBox"
        Me.ChrFirstNameTextBox.Size = New System.Drawing.Size(39, 13)
        Me.ChrFirstNameTextBox.TabIndex = 22
        '
        'ChrLastNameTextBox
        '
        Me.ChrLastNameTextBox.BackColor = System.Drawing.Color.SteelBlue
        Me.ChrLastNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "chrLastName", True))
        Me.ChrLastNameTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.ChrLastNameTextBox.Location = New System.Drawing.Point(583, 43)
        Me.ChrLastNameTextBox.Name = "ChrLastNameTextBox"
        Me.ChrLastNameTextBox.Size = New System.Drawing.Size(33, 13)
        Me.ChrLastNameTextBox.TabIndex = 23
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.Gainsboro
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(19, 11)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(172, 16)
        Me.txtName.TabIndex = 24
        Me.txtName.TabStop = False
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAddStu
        '
        Me.btnAddStu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddStu.Location = New System.Drawing.Point(333, 286)
        Me.btnAddStu.Name = "btnAddStu"
        Me.btnAddStu.Size = New System.Drawing.Size(75, 25)
        Me.btnAddStu.TabIndex = 25
        Me.btnAddStu.Text = "&Add Student"
        Me.btnAddStu.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(5, 4)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(214, 35)
        Me.lblTitle.TabIndex = 26
        Me.lblTitle.Text = "Manage Students"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.Location = New System.Drawing.Point(457, 286)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(91, 25)
        Me.btnSave.TabIndex = 27
        Me.btnSave.Text = "&Save and Exit"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.btnStatus)
        Me.Panel1.Controls.Add(Me.btnMass)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(DtmStuUpdatedLabel)
        Me.Panel1.Controls.Add(Me.DtmStuUpdatedTextBox)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(DtmStuCreatedLabel)
        Me.Panel1.Controls.Add(Me.DtmStuCreatedTextBox)
        Me.Panel1.Controls.Add(ChrPermissionLabel)
        Me.Panel1.Controls.Add(ChrStudentTypeLabel)
        Me.Panel1.Controls.Add(Me.btnType)
        Me.Panel1.Controls.Add(Me.btnPermission)
        Me.Panel1.Location = New System.Drawing.Point(438, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 220)
        Me.Panel1.TabIndex = 28
        '
        'btnStatus
        '
        Me.btnStatus.Location = New System.Drawing.Point(76, 130)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(89, 23)
        Me.btnStatus.TabIndex = 90
        Me.btnStatus.Text = "Make Inactive"
        Me.btnStatus.UseVisualStyleBackColor = True
        '
        'btnMass
        '
        Me.btnMass.Location = New System.Drawing.Point(76, 99)
        Me.btnMass.Name = "btnMass"
        Me.btnMass.Size = New System.Drawing.Size(91, 25)
        Me.btnMass.TabIndex = 89
        Me.btnMass.Text = "Mass Updates"
        Me.btnMass.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Status:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 26
        '
        'cboSelYear
        '
        Me.cboSelYear.FormattingEnabled = True
        Me.cboSelYear.Items.AddRange(New Object() {"2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", ""})
        Me.cboSelYear.Location = New System.Drawing.Point(312, 5)
        Me.cboSelYear.Name = "cboSelYear"
        Me.cboSelYear.Size = New System.Drawing.Size(71, 21)
        Me.cboSelYear.TabIndex = 29
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.cnStudent
        '
        'cnStudent
        '
        Me.cnStudent.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\RalriVex\Ti" & _
            "cketDB.mdb"""
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.cnStudent
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("chrSchoolYear", System.Data.OleDb.OleDbType.VarWChar, 0, "chrSchoolYear"), New System.Data.OleDb.OleDbParameter("nbrBarcode", System.Data.OleDb.OleDbType.VarWChar, 0, "nbrBarcode"), New System.Data.OleDb.OleDbParameter("chrFirstName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrFirstName"), New System.Data.OleDb.OleDbParameter("chrLastName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrLastName"), New System.Data.OleDb.OleDbParameter("chrStudentType", System.Data.OleDb.OleDbType.VarWChar, 0, "chrStudentType"), New System.Data.OleDb.OleDbParameter("chrGrade", System.Data.OleDb.OleDbType.VarWChar, 0, "chrGrade"), New System.Data.OleDb.OleDbParameter("chrPermission", System.Data.OleDb.OleDbType.VarWChar, 0, "chrPermission"), New System.Data.OleDb.OleDbParameter("chrSpare", System.Data.OleDb.OleDbType.VarWChar, 0, "chrSpare"), New System.Data.OleDb.OleDbParameter("dtmStuCreated", System.Data.OleDb.OleDbType.[Date], 0, "dtmStuCreated"), New System.Data.OleDb.OleDbParameter("dtmStuUpdated", System.Data.OleDb.OleDbType.[Date], 0, "dtmStuUpdated"), New System.Data.OleDb.OleDbParameter("chrRecStatus", System.Data.OleDb.OleDbType.VarWChar, 0, "chrRecStatus"), New System.Data.OleDb.OleDbParameter("olePicture", System.Data.OleDb.OleDbType.LongVarBinary, 0, "olePicture")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.cnStudent
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("chrSchoolYear", System.Data.OleDb.OleDbType.VarWChar, 0, "chrSchoolYear"), New System.Data.OleDb.OleDbParameter("nbrBarcode", System.Data.OleDb.OleDbType.VarWChar, 0, "nbrBarcode"), New System.Data.OleDb.OleDbParameter("chrFirstName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrFirstName"), New System.Data.OleDb.OleDbParameter("chrLastName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrLastName"), New System.Data.OleDb.OleDbParameter("chrStudentType", System.Data.OleDb.OleDbType.VarWChar, 0, "chrStudentType"), New System.Data.OleDb.OleDbParameter("chrGrade", System.Data.OleDb.OleDbType.VarWChar, 0, "chrGrade"), New System.Data.OleDb.OleDbParameter("chrPermission", System.Data.OleDb.OleDbType.VarWChar, 0, "chrPermission"), New System.Data.OleDb.OleDbParameter("chrSpare", System.Data.OleDb.OleDbType.VarWChar, 0, "chrSpare"), New System.Data.OleDb.OleDbParameter("dtmStuCreated", System.Data.OleDb.OleDbType.[Date], 0, "dtmStuCreated"), New System.Data.OleDb.OleDbParameter("dtmStuUpdated", System.Data.OleDb.OleDbType.[Date], 0, "dtmStuUpdated"), New System.Data.OleDb.OleDbParameter("chrRecStatus", System.Data.OleDb.OleDbType.VarWChar, 0, "chrRecStatus"), New System.Data.OleDb.OleDbParameter("olePicture", System.Data.OleDb.OleDbType.LongVarBinary, 0, "olePicture"), New System.Data.OleDb.OleDbParameter("Original_lngzStuKey", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "lngzStuKey", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrSchoolYear", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrSchoolYear", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrSchoolYear", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrSchoolYear", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nbrBarcode", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nbrBarcode", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nbrBarcode", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nbrBarcode", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrFirstName", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrFirstName", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrFirstName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrFirstName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrLastName", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrLastName", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrLastName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrLastName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrStudentType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrStudentType", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrStudentType", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrStudentType", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrGrade", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrGrade", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrGrade", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrGrade", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrPermission", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrPermission", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrPermission", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrPermission", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrSpare", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrSpare", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrSpare", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrSpare", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dtmStuCreated", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dtmStuCreated", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dtmStuCreated", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dtmStuCreated", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dtmStuUpdated", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dtmStuUpdated", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dtmStuUpdated", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dtmStuUpdated", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrRecStatus", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrRecStatus", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrRecStatus", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrRecStatus", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.cnStudent
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_lngzStuKey", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "lngzStuKey", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrSchoolYear", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrSchoolYear", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrSchoolYear", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrSchoolYear", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nbrBarcode", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nbrBarcode", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nbrBarcode", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nbrBarcode", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrFirstName", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrFirstName", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrFirstName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrFirstName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrLastName", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrLastName", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrLastName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrLastName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrStudentType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrStudentType", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrStudentType", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrStudentType", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrGrade", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrGrade", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrGrade", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrGrade", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrPermission", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrPermission", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrPermission", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrPermission", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrSpare", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrSpare", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrSpare", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrSpare", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dtmStuCreated", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dtmStuCreated", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dtmStuCreated", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dtmStuCreated", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dtmStuUpdated", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dtmStuUpdated", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dtmStuUpdated", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dtmStuUpdated", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrRecStatus", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrRecStatus", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrRecStatus", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrRecStatus", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daStudent
        '
        Me.daStudent.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daStudent.InsertCommand = Me.OleDbInsertCommand1
        Me.daStudent.SelectCommand = Me.OleDbSelectCommand1
        Me.daStudent.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblStudent", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("lngzStuKey", "lngzStuKey"), New System.Data.Common.DataColumnMapping("chrSchoolYear", "chrSchoolYear"), New System.Data.Common.DataColumnMapping("nbrBarcode", "nbrBarcode"), New System.Data.Common.DataColumnMapping("chrFirstName", "chrFirstName"), New System.Data.Common.DataColumnMapping("chrLastName", "chrLastName"), New System.Data.Common.DataColumnMapping("chrStudentType", "chrStudentType"), New System.Data.Common.DataColumnMapping("chrGrade", "chrGrade"), New System.Data.Common.DataColumnMapping("chrPermission", "chrPermission"), New System.Data.Common.DataColumnMapping("chrSpare", "chrSpare"), New System.Data.Common.DataColumnMapping("dtmStuCreated", "dtmStuCreated"), New System.Data.Common.DataColumnMapping("dtmStuUpdated", "dtmStuUpdated"), New System.Data.Common.DataColumnMapping("chrRecStatus", "chrRecStatus"), New System.Data.Common.DataColumnMapping("olePicture", "olePicture")})})
        Me.daStudent.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBack.Location = New System.Drawing.Point(552, 286)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 25)
        Me.btnBack.TabIndex = 31
        Me.btnBack.Text = "< &Back"
        Me.btnBack.UseVisualStyleBackColor = False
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
        Me.btnHelp.Location = New System.Drawing.Point(12, 285)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 25)
        Me.btnHelp.TabIndex = 85
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'tbFindVal
        '
        Me.tbFindVal.Location = New System.Drawing.Point(140, 5)
        Me.tbFindVal.Name = "tbFindVal"
        Me.tbFindVal.Size = New System.Drawing.Size(77, 20)
        Me.tbFindVal.TabIndex = 86
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(654, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 87
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'TblStudentTableAdapter
        '
        Me.TblStudentTableAdapter.ClearBeforeFill = True
        '
        'NbrBarcodeTextBox
        '
        Me.NbrBarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "nbrBarcode", True))
        Me.NbrBarcodeTextBox.Location = New System.Drawing.Point(686, 228)
        Me.NbrBarcodeTextBox.Name = "NbrBarcodeTextBox"
        Me.NbrBarcodeTextBox.ReadOnly = True
        Me.NbrBarcodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NbrBarcodeTextBox.TabIndex = 88
        Me.NbrBarcodeTextBox.TabStop = False
        Me.NbrBarcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChrStudentTypeTextBox
        '
        Me.ChrStudentTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "chrStudentType", True))
        Me.ChrStudentTypeTextBox.Location = New System.Drawing.Point(714, 83)
        Me.ChrStudentTypeTextBox.Name = "ChrStudentTypeTextBox"
        Me.ChrStudentTypeTextBox.Size = New System.Drawing.Size(33, 20)
        Me.ChrStudentTypeTextBox.TabIndex = 90
        '
        'ChrPermissionTextBox
        '
        Me.ChrPermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "chrPermission", True))
        Me.ChrPermissionTextBox.Location = New System.Drawing.Point(714, 117)
        Me.ChrPermissionTextBox.Name = "ChrPermissionTextBox"
        Me.ChrPermissionTextBox.Size = New System.Drawing.Size(46, 20)
        Me.ChrPermissionTextBox.TabIndex = 91
        '
        'cboFilter
        '
        Me.cboFilter.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboFilter.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboFilter.FormattingEnabled = True
        Me.cboFilter.Items.AddRange(New Object() {"Show all", "Student ID", "Last Name", "First Name"})
        Me.cboFilter.Location = New System.Drawing.Point(61, 4)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Size = New System.Drawing.Size(75, 21)
        Me.cboFilter.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "FIND >>"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cboFilter)
        Me.Panel2.Controls.Add(NbrBarcodeLabel)
        Me.Panel2.Controls.Add(Me.tbFindVal)
        Me.Panel2.Controls.Add(Me.cboSelYear)
        Me.Panel2.Location = New System.Drawing.Point(220, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(426, 30)
        Me.Panel2.TabIndex = 94
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(272, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "YEAR"
        '
        'btnActive
        '
        Me.btnActive.Location = New System.Drawing.Point(234, 286)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(91, 25)
        Me.btnActive.TabIndex = 95
        Me.btnActive.Text = "Show Inactive"
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'lblActiveSts
        '
        Me.lblActiveSts.AutoSize = True
        Me.lblActiveSts.ForeColor = System.Drawing.Color.White
        Me.lblActiveSts.Location = New System.Drawing.Point(118, 292)
        Me.lblActiveSts.Name = "lblActiveSts"
        Me.lblActiveSts.Size = New System.Drawing.Size(107, 13)
        Me.lblActiveSts.TabIndex = 96
        Me.lblActiveSts.Text = "ACTIVE STUDENTS"
        '
        'ChrRecStatusTextBox
        '
        Me.ChrRecStatusTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrRecStatusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrRecStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsStudents, "chrRecStatus", True))
        Me.ChrRecStatusTextBox.Location = New System.Drawing.Point(563, 292)
        Me.ChrRecStatusTextBox.Name = "ChrRecStatusTextBox"
        Me.ChrRecStatusTextBox.ReadOnly = True
        Me.ChrRecStatusTextBox.Size = New System.Drawing.Size(64, 13)
        Me.ChrRecStatusTextBox.TabIndex = 91
        '
        'frmStudents
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(823, 331)
        Me.Controls.Add(Me.lblActiveSts)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.NbrBarcodeTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnAddStu)
        Me.Controls.Add(Me.ChrLastNameTextBox)
        Me.Controls.Add(Me.ChrFirstNameTextBox)
        Me.Controls.Add(Me.TblStudentDataGridView)
        Me.Controls.Add(Me.ChrPermissionTextBox)
        Me.Controls.Add(Me.ChrStudentTypeTextBox)
        Me.Controls.Add(Me.ChrRecStatusTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStudents"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Students"
        CType(Me.bsStudents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblStudentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents bsStudents As System.Windows.Forms.BindingSource
    Friend WithEvents TblStudentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DtmStuCreatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DtmStuUpdatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnType As System.Windows.Forms.Button
    Friend WithEvents btnPermission As System.Windows.Forms.Button
    Friend WithEvents ChrFirstNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrLastNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents btnAddStu As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboSelYear As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cnStudent As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daStudent As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chrGrade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chrStudentType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chrPermission As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents tbFindVal As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TblStudentTableAdapter As Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
    Friend WithEvents NbrBarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnMass As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChrStudentTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrPermissionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cboFilter As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents lblActiveSts As System.Windows.Forms.Label
    Friend WithEvents btnStatus As System.Windows.Forms.Button
    Friend WithEvents ChrRecStatusTextBox As System.Windows.Forms.TextBox
End Class
