<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTicketing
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
        Dim ChrFirstNameLabel As System.Windows.Forms.Label
        Dim ChrLastNameLabel As System.Windows.Forms.Label
        Dim ChrGradeLabel As System.Windows.Forms.Label
        Dim ChrStudentTypeLabel As System.Windows.Forms.Label
        Dim ChrPermissionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTicketing))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbHostName = New System.Windows.Forms.TextBox
        Me.cboHost = New System.Windows.Forms.ComboBox
        Me.lblHost = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.msg = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblSelect = New System.Windows.Forms.Label
        Me.btnSel2 = New System.Windows.Forms.Button
        Me.txtFees3Label = New System.Windows.Forms.Label
        Me.LngzStuKeyLabel1 = New System.Windows.Forms.Label
        Me.txtFees2Label = New System.Windows.Forms.Label
        Me.Fees1 = New System.Windows.Forms.TextBox
        Me.txtFees1Label = New System.Windows.Forms.Label
        Me.Fees2 = New System.Windows.Forms.TextBox
        Me.btnSel3 = New System.Windows.Forms.Button
        Me.Fees3 = New System.Windows.Forms.TextBox
        Me.btnSel1 = New System.Windows.Forms.Button
        Me.btnAttendees = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtPaymentSts = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPayable = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnNoID = New System.Windows.Forms.Button
        Me.txtPermission = New System.Windows.Forms.TextBox
        Me.txtGrade = New System.Windows.Forms.TextBox
        Me.txtStudentType = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.cboBarcode = New System.Windows.Forms.ComboBox
        Me.NbrBarcodeLabel2 = New System.Windows.Forms.Label
        Me.bsTblStudent = New System.Windows.Forms.BindingSource(Me.components)
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.taTblStudent = New Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
        Me.lblEventName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        ChrFirstNameLabel = New System.Windows.Forms.Label
        ChrLastNameLabel = New System.Windows.Forms.Label
        ChrGradeLabel = New System.Windows.Forms.Label
        ChrStudentTypeLabel = New System.Windows.Forms.Label
        ChrPermissionLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChrFirstNameLabel
        '
        ChrFirstNameLabel.AutoSize = True
        ChrFirstNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChrFirstNameLabel.ForeColor = System.Drawing.Color.Navy
        ChrFirstNameLabel.Location = New System.Drawing.Point(11, 49)
        ChrFirstNameLabel.Name = "ChrFirstNameLabel"
        ChrFirstNameLabel.Size = New System.Drawing.Size(60, 13)
        ChrFirstNameLabel.TabIndex = 1
        ChrFirstNameLabel.Text = "First Name:"
        '
        'ChrLastNameLabel
        '
        ChrLastNameLabel.AutoSize = True
        ChrLastNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChrLastNameLabel.ForeColor = System.Drawing.Color.Navy
        ChrLastNameLabel.Location = New System.Drawing.Point(11, 75)
        ChrLastNameLabel.Name = "ChrLastNameLabel"
        ChrLastNameLabel.Size = New System.Drawing.Size(61, 13)
        ChrLastNameLabel.TabIndex = 3
        ChrLastNameLabel.Text = "Last Name:"
        '
        'ChrGradeLabel
        '
        ChrGradeLabel.AutoSize = True
        ChrGradeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChrGradeLabel.ForeColor = System.Drawing.Color.Navy
        ChrGradeLabel.Location = New System.Drawing.Point(87, 130)
        ChrGradeLabel.Name = "ChrGradeLabel"
        ChrGradeLabel.Size = New System.Drawing.Size(39, 13)
        ChrGradeLabel.TabIndex = 5
        ChrGradeLabel.Text = "Grade:"
        '
        'ChrStudentTypeLabel
        '
        ChrStudentTypeLabel.AutoSize = True
        ChrStudentTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChrStudentTypeLabel.ForeColor = System.Drawing.Color.Navy
        ChrStudentTypeLabel.Location = New System.Drawing.Point(11, 102)
        ChrStudentTypeLabel.Name = "ChrStudentTypeLabel"
        ChrStudentTypeLabel.Size = New System.Drawing.Size(53, 13)
        ChrStudentTypeLabel.TabIndex = 7
        ChrStudentTypeLabel.Text = "Stu Type:"
        '
        'ChrPermissionLabel
        '
        ChrPermissionLabel.AutoSize = True
        ChrPermissionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChrPermissionLabel.ForeColor = System.Drawing.Color.Navy
        ChrPermissionLabel.Location = New System.Drawing.Point(149, 131)
        ChrPermissionLabel.Name = "ChrPermissionLabel"
        ChrPermissionLabel.Size = New System.Drawing.Size(34, 13)
        ChrPermissionLabel.TabIndex = 9
        ChrPermissionLabel.Text = "Perm:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.tbHostName)
        Me.Panel1.Controls.Add(Me.cboHost)
        Me.Panel1.Controls.Add(Me.lblHost)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.btnAttendees)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(418, 355)
        Me.Panel1.TabIndex = 0
        '
        'tbHostName
        '
        Me.tbHostName.BackColor = System.Drawing.Color.Gainsboro
        Me.tbHostName.ForeColor = System.Drawing.Color.Gray
        Me.tbHostName.Location = New System.Drawing.Point(199, 222)
        Me.tbHostName.Name = "tbHostName"
        Me.tbHostName.ReadOnly = True
        Me.tbHostName.Size = New System.Drawing.Size(181, 20)
        Me.tbHostName.TabIndex = 90
        Me.tbHostName.TabStop = False
        '
        'cboHost
        '
        Me.cboHost.Enabled = False
        Me.cboHost.FormattingEnabled = True
        Me.cboHost.Location = New System.Drawing.Point(94, 222)
        Me.cboHost.Name = "cboHost"
        Me.cboHost.Size = New System.Drawing.Size(99, 21)
        Me.cboHost.TabIndex = 89
        '
        'lblHost
        '
        Me.lblHost.AutoSize = True
        Me.lblHost.ForeColor = System.Drawing.Color.Gray
        Me.lblHost.Location = New System.Drawing.Point(14, 225)
        Me.lblHost.Name = "lblHost"
        Me.lblHost.Size = New System.Drawing.Size(64, 13)
        Me.lblHost.TabIndex = 88
        Me.lblHost.Text = "GUEST OF:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.msg)
        Me.Panel2.Location = New System.Drawing.Point(13, 289)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(377, 52)
        Me.Panel2.TabIndex = 86
        '
        'msg
        '
        Me.msg.AutoSize = True
        Me.msg.BackColor = System.Drawing.SystemColors.Window
        Me.msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msg.ForeColor = System.Drawing.Color.Red
        Me.msg.Location = New System.Drawing.Point(3, 13)
        Me.msg.Name = "msg"
        Me.msg.Size = New System.Drawing.Size(248, 24)
        Me.msg.TabIndex = 3
        Me.msg.Text = "Messages appear here ..."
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
        Me.btnHelp.Location = New System.Drawing.Point(17, 250)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 25)
        Me.btnHelp.TabIndex = 85
        Me.btnHelp.TabStop = False
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblSelect)
        Me.GroupBox4.Controls.Add(Me.btnSel2)
        Me.GroupBox4.Controls.Add(Me.txtFees3Label)
        Me.GroupBox4.Controls.Add(Me.LngzStuKeyLabel1)
        Me.GroupBox4.Controls.Add(Me.txtFees2Label)
        Me.GroupBox4.Controls.Add(Me.Fees1)
        Me.GroupBox4.Controls.Add(Me.txtFees1Label)
        Me.GroupBox4.Controls.Add(Me.Fees2)
        Me.GroupBox4.Controls.Add(Me.btnSel3)
        Me.GroupBox4.Controls.Add(Me.Fees3)
        Me.GroupBox4.Controls.Add(Me.btnSel1)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(233, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(173, 122)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PRICING"
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.ForeColor = System.Drawing.Color.DarkRed
        Me.lblSelect.Location = New System.Drawing.Point(7, 102)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(75, 13)
        Me.lblSelect.TabIndex = 37
        Me.lblSelect.Text = "Select price"
        '
        'btnSel2
        '
        Me.btnSel2.BackColor = System.Drawing.Color.DarkRed
        Me.btnSel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSel2.ForeColor = System.Drawing.Color.White
        Me.btnSel2.Location = New System.Drawing.Point(12, 46)
        Me.btnSel2.Name = "btnSel2"
        Me.btnSel2.Size = New System.Drawing.Size(68, 21)
        Me.btnSel2.TabIndex = 33
        Me.btnSel2.TabStop = False
        Me.btnSel2.UseVisualStyleBackColor = False
        '
        'txtFees3Label
        '
        Me.txtFees3Label.AutoSize = True
        Me.txtFees3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFees3Label.Location = New System.Drawing.Point(10, 75)
        Me.txtFees3Label.Name = "txtFees3Label"
        Me.txtFees3Label.Size = New System.Drawing.Size(0, 13)
        Me.txtFees3Label.TabIndex = 36
        '
        'LngzStuKeyLabel1
        '
        Me.LngzStuKeyLabel1.Location = New System.Drawing.Point(23, 148)
        Me.LngzStuKeyLabel1.Name = "LngzStuKeyLabel1"
        Me.LngzStuKeyLabel1.Size = New System.Drawing.Size(43, 12)
        Me.LngzStuKeyLabel1.TabIndex = 12
        '
        'txtFees2Label
        '
        Me.txtFees2Label.AutoSize = True
        Me.txtFees2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFees2Label.Location = New System.Drawing.Point(10, 49)
        Me.txtFees2Label.Name = "txtFees2Label"
        Me.txtFees2Label.Size = New System.Drawing.Size(40, 13)
        Me.txtFees2Label.TabIndex = 35
        Me.txtFees2Label.Text = "Price 2"
        '
        'Fees1
        '
        Me.Fees1.BackColor = System.Drawing.Color.PowderBlue
        Me.Fees1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fees1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fees1.Location = New System.Drawing.Point(87, 21)
        Me.Fees1.Name = "Fees1"
        Me.Fees1.ReadOnly = True
        Me.Fees1.Size = New System.Drawing.Size(62, 20)
        Me.Fees1.TabIndex = 24
        Me.Fees1.TabStop = False
        '
        'txtFees1Label
        '
        Me.txtFees1Label.AutoSize = True
        Me.txtFees1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFees1Label.Location = New System.Drawing.Point(10, 23)
        Me.txtFees1Label.Name = "txtFees1Label"
        Me.txtFees1Label.Size = New System.Drawing.Size(0, 13)
        Me.txtFees1Label.TabIndex = 19
        '
        'Fees2
        '
        Me.Fees2.BackColor = System.Drawing.Color.PowderBlue
        Me.Fees2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fees2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fees2.Location = New System.Drawing.Point(87, 47)
        Me.Fees2.Name = "Fees2"
        Me.Fees2.ReadOnly = True
        Me.Fees2.Size = New System.Drawing.Size(62, 20)
        Me.Fees2.TabIndex = 25
        Me.Fees2.TabStop = False
        '
        'btnSel3
        '
        Me.btnSel3.BackColor = System.Drawing.Color.DarkRed
        Me.btnSel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSel3.ForeColor = System.Drawing.Color.White
        Me.btnSel3.Location = New System.Drawing.Point(12, 72)
        Me.btnSel3.Name = "btnSel3"
        Me.btnSel3.Size = New System.Drawing.Size(69, 21)
        Me.btnSel3.TabIndex = 34
        Me.btnSel3.TabStop = False
        Me.btnSel3.UseVisualStyleBackColor = False
        '
        'Fees3
        '
        Me.Fees3.BackColor = System.Drawing.Color.PowderBlue
        Me.Fees3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fees3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fees3.Location = New System.Drawing.Point(87, 73)
        Me.Fees3.Name = "Fees3"
        Me.Fees3.ReadOnly = True
        Me.Fees3.Size = New System.Drawing.Size(62, 20)
        Me.Fees3.TabIndex = 26
        Me.Fees3.TabStop = False
        '
        'btnSel1
        '
        Me.btnSel1.BackColor = System.Drawing.Color.DarkRed
        Me.btnSel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSel1.ForeColor = System.Drawing.Color.White
        Me.btnSel1.Location = New System.Drawing.Point(13, 20)
        Me.btnSel1.Name = "btnSel1"
        Me.btnSel1.Size = New System.Drawing.Size(68, 21)
        Me.btnSel1.TabIndex = 32
        Me.btnSel1.TabStop = False
        Me.btnSel1.UseVisualStyleBackColor = False
        '
        'btnAttendees
        '
        Me.btnAttendees.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAttendees.Location = New System.Drawing.Point(226, 250)
        Me.btnAttendees.Name = "btnAttendees"
        Me.btnAttendees.Size = New System.Drawing.Size(75, 25)
        Me.btnAttendees.TabIndex = 20
        Me.btnAttendees.TabStop = False
        Me.btnAttendees.Text = "&Attendees"
        Me.btnAttendees.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(307, 250)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 18
        Me.btnClose.TabStop = False
        Me.btnClose.Text = "< &Back"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPaymentSts)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtPayable)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(233, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(173, 85)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "COMPLETE SALE"
        '
        'txtPaymentSts
        '
        Me.txtPaymentSts.BackColor = System.Drawing.Color.PowderBlue
        Me.txtPaymentSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentSts.Location = New System.Drawing.Point(84, 48)
        Me.txtPaymentSts.Name = "txtPaymentSts"
        Me.txtPaymentSts.ReadOnly = True
        Me.txtPaymentSts.Size = New System.Drawing.Size(65, 20)
        Me.txtPaymentSts.TabIndex = 17
        Me.txtPaymentSts.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(27, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Payment:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(27, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Amount:"
        '
        'txtPayable
        '
        Me.txtPayable.BackColor = System.Drawing.Color.PowderBlue
        Me.txtPayable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayable.Location = New System.Drawing.Point(84, 22)
        Me.txtPayable.Name = "txtPayable"
        Me.txtPayable.ReadOnly = True
        Me.txtPayable.Size = New System.Drawing.Size(65, 20)
        Me.txtPayable.TabIndex = 16
        Me.txtPayable.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnNoID)
        Me.GroupBox1.Controls.Add(Me.txtPermission)
        Me.GroupBox1.Controls.Add(Me.txtGrade)
        Me.GroupBox1.Controls.Add(Me.txtStudentType)
        Me.GroupBox1.Controls.Add(Me.txtLastName)
        Me.GroupBox1.Controls.Add(Me.txtFirstName)
        Me.GroupBox1.Controls.Add(Me.cboBarcode)
        Me.GroupBox1.Controls.Add(Me.NbrBarcodeLabel2)
        Me.GroupBox1.Controls.Add(ChrFirstNameLabel)
        Me.GroupBox1.Controls.Add(ChrLastNameLabel)
        Me.GroupBox1.Controls.Add(ChrGradeLabel)
        Me.GroupBox1.Controls.Add(ChrStudentTypeLabel)
        Me.GroupBox1.Controls.Add(ChrPermissionLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 213)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SCAN BARCODE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(11, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Ticket and Go feature is enabled"
        '
        'btnNoID
        '
        Me.btnNoID.BackColor = System.Drawing.Color.SteelBlue
        Me.btnNoID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoID.ForeColor = System.Drawing.Color.White
        Me.btnNoID.Location = New System.Drawing.Point(14, 19)
        Me.btnNoID.Name = "btnNoID"
        Me.btnNoID.Size = New System.Drawing.Size(58, 21)
        Me.btnNoID.TabIndex = 32
        Me.btnNoID.TabStop = False
        Me.btnNoID.Text = "Guest ID"
        Me.btnNoID.UseVisualStyleBackColor = False
        '
        'txtPermission
        '
        Me.txtPermission.BackColor = System.Drawing.Color.PowderBlue
        Me.txtPermission.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPermission.ForeColor = System.Drawing.Color.Black
        Me.txtPermission.Location = New System.Drawing.Point(150, 146)
        Me.txtPermission.Name = "txtPermission"
        Me.txtPermission.ReadOnly = True
        Me.txtPermission.Size = New System.Drawing.Size(38, 20)
        Me.txtPermission.TabIndex = 31
        Me.txtPermission.TabStop = False
        '
        'txtGrade
        '
        Me.txtGrade.BackColor = System.Drawing.Color.PowderBlue
        Me.txtGrade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrade.ForeColor = System.Drawing.Color.Black
        Me.txtGrade.Location = New System.Drawing.Point(90, 146)
        Me.txtGrade.Name = "txtGrade"
        Me.txtGrade.ReadOnly = True
        Me.txtGrade.Size = New System.Drawing.Size(38, 20)
        Me.txtGrade.TabIndex = 30
        Me.txtGrade.TabStop = False
        '
        'txtStudentType
        '
        Me.txtStudentType.BackColor = System.Drawing.Color.PowderBlue
        Me.txtStudentType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStudentType.ForeColor = System.Drawing.Color.Black
        Me.txtStudentType.Location = New System.Drawing.Point(90, 99)
        Me.txtStudentType.Name = "txtStudentType"
        Me.txtStudentType.ReadOnly = True
        Me.txtStudentType.Size = New System.Drawing.Size(100, 20)
        Me.txtStudentType.TabIndex = 29
        Me.txtStudentType.TabStop = False
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.Color.PowderBlue
        Me.txtLastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLastName.ForeColor = System.Drawing.Color.Black
        Me.txtLastName.Location = New System.Drawing.Point(90, 73)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ReadOnly = True
        Me.txtLastName.Size = New System.Drawing.Size(100, 20)
        Me.txtLastName.TabIndex = 28
        Me.txtLastName.TabStop = False
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.Color.PowderBlue
        Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstName.ForeColor = System.Drawing.Color.Black
        Me.txtFirstName.Location = New System.Drawing.Point(90, 47)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(100, 20)
        Me.txtFirstName.TabIndex = 27
        Me.txtFirstName.TabStop = False
        '
        'cboBarcode
        '
        Me.cboBarcode.AllowDrop = True
        Me.cboBarcode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboBarcode.CausesValidation = False
        Me.cboBarcode.FormattingEnabled = True
        Me.cboBarcode.Location = New System.Drawing.Point(91, 19)
        Me.cboBarcode.Name = "cboBarcode"
        Me.cboBarcode.Size = New System.Drawing.Size(99, 21)
        Me.cboBarcode.TabIndex = 23
        '
        'NbrBarcodeLabel2
        '
        Me.NbrBarcodeLabel2.Location = New System.Drawing.Point(234, 33)
        Me.NbrBarcodeLabel2.Name = "NbrBarcodeLabel2"
        Me.NbrBarcodeLabel2.Size = New System.Drawing.Size(100, 23)
        Me.NbrBarcodeLabel2.TabIndex = 22
        '
        'bsTblStudent
        '
        Me.bsTblStudent.DataMember = "tblStudent"
        Me.bsTblStudent.DataSource = Me.TicketDBDataSet
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(2, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 35)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ticketing"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 21)
        '
        'taTblStudent
        '
        Me.taTblStudent.ClearBeforeFill = True
        '
        'lblEventName
        '
        Me.lblEventName.AutoSize = True
        Me.lblEventName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.lblEventName.ForeColor = System.Drawing.Color.Navy
        Me.lblEventName.Location = New System.Drawing.Point(146, 8)
        Me.lblEventName.Name = "lblEventName"
        Me.lblEventName.Size = New System.Drawing.Size(72, 24)
        Me.lblEventName.TabIndex = 3
        Me.lblEventName.Text = "Label3"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(436, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'frmTicketing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(609, 407)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblEventName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTicketing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket Sales"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LngzStuKeyLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPaymentSts As System.Windows.Forms.TextBox
    Friend WithEvents txtPayable As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents msg As System.Windows.Forms.Label
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents NbrBarcodeLabel2 As System.Windows.Forms.Label
    Friend WithEvents cboBarcode As System.Windows.Forms.ComboBox
    Friend WithEvents Fees3 As System.Windows.Forms.TextBox
    Friend WithEvents Fees2 As System.Windows.Forms.TextBox
    Friend WithEvents Fees1 As System.Windows.Forms.TextBox
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents bsTblStudent As System.Windows.Forms.BindingSource
    Friend WithEvents taTblStudent As Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtGrade As System.Windows.Forms.TextBox
    Friend WithEvents txtStudentType As System.Windows.Forms.TextBox
    Friend WithEvents txtPermission As System.Windows.Forms.TextBox
    Friend WithEvents btnSel1 As System.Windows.Forms.Button
    Friend WithEvents btnSel3 As System.Windows.Forms.Button
    Friend WithEvents btnSel2 As System.Windows.Forms.Button
    Friend WithEvents txtFees3Label As System.Windows.Forms.Label
    Friend WithEvents txtFees2Label As System.Windows.Forms.Label
    Friend WithEvents txtFees1Label As System.Windows.Forms.Label
    Friend WithEvents lblEventName As System.Windows.Forms.Label
    Friend WithEvents btnAttendees As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSelect As System.Windows.Forms.Label
    Friend WithEvents btnNoID As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHost As System.Windows.Forms.Label
    Friend WithEvents tbHostName As System.Windows.Forms.TextBox
    Friend WithEvents cboHost As System.Windows.Forms.ComboBox
End Class
