<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInitLogin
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
        Me.components = New System.ComponentModel.Container()
        Dim ChrUserNameLabel As System.Windows.Forms.Label
        Dim ChrPasswordLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dsTickets = New Tickets.TicketDBDataSet()
        Me.TblUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblUsersTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter()
        Me.ChrUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.ChrPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnOkay = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        ChrUserNameLabel = New System.Windows.Forms.Label()
        ChrPasswordLabel = New System.Windows.Forms.Label()
        CType(Me.dsTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChrUserNameLabel
        '
        ChrUserNameLabel.AutoSize = True
        ChrUserNameLabel.Location = New System.Drawing.Point(9, 31)
        ChrUserNameLabel.Name = "ChrUserNameLabel"
        ChrUserNameLabel.Size = New System.Drawing.Size(63, 13)
        ChrUserNameLabel.TabIndex = 2
        ChrUserNameLabel.Text = "User Name:"
        '
        'ChrPasswordLabel
        '
        ChrPasswordLabel.AutoSize = True
        ChrPasswordLabel.Location = New System.Drawing.Point(9, 57)
        ChrPasswordLabel.Name = "ChrPasswordLabel"
        ChrPasswordLabel.Size = New System.Drawing.Size(56, 13)
        ChrPasswordLabel.TabIndex = 4
        ChrPasswordLabel.Text = "Password:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Create User Profile"
        '
        'dsTickets
        '
        Me.dsTickets.DataSetName = "TicketDBDataSet"
        Me.dsTickets.EnforceConstraints = False
        Me.dsTickets.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblUsersBindingSource
        '
        Me.TblUsersBindingSource.DataMember = "tblUsers"
        Me.TblUsersBindingSource.DataSource = Me.dsTickets
        '
        'TblUsersTableAdapter
        '
        Me.TblUsersTableAdapter.ClearBeforeFill = True
        '
        'ChrUserNameTextBox
        '
        Me.ChrUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "chrUserName", True))
        Me.ChrUserNameTextBox.Location = New System.Drawing.Point(96, 28)
        Me.ChrUserNameTextBox.Name = "ChrUserNameTextBox"
        Me.ChrUserNameTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ChrUserNameTextBox.TabIndex = 0
        '
        'ChrPasswordTextBox
        '
        Me.ChrPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "chrPassword", True))
        Me.ChrPasswordTextBox.Location = New System.Drawing.Point(96, 54)
        Me.ChrPasswordTextBox.Name = "ChrPasswordTextBox"
        Me.ChrPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ChrPasswordTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ChrPasswordTextBox.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(ChrUserNameLabel)
        Me.Panel1.Controls.Add(Me.ChrUserNameTextBox)
        Me.Panel1.Controls.Add(ChrPasswordLabel)
        Me.Panel1.Controls.Add(Me.ChrPasswordTextBox)
        Me.Panel1.Location = New System.Drawing.Point(3, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(219, 122)
        Me.Panel1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Do not disclose it to others"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "You may change your password  later"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Choose a User Name and Password"
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOkay.Location = New System.Drawing.Point(128, 167)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(75, 25)
        Me.btnOkay.TabIndex = 2
        Me.btnOkay.Text = "OK"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.Location = New System.Drawing.Point(47, 167)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmInitLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(226, 204)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInitLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmInitLogin"
        CType(Me.dsTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dsTickets As Tickets.TicketDBDataSet
    Friend WithEvents TblUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblUsersTableAdapter As Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter
    Friend WithEvents ChrUserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChrPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOkay As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
