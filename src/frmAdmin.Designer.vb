Partial Class frmAdmin
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim LngzEventIDLabel As System.Windows.Forms.Label
        Me.btnOkay = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.ChrPasswordTextBox = New System.Windows.Forms.TextBox
        Me.bsTblUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.btnStatus = New System.Windows.Forms.Button
        Me.TblUsersDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ChrStatusTextBox = New System.Windows.Forms.TextBox
        Me.ChrUserNameTextBox = New System.Windows.Forms.TextBox
        Me.btnSaveUsAc = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TblUserLogDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsTblUserLog = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lblMode = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnDB = New System.Windows.Forms.Button
        Me.tbCString = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbMac = New System.Windows.Forms.TextBox
        Me.lblSounds = New System.Windows.Forms.Label
        Me.cboSounds = New System.Windows.Forms.ComboBox
        Me.tbLicUser = New System.Windows.Forms.TextBox
        Me.lblUser = New System.Windows.Forms.Label
        Me.lblRegNo = New System.Windows.Forms.Label
        Me.tbRegNo = New System.Windows.Forms.TextBox
        Me.cboStartMonth = New System.Windows.Forms.ComboBox
        Me.lblAYSTMM = New System.Windows.Forms.Label
        Me.lblSchool = New System.Windows.Forms.Label
        Me.tbSchoolName = New System.Windows.Forms.TextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnDelStu = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbCount = New System.Windows.Forms.TextBox
        Me.lbl5 = New System.Windows.Forms.Label
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblPrompt = New System.Windows.Forms.Label
        Me.btnContinue = New System.Windows.Forms.Button
        Me.tb4 = New System.Windows.Forms.TextBox
        Me.tb3 = New System.Windows.Forms.TextBox
        Me.tb2 = New System.Windows.Forms.TextBox
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.tb0 = New System.Windows.Forms.TextBox
        Me.cbo4 = New System.Windows.Forms.ComboBox
        Me.cbo3 = New System.Windows.Forms.ComboBox
        Me.cbo2 = New System.Windows.Forms.ComboBox
        Me.cbo1 = New System.Windows.Forms.ComboBox
        Me.cbo0 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.btnExplorer = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.tbPicMatch = New System.Windows.Forms.TextBox
        Me.cbFormat = New System.Windows.Forms.CheckBox
        Me.lblPic = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.cbPictures = New System.Windows.Forms.CheckBox
        Me.tbPicLocation = New System.Windows.Forms.TextBox
        Me.lblTestPic = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnPics = New System.Windows.Forms.Button
        Me.tbPictures = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.pnlValues = New System.Windows.Forms.Panel
        Me.btnSubmitUpdates = New System.Windows.Forms.Button
        Me.cboValues = New System.Windows.Forms.ComboBox
        Me.pnlUpdate = New System.Windows.Forms.Panel
        Me.btnUploadUpdates = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.cbUpdOK = New System.Windows.Forms.CheckBox
        Me.tbStuID2 = New System.Windows.Forms.TextBox
        Me.tbUpdCol1 = New System.Windows.Forms.TextBox
        Me.btnLocateUpdates = New System.Windows.Forms.Button
        Me.cboAction = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.rtbStuUpdates = New System.Windows.Forms.RichTextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.dgTblEvent = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsTblEvent = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.rb1 = New System.Windows.Forms.RadioButton
        Me.rb3 = New System.Windows.Forms.RadioButton
        Me.rb2 = New System.Windows.Forms.RadioButton
        Me.LngzEventIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbCountPreLoad = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.tbStuId = New System.Windows.Forms.TextBox
        Me.cboStuId = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnAttendance = New System.Windows.Forms.Button
        Me.btnGetStu = New System.Windows.Forms.Button
        Me.btnPreLoad = New System.Windows.Forms.Button
        Me.dgTblEvents2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.LngzEventIDTextBox1 = New System.Windows.Forms.TextBox
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.txtFunction = New System.Windows.Forms.Label
        Me.pb1 = New System.Windows.Forms.ProgressBar
        Me.bsTblValues = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblUserLog = New Tickets.TicketDBDataSetTableAdapters.tblUserLogTableAdapter
        Me.taTblValues = New Tickets.TicketDBDataSetTableAdapters.tblValuesTableAdapter
        Me.taTblUsers = New Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter
        Me.TblEventTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblEventTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.bkWorker = New System.ComponentModel.BackgroundWorker
        Me.btnHelp = New System.Windows.Forms.Button
        LngzEventIDLabel = New System.Windows.Forms.Label
        Me.TabPage2.SuspendLayout()
        CType(Me.bsTblUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUsersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.TblUserLogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblUserLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.pnlValues.SuspendLayout()
        Me.pnlUpdate.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgTblEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.dgTblEvents2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LngzEventIDLabel
        '
        LngzEventIDLabel.AutoSize = True
        LngzEventIDLabel.Location = New System.Drawing.Point(215, 17)
        LngzEventIDLabel.Name = "LngzEventIDLabel"
        LngzEventIDLabel.Size = New System.Drawing.Size(0, 13)
        LngzEventIDLabel.TabIndex = 27
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOkay.Location = New System.Drawing.Point(412, 363)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(75, 25)
        Me.btnOkay.TabIndex = 0
        Me.btnOkay.Text = "< &Back"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 35)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Administrator functions:"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.ChrPasswordTextBox)
        Me.TabPage2.Controls.Add(Me.btnStatus)
        Me.TabPage2.Controls.Add(Me.TblUsersDataGridView)
        Me.TabPage2.Controls.Add(Me.ChrStatusTextBox)
        Me.TabPage2.Controls.Add(Me.ChrUserNameTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(707, 279)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User Accounts"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(377, 14)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(319, 210)
        Me.RichTextBox2.TabIndex = 6
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'ChrPasswordTextBox
        '
        Me.ChrPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblUsers, "chrPassword", True))
        Me.ChrPasswordTextBox.Location = New System.Drawing.Point(407, 166)
        Me.ChrPasswordTextBox.Name = "ChrPasswordTextBox"
        Me.ChrPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ChrPasswordTextBox.ReadOnly = True
        Me.ChrPasswordTextBox.Size = New System.Drawing.Size(21, 20)
        Me.ChrPasswordTextBox.TabIndex = 13
        Me.ChrPasswordTextBox.TabStop = False
        '
        'bsTblUsers
        '
        Me.bsTblUsers.DataMember = "tblUsers"
        Me.bsTblUsers.DataSource = Me.TicketDBDataSet
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnStatus
        '
        Me.btnStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStatus.Location = New System.Drawing.Point(280, 236)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(91, 25)
        Me.btnStatus.TabIndex = 9
        Me.btnStatus.Text = "Make Inactive"
        Me.btnStatus.UseVisualStyleBackColor = False
        '
        'TblUsersDataGridView
        '
        Me.TblUsersDataGridView.AllowUserToDeleteRows = False
        Me.TblUsersDataGridView.AllowUserToResizeColumns = False
        Me.TblUsersDataGridView.AllowUserToResizeRows = False
        Me.TblUsersDataGridView.AutoGenerateColumns = False
        Me.TblUsersDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TblUsersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn4})
        Me.TblUsersDataGridView.DataSource = Me.bsTblUsers
        Me.TblUsersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TblUsersDataGridView.Name = "TblUsersDataGridView"
        Me.TblUsersDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblUsersDataGridView.Size = New System.Drawing.Size(371, 230)
        Me.TblUsersDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "chrUserName"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "chrPassword"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Password"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "blnAdmin"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Admin."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "chrStatus"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Click twice"
        '
        'ChrStatusTextBox
        '
        Me.ChrStatusTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.ChrStatusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChrStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblUsers, "chrStatus", True))
        Me.ChrStatusTextBox.ForeColor = System.Drawing.Color.Gainsboro
        Me.ChrStatusTextBox.Location = New System.Drawing.Point(515, 173)
        Me.ChrStatusTextBox.Name = "ChrStatusTextBox"
        Me.ChrStatusTextBox.ReadOnly = True
        Me.ChrStatusTextBox.Size = New System.Drawing.Size(56, 13)
        Me.ChrStatusTextBox.TabIndex = 10
        Me.ChrStatusTextBox.TabStop = False
        '
        'ChrUserNameTextBox
        '
        Me.ChrUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblUsers, "chrUserName", True))
        Me.ChrUserNameTextBox.Location = New System.Drawing.Point(400, 192)
        Me.ChrUserNameTextBox.Name = "ChrUserNameTextBox"
        Me.ChrUserNameTextBox.ReadOnly = True
        Me.ChrUserNameTextBox.Size = New System.Drawing.Size(28, 20)
        Me.ChrUserNameTextBox.TabIndex = 11
        Me.ChrUserNameTextBox.TabStop = False
        '
        'btnSaveUsAc
        '
        Me.btnSaveUsAc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSaveUsAc.Location = New System.Drawing.Point(493, 363)
        Me.btnSaveUsAc.Name = "btnSaveUsAc"
        Me.btnSaveUsAc.Size = New System.Drawing.Size(83, 25)
        Me.btnSaveUsAc.TabIndex = 11
        Me.btnSaveUsAc.Text = "&Save and Exit"
        Me.btnSaveUsAc.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(1, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(715, 305)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.Controls.Add(Me.RichTextBox1)
        Me.TabPage3.Controls.Add(Me.TblUserLogDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(707, 279)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "User Log"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(458, 14)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(239, 215)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TblUserLogDataGridView
        '
        Me.TblUserLogDataGridView.AllowUserToAddRows = False
        Me.TblUserLogDataGridView.AllowUserToDeleteRows = False
        Me.TblUserLogDataGridView.AllowUserToOrderColumns = True
        Me.TblUserLogDataGridView.AutoGenerateColumns = False
        Me.TblUserLogDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.TblUserLogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.TblUserLogDataGridView.DataSource = Me.bsTblUserLog
        Me.TblUserLogDataGridView.Location = New System.Drawing.Point(7, 6)
        Me.TblUserLogDataGridView.Name = "TblUserLogDataGridView"
        Me.TblUserLogDataGridView.ReadOnly = True
        Me.TblUserLogDataGridView.Size = New System.Drawing.Size(440, 223)
        Me.TblUserLogDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "chrLogUser"
        Me.DataGridViewTextBoxColumn5.HeaderText = "User"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "dtmLogin"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Logged In"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 130
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "dtmLogout"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Logged Out"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 130
        '
        'bsTblUserLog
        '
        Me.bsTblUserLog.DataMember = "tblUserLog"
        Me.bsTblUserLog.DataSource = Me.TicketDBDataSet
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage5.Controls.Add(Me.lblMode)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.btnDB)
        Me.TabPage5.Controls.Add(Me.tbCString)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.tbMac)
        Me.TabPage5.Controls.Add(Me.lblSounds)
        Me.TabPage5.Controls.Add(Me.cboSounds)
        Me.TabPage5.Controls.Add(Me.tbLicUser)
        Me.TabPage5.Controls.Add(Me.lblUser)
        Me.TabPage5.Controls.Add(Me.lblRegNo)
        Me.TabPage5.Controls.Add(Me.tbRegNo)
        Me.TabPage5.Controls.Add(Me.cboStartMonth)
        Me.TabPage5.Controls.Add(Me.lblAYSTMM)
        Me.TabPage5.Controls.Add(Me.lblSchool)
        Me.TabPage5.Controls.Add(Me.tbSchoolName)
        Me.TabPage5.Controls.Add(Me.RichTextBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(707, 279)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "System Values"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Location = New System.Drawing.Point(159, 6)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(34, 13)
        Me.lblMode.TabIndex = 20
        Me.lblMode.Text = "Mode"
        Me.lblMode.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 193)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Change database >>"
        '
        'btnDB
        '
        Me.btnDB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDB.Location = New System.Drawing.Point(161, 187)
        Me.btnDB.Name = "btnDB"
        Me.btnDB.Size = New System.Drawing.Size(100, 25)
        Me.btnDB.TabIndex = 18
        Me.btnDB.Text = "Database"
        Me.btnDB.UseVisualStyleBackColor = False
        '
        'tbCString
        '
        Me.tbCString.BackColor = System.Drawing.Color.Gainsboro
        Me.tbCString.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCString.Location = New System.Drawing.Point(161, 223)
        Me.tbCString.Multiline = True
        Me.tbCString.Name = "tbCString"
        Me.tbCString.ReadOnly = True
        Me.tbCString.Size = New System.Drawing.Size(530, 50)
        Me.tbCString.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Database location:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Mac Address:"
        '
        'tbMac
        '
        Me.tbMac.Location = New System.Drawing.Point(161, 155)
        Me.tbMac.Name = "tbMac"
        Me.tbMac.ReadOnly = True
        Me.tbMac.Size = New System.Drawing.Size(189, 20)
        Me.tbMac.TabIndex = 14
        '
        'lblSounds
        '
        Me.lblSounds.AutoSize = True
        Me.lblSounds.BackColor = System.Drawing.Color.Transparent
        Me.lblSounds.Location = New System.Drawing.Point(16, 81)
        Me.lblSounds.Name = "lblSounds"
        Me.lblSounds.Size = New System.Drawing.Size(82, 13)
        Me.lblSounds.TabIndex = 13
        Me.lblSounds.Text = "Sounds On/Off:"
        '
        'cboSounds
        '
        Me.cboSounds.FormattingEnabled = True
        Me.cboSounds.Items.AddRange(New Object() {"On", "Off"})
        Me.cboSounds.Location = New System.Drawing.Point(162, 78)
        Me.cboSounds.Name = "cboSounds"
        Me.cboSounds.Size = New System.Drawing.Size(77, 21)
        Me.cboSounds.TabIndex = 12
        '
        'tbLicUser
        '
        Me.tbLicUser.Location = New System.Drawing.Point(161, 103)
        Me.tbLicUser.Name = "tbLicUser"
        Me.tbLicUser.ReadOnly = True
        Me.tbLicUser.Size = New System.Drawing.Size(189, 20)
        Me.tbLicUser.TabIndex = 11
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.BackColor = System.Drawing.Color.Transparent
        Me.lblUser.Location = New System.Drawing.Point(16, 106)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(65, 13)
        Me.lblUser.TabIndex = 10
        Me.lblUser.Text = "Licensed to:"
        '
        'lblRegNo
        '
        Me.lblRegNo.AutoSize = True
        Me.lblRegNo.BackColor = System.Drawing.Color.Transparent
        Me.lblRegNo.Location = New System.Drawing.Point(16, 132)
        Me.lblRegNo.Name = "lblRegNo"
        Me.lblRegNo.Size = New System.Drawing.Size(104, 13)
        Me.lblRegNo.TabIndex = 9
        Me.lblRegNo.Text = "Registration number:"
        '
        'tbRegNo
        '
        Me.tbRegNo.Location = New System.Drawing.Point(161, 129)
        Me.tbRegNo.Name = "tbRegNo"
        Me.tbRegNo.ReadOnly = True
        Me.tbRegNo.Size = New System.Drawing.Size(189, 20)
        Me.tbRegNo.TabIndex = 8
        '
        'cboStartMonth
        '
        Me.cboStartMonth.FormattingEnabled = True
        Me.cboStartMonth.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.cboStartMonth.Location = New System.Drawing.Point(162, 51)
        Me.cboStartMonth.Name = "cboStartMonth"
        Me.cboStartMonth.Size = New System.Drawing.Size(77, 21)
        Me.cboStartMonth.TabIndex = 6
        '
        'lblAYSTMM
        '
        Me.lblAYSTMM.AutoSize = True
        Me.lblAYSTMM.BackColor = System.Drawing.Color.Transparent
        Me.lblAYSTMM.Location = New System.Drawing.Point(16, 54)
        Me.lblAYSTMM.Name = "lblAYSTMM"
        Me.lblAYSTMM.Size = New System.Drawing.Size(137, 13)
        Me.lblAYSTMM.TabIndex = 5
        Me.lblAYSTMM.Text = "Academic Year Start Month:"
        '
        'lblSchool
        '
        Me.lblSchool.AutoSize = True
        Me.lblSchool.BackColor = System.Drawing.Color.Transparent
        Me.lblSchool.Location = New System.Drawing.Point(16, 28)
        Me.lblSchool.Name = "lblSchool"
        Me.lblSchool.Size = New System.Drawing.Size(74, 13)
        Me.lblSchool.TabIndex = 4
        Me.lblSchool.Text = "School Name:"
        '
        'tbSchoolName
        '
        Me.tbSchoolName.Location = New System.Drawing.Point(162, 25)
        Me.tbSchoolName.Name = "tbSchoolName"
        Me.tbSchoolName.Size = New System.Drawing.Size(189, 20)
        Me.tbSchoolName.TabIndex = 3
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(364, 14)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(327, 198)
        Me.RichTextBox3.TabIndex = 2
        Me.RichTextBox3.TabStop = False
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.btnDelStu)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.tbCount)
        Me.TabPage4.Controls.Add(Me.lbl5)
        Me.TabPage4.Controls.Add(Me.RichTextBox5)
        Me.TabPage4.Controls.Add(Me.lbl3)
        Me.TabPage4.Controls.Add(Me.lbl2)
        Me.TabPage4.Controls.Add(Me.lbl1)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.lblPrompt)
        Me.TabPage4.Controls.Add(Me.btnContinue)
        Me.TabPage4.Controls.Add(Me.tb4)
        Me.TabPage4.Controls.Add(Me.tb3)
        Me.TabPage4.Controls.Add(Me.tb2)
        Me.TabPage4.Controls.Add(Me.tb1)
        Me.TabPage4.Controls.Add(Me.tb0)
        Me.TabPage4.Controls.Add(Me.cbo4)
        Me.TabPage4.Controls.Add(Me.cbo3)
        Me.TabPage4.Controls.Add(Me.cbo2)
        Me.TabPage4.Controls.Add(Me.cbo1)
        Me.TabPage4.Controls.Add(Me.cbo0)
        Me.TabPage4.Controls.Add(Me.CheckBox1)
        Me.TabPage4.Controls.Add(Me.btnExplorer)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(707, 279)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Upload Student Names"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 27
        '
        'btnDelStu
        '
        Me.btnDelStu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDelStu.Location = New System.Drawing.Point(33, 245)
        Me.btnDelStu.Name = "btnDelStu"
        Me.btnDelStu.Size = New System.Drawing.Size(132, 25)
        Me.btnDelStu.TabIndex = 26
        Me.btnDelStu.Text = "Delete all Students?"
        Me.btnDelStu.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(193, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Total:"
        '
        'tbCount
        '
        Me.tbCount.BackColor = System.Drawing.Color.White
        Me.tbCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCount.Location = New System.Drawing.Point(233, 214)
        Me.tbCount.Name = "tbCount"
        Me.tbCount.ReadOnly = True
        Me.tbCount.Size = New System.Drawing.Size(41, 20)
        Me.tbCount.TabIndex = 24
        Me.tbCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Location = New System.Drawing.Point(10, 216)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(16, 13)
        Me.lbl5.TabIndex = 23
        Me.lbl5.Text = "4."
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Location = New System.Drawing.Point(326, 14)
        Me.RichTextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox5.Size = New System.Drawing.Size(373, 246)
        Me.RichTextBox5.TabIndex = 0
        Me.RichTextBox5.TabStop = False
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Location = New System.Drawing.Point(10, 66)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(16, 13)
        Me.lbl3.TabIndex = 21
        Me.lbl3.Text = "3."
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Location = New System.Drawing.Point(11, 43)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(16, 13)
        Me.lbl2.TabIndex = 20
        Me.lbl2.Text = "2."
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Location = New System.Drawing.Point(11, 17)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(16, 13)
        Me.lbl1.TabIndex = 19
        Me.lbl1.Text = "1."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(32, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "COLUMN NAME       VALUE"
        '
        'lblPrompt
        '
        Me.lblPrompt.AutoSize = True
        Me.lblPrompt.BackColor = System.Drawing.Color.Transparent
        Me.lblPrompt.Location = New System.Drawing.Point(32, 66)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(234, 13)
        Me.lblPrompt.TabIndex = 16
        Me.lblPrompt.Text = "Is Field Mapping correct? Change as necessary."
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnContinue.Location = New System.Drawing.Point(33, 210)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(132, 25)
        Me.btnContinue.TabIndex = 15
        Me.btnContinue.Text = "Upload Students"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'tb4
        '
        Me.tb4.BackColor = System.Drawing.SystemColors.Control
        Me.tb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4.Location = New System.Drawing.Point(136, 184)
        Me.tb4.Name = "tb4"
        Me.tb4.ReadOnly = True
        Me.tb4.Size = New System.Drawing.Size(111, 20)
        Me.tb4.TabIndex = 14
        Me.tb4.TabStop = False
        '
        'tb3
        '
        Me.tb3.BackColor = System.Drawing.Color.White
        Me.tb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3.Location = New System.Drawing.Point(136, 163)
        Me.tb3.Name = "tb3"
        Me.tb3.ReadOnly = True
        Me.tb3.Size = New System.Drawing.Size(111, 20)
        Me.tb3.TabIndex = 13
        Me.tb3.TabStop = False
        '
        'tb2
        '
        Me.tb2.BackColor = System.Drawing.Color.White
        Me.tb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2.Location = New System.Drawing.Point(136, 142)
        Me.tb2.Name = "tb2"
        Me.tb2.ReadOnly = True
        Me.tb2.Size = New System.Drawing.Size(111, 20)
        Me.tb2.TabIndex = 12
        Me.tb2.TabStop = False
        '
        'tb1
        '
        Me.tb1.BackColor = System.Drawing.Color.White
        Me.tb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb1.Location = New System.Drawing.Point(136, 121)
        Me.tb1.Name = "tb1"
        Me.tb1.ReadOnly = True
        Me.tb1.Size = New System.Drawing.Size(111, 20)
        Me.tb1.TabIndex = 11
        Me.tb1.TabStop = False
        '
        'tb0
        '
        Me.tb0.BackColor = System.Drawing.Color.White
        Me.tb0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb0.Location = New System.Drawing.Point(136, 100)
        Me.tb0.Name = "tb0"
        Me.tb0.ReadOnly = True
        Me.tb0.Size = New System.Drawing.Size(111, 20)
        Me.tb0.TabIndex = 10
        Me.tb0.TabStop = False
        '
        'cbo4
        '
        Me.cbo4.BackColor = System.Drawing.SystemColors.Control
        Me.cbo4.Enabled = False
        Me.cbo4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo4.FormattingEnabled = True
        Me.cbo4.Items.AddRange(New Object() {"Last Name", "First Name", "Student ID", "Grade", "School Year"})
        Me.cbo4.Location = New System.Drawing.Point(33, 183)
        Me.cbo4.Name = "cbo4"
        Me.cbo4.Size = New System.Drawing.Size(102, 21)
        Me.cbo4.TabIndex = 9
        Me.cbo4.Text = "School Year"
        '
        'cbo3
        '
        Me.cbo3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo3.FormattingEnabled = True
        Me.cbo3.Items.AddRange(New Object() {"Last Name", "First Name", "Student ID", "Grade"})
        Me.cbo3.Location = New System.Drawing.Point(33, 162)
        Me.cbo3.Name = "cbo3"
        Me.cbo3.Size = New System.Drawing.Size(102, 21)
        Me.cbo3.TabIndex = 8
        Me.cbo3.Text = "Grade"
        '
        'cbo2
        '
        Me.cbo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"Last Name", "First Name", "Student ID", "Grade"})
        Me.cbo2.Location = New System.Drawing.Point(33, 141)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(102, 21)
        Me.cbo2.TabIndex = 7
        Me.cbo2.Text = "Student ID"
        '
        'cbo1
        '
        Me.cbo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"Last Name", "First Name", "Student ID", "Grade"})
        Me.cbo1.Location = New System.Drawing.Point(33, 120)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(102, 21)
        Me.cbo1.TabIndex = 6
        Me.cbo1.Text = "First Name"
        '
        'cbo0
        '
        Me.cbo0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbo0.FormattingEnabled = True
        Me.cbo0.Items.AddRange(New Object() {"Last Name", "First Name", "Student ID", "Grade"})
        Me.cbo0.Location = New System.Drawing.Point(33, 99)
        Me.cbo0.Name = "cbo0"
        Me.cbo0.Size = New System.Drawing.Size(102, 21)
        Me.cbo0.TabIndex = 5
        Me.cbo0.Text = "Last Name"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(35, 43)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(219, 17)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "File contains a header row (Check if Yes)"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'btnExplorer
        '
        Me.btnExplorer.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnExplorer.Location = New System.Drawing.Point(33, 10)
        Me.btnExplorer.Name = "btnExplorer"
        Me.btnExplorer.Size = New System.Drawing.Size(102, 27)
        Me.btnExplorer.TabIndex = 3
        Me.btnExplorer.Text = "Locate my data"
        Me.btnExplorer.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage6.Controls.Add(Me.tbPicMatch)
        Me.TabPage6.Controls.Add(Me.cbFormat)
        Me.TabPage6.Controls.Add(Me.lblPic)
        Me.TabPage6.Controls.Add(Me.TextBox2)
        Me.TabPage6.Controls.Add(Me.cbPictures)
        Me.TabPage6.Controls.Add(Me.tbPicLocation)
        Me.TabPage6.Controls.Add(Me.lblTestPic)
        Me.TabPage6.Controls.Add(Me.PictureBox1)
        Me.TabPage6.Controls.Add(Me.btnPics)
        Me.TabPage6.Controls.Add(Me.tbPictures)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(707, 279)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Student Pictures"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'tbPicMatch
        '
        Me.tbPicMatch.BackColor = System.Drawing.Color.Gainsboro
        Me.tbPicMatch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbPicMatch.Location = New System.Drawing.Point(36, 38)
        Me.tbPicMatch.Multiline = True
        Me.tbPicMatch.Name = "tbPicMatch"
        Me.tbPicMatch.ReadOnly = True
        Me.tbPicMatch.Size = New System.Drawing.Size(172, 81)
        Me.tbPicMatch.TabIndex = 10
        Me.tbPicMatch.Text = "Do your student ID numbers EXACTLY match your picture file names? (See help panel" & _
            ")"
        '
        'cbFormat
        '
        Me.cbFormat.AutoSize = True
        Me.cbFormat.Checked = True
        Me.cbFormat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFormat.Location = New System.Drawing.Point(19, 40)
        Me.cbFormat.Name = "cbFormat"
        Me.cbFormat.Size = New System.Drawing.Size(15, 14)
        Me.cbFormat.TabIndex = 9
        Me.cbFormat.UseVisualStyleBackColor = True
        '
        'lblPic
        '
        Me.lblPic.AutoSize = True
        Me.lblPic.Location = New System.Drawing.Point(16, 207)
        Me.lblPic.Name = "lblPic"
        Me.lblPic.Size = New System.Drawing.Size(148, 13)
        Me.lblPic.TabIndex = 8
        Me.lblPic.Text = "Student pictures are stored in:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(204, 197)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(182, 13)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = "Sample image"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbPictures
        '
        Me.cbPictures.AutoSize = True
        Me.cbPictures.Location = New System.Drawing.Point(19, 17)
        Me.cbPictures.Name = "cbPictures"
        Me.cbPictures.Size = New System.Drawing.Size(162, 17)
        Me.cbPictures.TabIndex = 1
        Me.cbPictures.Text = "Do you wish to use pictures?"
        Me.cbPictures.UseVisualStyleBackColor = True
        '
        'tbPicLocation
        '
        Me.tbPicLocation.BackColor = System.Drawing.Color.Gainsboro
        Me.tbPicLocation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbPicLocation.Location = New System.Drawing.Point(19, 222)
        Me.tbPicLocation.Multiline = True
        Me.tbPicLocation.Name = "tbPicLocation"
        Me.tbPicLocation.ReadOnly = True
        Me.tbPicLocation.Size = New System.Drawing.Size(365, 43)
        Me.tbPicLocation.TabIndex = 5
        Me.tbPicLocation.TabStop = False
        Me.tbPicLocation.Text = "Pictures folder"
        '
        'lblTestPic
        '
        Me.lblTestPic.AutoSize = True
        Me.lblTestPic.Location = New System.Drawing.Point(416, 197)
        Me.lblTestPic.Name = "lblTestPic"
        Me.lblTestPic.Size = New System.Drawing.Size(0, 13)
        Me.lblTestPic.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(214, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'btnPics
        '
        Me.btnPics.Location = New System.Drawing.Point(19, 125)
        Me.btnPics.Name = "btnPics"
        Me.btnPics.Size = New System.Drawing.Size(100, 25)
        Me.btnPics.TabIndex = 2
        Me.btnPics.Text = "Locate Pictures"
        Me.btnPics.UseVisualStyleBackColor = True
        '
        'tbPictures
        '
        Me.tbPictures.BackColor = System.Drawing.Color.Gainsboro
        Me.tbPictures.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbPictures.Location = New System.Drawing.Point(392, 14)
        Me.tbPictures.Multiline = True
        Me.tbPictures.Name = "tbPictures"
        Me.tbPictures.ReadOnly = True
        Me.tbPictures.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbPictures.Size = New System.Drawing.Size(308, 249)
        Me.tbPictures.TabIndex = 0
        Me.tbPictures.TabStop = False
        Me.tbPictures.Text = resources.GetString("tbPictures.Text")
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage8.Controls.Add(Me.Label14)
        Me.TabPage8.Controls.Add(Me.pnlValues)
        Me.TabPage8.Controls.Add(Me.cboValues)
        Me.TabPage8.Controls.Add(Me.pnlUpdate)
        Me.TabPage8.Controls.Add(Me.cboAction)
        Me.TabPage8.Controls.Add(Me.Label13)
        Me.TabPage8.Controls.Add(Me.rtbStuUpdates)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(707, 279)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Update Students"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(225, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "2. SELECT VALUE"
        '
        'pnlValues
        '
        Me.pnlValues.Controls.Add(Me.btnSubmitUpdates)
        Me.pnlValues.Location = New System.Drawing.Point(6, 118)
        Me.pnlValues.Name = "pnlValues"
        Me.pnlValues.Size = New System.Drawing.Size(196, 110)
        Me.pnlValues.TabIndex = 13
        Me.pnlValues.Visible = False
        '
        'btnSubmitUpdates
        '
        Me.btnSubmitUpdates.Location = New System.Drawing.Point(56, 73)
        Me.btnSubmitUpdates.Name = "btnSubmitUpdates"
        Me.btnSubmitUpdates.Size = New System.Drawing.Size(75, 25)
        Me.btnSubmitUpdates.TabIndex = 6
        Me.btnSubmitUpdates.Text = "Submit"
        Me.btnSubmitUpdates.UseVisualStyleBackColor = True
        '
        'cboValues
        '
        Me.cboValues.FormattingEnabled = True
        Me.cboValues.Location = New System.Drawing.Point(224, 30)
        Me.cboValues.Name = "cboValues"
        Me.cboValues.Size = New System.Drawing.Size(180, 21)
        Me.cboValues.TabIndex = 4
        '
        'pnlUpdate
        '
        Me.pnlUpdate.Controls.Add(Me.btnUploadUpdates)
        Me.pnlUpdate.Controls.Add(Me.Label15)
        Me.pnlUpdate.Controls.Add(Me.cbUpdOK)
        Me.pnlUpdate.Controls.Add(Me.tbStuID2)
        Me.pnlUpdate.Controls.Add(Me.tbUpdCol1)
        Me.pnlUpdate.Controls.Add(Me.btnLocateUpdates)
        Me.pnlUpdate.Location = New System.Drawing.Point(213, 57)
        Me.pnlUpdate.Name = "pnlUpdate"
        Me.pnlUpdate.Size = New System.Drawing.Size(202, 206)
        Me.pnlUpdate.TabIndex = 12
        Me.pnlUpdate.Visible = False
        '
        'btnUploadUpdates
        '
        Me.btnUploadUpdates.Location = New System.Drawing.Point(67, 134)
        Me.btnUploadUpdates.Name = "btnUploadUpdates"
        Me.btnUploadUpdates.Size = New System.Drawing.Size(75, 25)
        Me.btnUploadUpdates.TabIndex = 14
        Me.btnUploadUpdates.Text = "Submit"
        Me.btnUploadUpdates.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(25, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "COLUMN NAME   VALUE"
        '
        'cbUpdOK
        '
        Me.cbUpdOK.AutoSize = True
        Me.cbUpdOK.Location = New System.Drawing.Point(28, 96)
        Me.cbUpdOK.Name = "cbUpdOK"
        Me.cbUpdOK.Size = New System.Drawing.Size(145, 17)
        Me.cbUpdOK.TabIndex = 12
        Me.cbUpdOK.Text = "Does your data look OK?"
        Me.cbUpdOK.UseVisualStyleBackColor = True
        '
        'tbStuID2
        '
        Me.tbStuID2.BackColor = System.Drawing.Color.White
        Me.tbStuID2.ForeColor = System.Drawing.Color.Black
        Me.tbStuID2.Location = New System.Drawing.Point(27, 69)
        Me.tbStuID2.Name = "tbStuID2"
        Me.tbStuID2.ReadOnly = True
        Me.tbStuID2.Size = New System.Drawing.Size(83, 20)
        Me.tbStuID2.TabIndex = 10
        Me.tbStuID2.Text = "Student ID"
        '
        'tbUpdCol1
        '
        Me.tbUpdCol1.BackColor = System.Drawing.Color.White
        Me.tbUpdCol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbUpdCol1.Location = New System.Drawing.Point(111, 69)
        Me.tbUpdCol1.Name = "tbUpdCol1"
        Me.tbUpdCol1.ReadOnly = True
        Me.tbUpdCol1.Size = New System.Drawing.Size(65, 20)
        Me.tbUpdCol1.TabIndex = 8
        '
        'btnLocateUpdates
        '
        Me.btnLocateUpdates.Location = New System.Drawing.Point(25, 16)
        Me.btnLocateUpdates.Name = "btnLocateUpdates"
        Me.btnLocateUpdates.Size = New System.Drawing.Size(148, 25)
        Me.btnLocateUpdates.TabIndex = 7
        Me.btnLocateUpdates.Text = "Locate Student data"
        Me.btnLocateUpdates.UseVisualStyleBackColor = True
        '
        'cboAction
        '
        Me.cboAction.FormattingEnabled = True
        Me.cboAction.Items.AddRange(New Object() {"None", "Reset ALL Permissions", "Reset ALL Student Types", "Upload Permissions from a file", "Upload Student Types from a file"})
        Me.cboAction.Location = New System.Drawing.Point(10, 30)
        Me.cboAction.Name = "cboAction"
        Me.cboAction.Size = New System.Drawing.Size(180, 21)
        Me.cboAction.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "1. CHOOSE YOUR ACTION"
        '
        'rtbStuUpdates
        '
        Me.rtbStuUpdates.BackColor = System.Drawing.Color.Gainsboro
        Me.rtbStuUpdates.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbStuUpdates.Location = New System.Drawing.Point(424, 14)
        Me.rtbStuUpdates.Margin = New System.Windows.Forms.Padding(4)
        Me.rtbStuUpdates.Name = "rtbStuUpdates"
        Me.rtbStuUpdates.ReadOnly = True
        Me.rtbStuUpdates.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbStuUpdates.Size = New System.Drawing.Size(264, 248)
        Me.rtbStuUpdates.TabIndex = 1
        Me.rtbStuUpdates.TabStop = False
        Me.rtbStuUpdates.Text = resources.GetString("rtbStuUpdates.Text")
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.dgTblEvent)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.btnDelete)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.LngzEventIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(707, 279)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "Data Management"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(455, 14)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(245, 219)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'dgTblEvent
        '
        Me.dgTblEvent.AllowUserToAddRows = False
        Me.dgTblEvent.AllowUserToDeleteRows = False
        Me.dgTblEvent.AllowUserToResizeColumns = False
        Me.dgTblEvent.AllowUserToResizeRows = False
        Me.dgTblEvent.AutoGenerateColumns = False
        Me.dgTblEvent.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgTblEvent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgTblEvent.ColumnHeadersVisible = False
        Me.dgTblEvent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn8})
        Me.dgTblEvent.DataSource = Me.bsTblEvent
        Me.dgTblEvent.Location = New System.Drawing.Point(18, 46)
        Me.dgTblEvent.Name = "dgTblEvent"
        Me.dgTblEvent.ReadOnly = True
        Me.dgTblEvent.RowHeadersVisible = False
        Me.dgTblEvent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgTblEvent.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTblEvent.Size = New System.Drawing.Size(165, 164)
        Me.dgTblEvent.TabIndex = 0
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "chrEventName"
        Me.DataGridViewTextBoxColumn9.HeaderText = "chrEventName"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "dtmEventDate"
        Me.DataGridViewTextBoxColumn12.HeaderText = "dtmEventDate"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "lngzEventID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "lngzEventID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'bsTblEvent
        '
        Me.bsTblEvent.DataMember = "tblEvent"
        Me.bsTblEvent.DataSource = Me.TicketDBDataSet
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "SELECT EVENT"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete.Location = New System.Drawing.Point(345, 221)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 25)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.rb1)
        Me.GroupBox1.Controls.Add(Me.rb3)
        Me.GroupBox1.Controls.Add(Me.rb2)
        Me.GroupBox1.Location = New System.Drawing.Point(193, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 100)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 13)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "SELECT DELETE OPTION"
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(6, 19)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(185, 17)
        Me.rb1.TabIndex = 2
        Me.rb1.TabStop = True
        Me.rb1.Text = "Delete Event and all Transactions"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.Location = New System.Drawing.Point(6, 65)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(207, 17)
        Me.rb3.TabIndex = 4
        Me.rb3.TabStop = True
        Me.rb3.Text = "Clear Check-in Date from Transactions"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(6, 42)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(142, 17)
        Me.rb2.TabIndex = 3
        Me.rb2.TabStop = True
        Me.rb2.Text = "Delete Transactions only"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'LngzEventIDTextBox
        '
        Me.LngzEventIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblEvent, "lngzEventID", True))
        Me.LngzEventIDTextBox.Location = New System.Drawing.Point(520, 190)
        Me.LngzEventIDTextBox.Name = "LngzEventIDTextBox"
        Me.LngzEventIDTextBox.Size = New System.Drawing.Size(69, 20)
        Me.LngzEventIDTextBox.TabIndex = 83
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage7.Controls.Add(LngzEventIDLabel)
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.tbCountPreLoad)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.CheckBox2)
        Me.TabPage7.Controls.Add(Me.tbStuId)
        Me.TabPage7.Controls.Add(Me.cboStuId)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.btnAttendance)
        Me.TabPage7.Controls.Add(Me.btnGetStu)
        Me.TabPage7.Controls.Add(Me.btnPreLoad)
        Me.TabPage7.Controls.Add(Me.dgTblEvents2)
        Me.TabPage7.Controls.Add(Me.TextBox3)
        Me.TabPage7.Controls.Add(Me.LngzEventIDTextBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(707, 279)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Pre-load Event"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(300, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Total:"
        '
        'tbCountPreLoad
        '
        Me.tbCountPreLoad.BackColor = System.Drawing.Color.White
        Me.tbCountPreLoad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCountPreLoad.Location = New System.Drawing.Point(340, 141)
        Me.tbCountPreLoad.Name = "tbCountPreLoad"
        Me.tbCountPreLoad.ReadOnly = True
        Me.tbCountPreLoad.Size = New System.Drawing.Size(35, 20)
        Me.tbCountPreLoad.TabIndex = 26
        Me.tbCountPreLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(200, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "COLUMN NAME       VALUE"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(199, 72)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(219, 17)
        Me.CheckBox2.TabIndex = 14
        Me.CheckBox2.Text = "File contains a header row (Check if Yes)"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'tbStuId
        '
        Me.tbStuId.BackColor = System.Drawing.Color.White
        Me.tbStuId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbStuId.Location = New System.Drawing.Point(302, 110)
        Me.tbStuId.Name = "tbStuId"
        Me.tbStuId.ReadOnly = True
        Me.tbStuId.Size = New System.Drawing.Size(73, 20)
        Me.tbStuId.TabIndex = 13
        Me.tbStuId.TabStop = False
        '
        'cboStuId
        '
        Me.cboStuId.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboStuId.FormattingEnabled = True
        Me.cboStuId.Items.AddRange(New Object() {"Student ID"})
        Me.cboStuId.Location = New System.Drawing.Point(199, 110)
        Me.cboStuId.Name = "cboStuId"
        Me.cboStuId.Size = New System.Drawing.Size(102, 21)
        Me.cboStuId.TabIndex = 9
        Me.cboStuId.Text = "Student ID"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(15, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "SELECT EVENT"
        '
        'btnAttendance
        '
        Me.btnAttendance.Location = New System.Drawing.Point(199, 241)
        Me.btnAttendance.Name = "btnAttendance"
        Me.btnAttendance.Size = New System.Drawing.Size(98, 25)
        Me.btnAttendance.TabIndex = 4
        Me.btnAttendance.Text = "Attendance"
        Me.btnAttendance.UseVisualStyleBackColor = True
        '
        'btnGetStu
        '
        Me.btnGetStu.Location = New System.Drawing.Point(199, 41)
        Me.btnGetStu.Name = "btnGetStu"
        Me.btnGetStu.Size = New System.Drawing.Size(98, 25)
        Me.btnGetStu.TabIndex = 3
        Me.btnGetStu.Text = "Locate Students"
        Me.btnGetStu.UseVisualStyleBackColor = True
        '
        'btnPreLoad
        '
        Me.btnPreLoad.Location = New System.Drawing.Point(199, 137)
        Me.btnPreLoad.Name = "btnPreLoad"
        Me.btnPreLoad.Size = New System.Drawing.Size(98, 25)
        Me.btnPreLoad.TabIndex = 2
        Me.btnPreLoad.TabStop = False
        Me.btnPreLoad.Text = "Upload Students"
        Me.btnPreLoad.UseVisualStyleBackColor = True
        '
        'dgTblEvents2
        '
        Me.dgTblEvents2.AllowUserToAddRows = False
        Me.dgTblEvents2.AllowUserToDeleteRows = False
        Me.dgTblEvents2.AllowUserToResizeColumns = False
        Me.dgTblEvents2.AllowUserToResizeRows = False
        Me.dgTblEvents2.AutoGenerateColumns = False
        Me.dgTblEvents2.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgTblEvents2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgTblEvents2.ColumnHeadersVisible = False
        Me.dgTblEvents2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13})
        Me.dgTblEvents2.DataSource = Me.bsTblEvent
        Me.dgTblEvents2.Location = New System.Drawing.Point(18, 46)
        Me.dgTblEvents2.Name = "dgTblEvents2"
        Me.dgTblEvents2.ReadOnly = True
        Me.dgTblEvents2.RowHeadersVisible = False
        Me.dgTblEvents2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgTblEvents2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTblEvents2.Size = New System.Drawing.Size(165, 164)
        Me.dgTblEvents2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "chrEventName"
        Me.DataGridViewTextBoxColumn10.HeaderText = "chrEventName"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 90
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "dtmEventDate"
        Me.DataGridViewTextBoxColumn11.HeaderText = "dtmEventDate"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "lngzEventID"
        Me.DataGridViewTextBoxColumn13.HeaderText = "lngzEventID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(435, 14)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(265, 254)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'LngzEventIDTextBox1
        '
        Me.LngzEventIDTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblEvent, "lngzEventID", True))
        Me.LngzEventIDTextBox1.Location = New System.Drawing.Point(33, 56)
        Me.LngzEventIDTextBox1.Name = "LngzEventIDTextBox1"
        Me.LngzEventIDTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LngzEventIDTextBox1.TabIndex = 28
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "select * from tblUsers"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblUsers` (`chrUserName`, `chrPassword`, `blnAdmin`, `chrStatus`) VA" & _
            "LUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("chrUserName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrUserName"), New System.Data.OleDb.OleDbParameter("chrPassword", System.Data.OleDb.OleDbType.VarWChar, 0, "chrPassword"), New System.Data.OleDb.OleDbParameter("blnAdmin", System.Data.OleDb.OleDbType.[Boolean], 0, "blnAdmin"), New System.Data.OleDb.OleDbParameter("chrStatus", System.Data.OleDb.OleDbType.VarWChar, 0, "chrStatus")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("chrUserName", System.Data.OleDb.OleDbType.VarWChar, 0, "chrUserName"), New System.Data.OleDb.OleDbParameter("chrPassword", System.Data.OleDb.OleDbType.VarWChar, 0, "chrPassword"), New System.Data.OleDb.OleDbParameter("blnAdmin", System.Data.OleDb.OleDbType.[Boolean], 0, "blnAdmin"), New System.Data.OleDb.OleDbParameter("chrStatus", System.Data.OleDb.OleDbType.VarWChar, 0, "chrStatus"), New System.Data.OleDb.OleDbParameter("Original_chrUserName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrUserName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrPassword", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrPassword", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrPassword", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrPassword", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_blnAdmin", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "blnAdmin", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_blnAdmin", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "blnAdmin", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrStatus", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrStatus", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrStatus", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrStatus", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_chrUserName", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrUserName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrPassword", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrPassword", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrPassword", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrPassword", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_blnAdmin", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "blnAdmin", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_blnAdmin", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "blnAdmin", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_chrStatus", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "chrStatus", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_chrStatus", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "chrStatus", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblUsers", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("chrUserName", "chrUserName"), New System.Data.Common.DataColumnMapping("chrPassword", "chrPassword"), New System.Data.Common.DataColumnMapping("blnAdmin", "blnAdmin"), New System.Data.Common.DataColumnMapping("chrStatus", "chrStatus")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'txtFunction
        '
        Me.txtFunction.AutoSize = True
        Me.txtFunction.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFunction.ForeColor = System.Drawing.Color.Yellow
        Me.txtFunction.Location = New System.Drawing.Point(302, 6)
        Me.txtFunction.Name = "txtFunction"
        Me.txtFunction.Size = New System.Drawing.Size(0, 33)
        Me.txtFunction.TabIndex = 5
        '
        'pb1
        '
        Me.pb1.Location = New System.Drawing.Point(135, 364)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(241, 24)
        Me.pb1.Step = 5
        Me.pb1.TabIndex = 29
        '
        'bsTblValues
        '
        Me.bsTblValues.DataMember = "tblValues"
        Me.bsTblValues.DataSource = Me.TicketDBDataSet
        Me.bsTblValues.Filter = ""
        '
        'taTblUserLog
        '
        Me.taTblUserLog.ClearBeforeFill = True
        '
        'taTblValues
        '
        Me.taTblValues.ClearBeforeFill = True
        '
        'taTblUsers
        '
        Me.taTblUsers.ClearBeforeFill = True
        '
        'TblEventTableAdapter
        '
        Me.TblEventTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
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
        Me.btnHelp.Location = New System.Drawing.Point(5, 362)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 25)
        Me.btnHelp.TabIndex = 86
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'frmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(717, 408)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.pb1)
        Me.Controls.Add(Me.btnSaveUsAc)
        Me.Controls.Add(Me.txtFunction)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOkay)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Functions"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.bsTblUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUsersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.TblUserLogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblUserLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.pnlValues.ResumeLayout(False)
        Me.pnlUpdate.ResumeLayout(False)
        Me.pnlUpdate.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgTblEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblEvent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.dgTblEvents2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
