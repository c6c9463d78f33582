<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.btnOkay = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtPwd = New System.Windows.Forms.TextBox
        Me.cboUser = New System.Windows.Forms.ComboBox
        Me.bsUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTickets = New Tickets.TicketDBDataSet
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.taUsers = New Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter
        CType(Me.bsUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOkay.Location = New System.Drawing.Point(128, 196)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(50, 25)
        Me.btnOkay.TabIndex = 2
        Me.btnOkay.Text = "OK"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.Location = New System.Drawing.Point(194, 196)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtPwd
        '
        Me.txtPwd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPwd.Location = New System.Drawing.Point(128, 156)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Size = New System.Drawing.Size(116, 20)
        Me.txtPwd.TabIndex = 1
        '
        'cboUser
        '
        Me.cboUser.AllowDrop = True
        Me.cboUser.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboUser.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cboUser.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.bsUsers, "chrUserName", True))
        Me.cboUser.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bsUsers, "chrUserName", True))
        Me.cboUser.DisplayMember = "chrUserName"
        Me.cboUser.FormattingEnabled = True
        Me.cboUser.Location = New System.Drawing.Point(128, 129)
        Me.cboUser.Name = "cboUser"
        Me.cboUser.Size = New System.Drawing.Size(116, 21)
        Me.cboUser.TabIndex = 0
        Me.cboUser.ValueMember = "chrUserName"
        '
        'bsUsers
        '
        Me.bsUsers.DataMember = "tblUsers"
        Me.bsUsers.DataSource = Me.dsTickets
        '
        'dsTickets
        '
        Me.dsTickets.DataSetName = "TicketDBDataSet"
        Me.dsTickets.EnforceConstraints = False
        Me.dsTickets.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(62, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "User Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(69, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Password"
        '
        'taUsers
        '
        Me.taUsers.ClearBeforeFill = True
        '
        'frmLogin
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(549, 368)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboUser)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.txtPwd)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.bsUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTickets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOkay As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents cboUser As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dsTickets As Tickets.TicketDBDataSet
    Friend WithEvents bsUsers As System.Windows.Forms.BindingSource
    Friend WithEvents taUsers As Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter
End Class
