<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddStu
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
        Dim ChrSchoolYearLabel As System.Windows.Forms.Label
        Dim ChrFirstNameLabel As System.Windows.Forms.Label
        Dim ChrLastNameLabel As System.Windows.Forms.Label
        Dim ChrStudentTypeLabel As System.Windows.Forms.Label
        Dim ChrGradeLabel As System.Windows.Forms.Label
        Dim ChrPermissionLabel As System.Windows.Forms.Label
        Dim NbrBarcodeLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddStu))
        Me.dsTicketDB = New Tickets.TicketDBDataSet
        Me.bsTblStudent = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblStudent = New Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbBarcode = New System.Windows.Forms.TextBox
        Me.ChrSchoolYearComboBox = New System.Windows.Forms.ComboBox
        Me.tbFirstName = New System.Windows.Forms.TextBox
        Me.tbLastName = New System.Windows.Forms.TextBox
        Me.ChrStudentTypeComboBox = New System.Windows.Forms.ComboBox
        Me.cboGrade = New System.Windows.Forms.ComboBox
        Me.ChrPermissionComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOkay = New System.Windows.Forms.Button
        ChrSchoolYearLabel = New System.Windows.Forms.Label
        ChrFirstNameLabel = New System.Windows.Forms.Label
        ChrLastNameLabel = New System.Windows.Forms.Label
        ChrStudentTypeLabel = New System.Windows.Forms.Label
        ChrGradeLabel = New System.Windows.Forms.Label
        ChrPermissionLabel = New System.Windows.Forms.Label
        NbrBarcodeLabel1 = New System.Windows.Forms.Label
        CType(Me.dsTicketDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChrSchoolYearLabel
        '
        ChrSchoolYearLabel.AutoSize = True
        ChrSchoolYearLabel.Location = New System.Drawing.Point(11, 17)
        ChrSchoolYearLabel.Name = "ChrSchoolYearLabel"
        ChrSchoolYearLabel.Size = New System.Drawing.Size(68, 13)
        ChrSchoolYearLabel.TabIndex = 25
        ChrSchoolYearLabel.Text = "School Year:"
        '
        'ChrFirstNameLabel
        '
        ChrFirstNameLabel.AutoSize = True
        ChrFirstNameLabel.Location = New System.Drawing.Point(11, 71)
        ChrFirstNameLabel.Name = "ChrFirstNameLabel"
        ChrFirstNameLabel.Size = New System.Drawing.Size(60, 13)
        ChrFirstNameLabel.TabIndex = 29
        ChrFirstNameLabel.Text = "First Name:"
        '
        'ChrLastNameLabel
        '
        ChrLastNameLabel.AutoSize = True
        ChrLastNameLabel.Location = New System.Drawing.Point(11, 97)
        ChrLastNameLabel.Name = "ChrLastNameLabel"
        ChrLastNameLabel.Size = New System.Drawing.Size(61, 13)
        ChrLastNameLabel.TabIndex = 31
        ChrLastNameLabel.Text = "Last Name:"
        '
        'ChrStudentTypeLabel
        '
        ChrStudentTypeLabel.AutoSize = True
        ChrStudentTypeLabel.Location = New System.Drawing.Point(11, 150)
        ChrStudentTypeLabel.Name = "ChrStudentTypeLabel"
        ChrStudentTypeLabel.Size = New System.Drawing.Size(74, 13)
        ChrStudentTypeLabel.TabIndex = 33
        ChrStudentTypeLabel.Text = "Student Type:"
        '
        'ChrGradeLabel
        '
        ChrGradeLabel.AutoSize = True
        ChrGradeLabel.Location = New System.Drawing.Point(11, 123)
        ChrGradeLabel.Name = "ChrGradeLabel"
        ChrGradeLabel.Size = New System.Drawing.Size(39, 13)
        ChrGradeLabel.TabIndex = 35
        ChrGradeLabel.Text = "Grade:"
        '
        'ChrPermissionLabel
        '
        ChrPermissionLabel.AutoSize = True
        ChrPermissionLabel.Location = New System.Drawing.Point(11, 177)
        ChrPermissionLabel.Name = "ChrPermissionLabel"
        ChrPermissionLabel.Size = New System.Drawing.Size(60, 13)
        ChrPermissionLabel.TabIndex = 37
        ChrPermissionLabel.Text = "Permission:"
        '
        'NbrBarcodeLabel1
        '
        NbrBarcodeLabel1.AutoSize = True
        NbrBarcodeLabel1.Location = New System.Drawing.Point(11, 47)
        NbrBarcodeLabel1.Name = "NbrBarcodeLabel1"
        NbrBarcodeLabel1.Size = New System.Drawing.Size(50, 13)
        NbrBarcodeLabel1.TabIndex = 46
        NbrBarcodeLabel1.Text = "Barcode:"
        '
        'dsTicketDB
        '
        Me.dsTicketDB.DataSetName = "TicketDBDataSet"
        Me.dsTicketDB.EnforceConstraints = False
        Me.dsTicketDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTblStudent
        '
        Me.bsTblStudent.DataMember = "tblStudent"
        Me.bsTblStudent.DataSource = Me.dsTicketDB
        '
        'taTblStudent
        '
        Me.taTblStudent.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.Location = New System.Drawing.Point(127, 282)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(NbrBarcodeLabel1)
        Me.Panel1.Controls.Add(Me.tbBarcode)
        Me.Panel1.Controls.Add(ChrSchoolYearLabel)
        Me.Panel1.Controls.Add(Me.ChrSchoolYearComboBox)
        Me.Panel1.Controls.Add(ChrFirstNameLabel)
        Me.Panel1.Controls.Add(Me.tbFirstName)
        Me.Panel1.Controls.Add(ChrLastNameLabel)
        Me.Panel1.Controls.Add(Me.tbLastName)
        Me.Panel1.Controls.Add(ChrStudentTypeLabel)
        Me.Panel1.Controls.Add(Me.ChrStudentTypeComboBox)
        Me.Panel1.Controls.Add(ChrGradeLabel)
        Me.Panel1.Controls.Add(Me.cboGrade)
        Me.Panel1.Controls.Add(ChrPermissionLabel)
        Me.Panel1.Controls.Add(Me.ChrPermissionComboBox)
        Me.Panel1.Location = New System.Drawing.Point(9, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(306, 220)
        Me.Panel1.TabIndex = 24
        '
        'tbBarcode
        '
        Me.tbBarcode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "nbrBarcode", True))
        Me.tbBarcode.Location = New System.Drawing.Point(109, 44)
        Me.tbBarcode.Name = "tbBarcode"
        Me.tbBarcode.Size = New System.Drawing.Size(100, 20)
        Me.tbBarcode.TabIndex = 0
        Me.tbBarcode.TabStop = False
        '
        'ChrSchoolYearComboBox
        '
        Me.ChrSchoolYearComboBox.BackColor = System.Drawing.SystemColors.Control
        Me.ChrSchoolYearComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrSchoolYear", True))
        Me.ChrSchoolYearComboBox.Enabled = False
        Me.ChrSchoolYearComboBox.FormattingEnabled = True
        Me.ChrSchoolYearComboBox.Items.AddRange(New Object() {"2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.ChrSchoolYearComboBox.Location = New System.Drawing.Point(109, 14)
        Me.ChrSchoolYearComboBox.Name = "ChrSchoolYearComboBox"
        Me.ChrSchoolYearComboBox.Size = New System.Drawing.Size(100, 21)
        Me.ChrSchoolYearComboBox.TabIndex = 26
        Me.ChrSchoolYearComboBox.TabStop = False
        '
        'tbFirstName
        '
        Me.tbFirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrFirstName", True))
        Me.tbFirstName.Location = New System.Drawing.Point(109, 68)
        Me.tbFirstName.Name = "tbFirstName"
        Me.tbFirstName.Size = New System.Drawing.Size(154, 20)
        Me.tbFirstName.TabIndex = 1
        '
        'tbLastName
        '
        Me.tbLastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrLastName", True))
        Me.tbLastName.Location = New System.Drawing.Point(109, 94)
        Me.tbLastName.Name = "tbLastName"
        Me.tbLastName.Size = New System.Drawing.Size(154, 20)
        Me.tbLastName.TabIndex = 2
        '
        'ChrStudentTypeComboBox
        '
        Me.ChrStudentTypeComboBox.AllowDrop = True
        Me.ChrStudentTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChrStudentTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ChrStudentTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrStudentType", True))
        Me.ChrStudentTypeComboBox.FormattingEnabled = True
        Me.ChrStudentTypeComboBox.Items.AddRange(New Object() {"ASB", "STUDENT", "OTHER"})
        Me.ChrStudentTypeComboBox.Location = New System.Drawing.Point(109, 147)
        Me.ChrStudentTypeComboBox.Name = "ChrStudentTypeComboBox"
        Me.ChrStudentTypeComboBox.Size = New System.Drawing.Size(100, 21)
        Me.ChrStudentTypeComboBox.TabIndex = 4
        '
        'cboGrade
        '
        Me.cboGrade.AllowDrop = True
        Me.cboGrade.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboGrade.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGrade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrGrade", True))
        Me.cboGrade.FormattingEnabled = True
        Me.cboGrade.Items.AddRange(New Object() {"6", "7", "8", "9", "10", "11", "12"})
        Me.cboGrade.Location = New System.Drawing.Point(109, 120)
        Me.cboGrade.Name = "cboGrade"
        Me.cboGrade.Size = New System.Drawing.Size(60, 21)
        Me.cboGrade.TabIndex = 3
        '
        'ChrPermissionComboBox
        '
        Me.ChrPermissionComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChrPermissionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTblStudent, "chrPermission", True))
        Me.ChrPermissionComboBox.FormattingEnabled = True
        Me.ChrPermissionComboBox.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.ChrPermissionComboBox.Location = New System.Drawing.Point(109, 174)
        Me.ChrPermissionComboBox.Name = "ChrPermissionComboBox"
        Me.ChrPermissionComboBox.Size = New System.Drawing.Size(60, 21)
        Me.ChrPermissionComboBox.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 35)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Add Student"
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.Control
        Me.btnOkay.Location = New System.Drawing.Point(208, 282)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(75, 25)
        Me.btnOkay.TabIndex = 6
        Me.btnOkay.Text = "OK"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'frmAddStu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(326, 336)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddStu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "School name"
        CType(Me.dsTicketDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblStudent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsTicketDB As Tickets.TicketDBDataSet
    Friend WithEvents bsTblStudent As System.Windows.Forms.BindingSource
    Friend WithEvents taTblStudent As Tickets.TicketDBDataSetTableAdapters.tblStudentTableAdapter
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tbBarcode As System.Windows.Forms.TextBox
    Friend WithEvents ChrSchoolYearComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents tbFirstName As System.Windows.Forms.TextBox
    Friend WithEvents tbLastName As System.Windows.Forms.TextBox
    Friend WithEvents ChrStudentTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents cboGrade As System.Windows.Forms.ComboBox
    Friend WithEvents ChrPermissionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOkay As System.Windows.Forms.Button
End Class
