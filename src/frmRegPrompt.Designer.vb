<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegPrompt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegPrompt))
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hyphen1 = New System.Windows.Forms.Label()
        Me.lblInstall = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOne = New System.Windows.Forms.Button()
        Me.btnTwo = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Reg4 = New System.Windows.Forms.TextBox()
        Me.Reg3 = New System.Windows.Forms.TextBox()
        Me.Reg2 = New System.Windows.Forms.TextBox()
        Me.Reg1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbSchoolName = New System.Windows.Forms.TextBox()
        Me.tbUserName = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.lblAuth = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPurchase
        '
        Me.btnPurchase.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPurchase.ForeColor = System.Drawing.Color.Black
        Me.btnPurchase.Location = New System.Drawing.Point(125, 279)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(75, 25)
        Me.btnPurchase.TabIndex = 38
        Me.btnPurchase.Text = "&Purchase"
        Me.btnPurchase.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(334, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(220, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "-"
        '
        'hyphen1
        '
        Me.hyphen1.AutoSize = True
        Me.hyphen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyphen1.Location = New System.Drawing.Point(277, 221)
        Me.hyphen1.Name = "hyphen1"
        Me.hyphen1.Size = New System.Drawing.Size(11, 13)
        Me.hyphen1.TabIndex = 35
        Me.hyphen1.Text = "-"
        '
        'lblInstall
        '
        Me.lblInstall.AutoSize = True
        Me.lblInstall.BackColor = System.Drawing.Color.Transparent
        Me.lblInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstall.ForeColor = System.Drawing.Color.Yellow
        Me.lblInstall.Location = New System.Drawing.Point(12, 319)
        Me.lblInstall.Name = "lblInstall"
        Me.lblInstall.Size = New System.Drawing.Size(154, 29)
        Me.lblInstall.TabIndex = 34
        Me.lblInstall.Text = "Registration"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnCancel)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOne)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnTwo)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(232, 276)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(254, 33)
        Me.FlowLayoutPanel1.TabIndex = 33
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOne
        '
        Me.btnOne.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOne.ForeColor = System.Drawing.Color.Black
        Me.btnOne.Location = New System.Drawing.Point(84, 3)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(75, 25)
        Me.btnOne.TabIndex = 8
        Me.btnOne.Text = "&Register"
        Me.btnOne.UseVisualStyleBackColor = False
        '
        'btnTwo
        '
        Me.btnTwo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTwo.ForeColor = System.Drawing.Color.Black
        Me.btnTwo.Location = New System.Drawing.Point(165, 3)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(75, 25)
        Me.btnTwo.TabIndex = 7
        Me.btnTwo.Text = "&Continue"
        Me.btnTwo.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(56, 241)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(382, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "(You will have the Reg. number in an email from when you made your purchase)"
        '
        'Reg4
        '
        Me.Reg4.BackColor = System.Drawing.Color.White
        Me.Reg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reg4.Location = New System.Drawing.Point(347, 218)
        Me.Reg4.Name = "Reg4"
        Me.Reg4.Size = New System.Drawing.Size(45, 20)
        Me.Reg4.TabIndex = 28
        '
        'Reg3
        '
        Me.Reg3.BackColor = System.Drawing.Color.White
        Me.Reg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reg3.Location = New System.Drawing.Point(290, 218)
        Me.Reg3.Name = "Reg3"
        Me.Reg3.Size = New System.Drawing.Size(45, 20)
        Me.Reg3.TabIndex = 27
        '
        'Reg2
        '
        Me.Reg2.BackColor = System.Drawing.Color.White
        Me.Reg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reg2.Location = New System.Drawing.Point(232, 218)
        Me.Reg2.Name = "Reg2"
        Me.Reg2.Size = New System.Drawing.Size(45, 20)
        Me.Reg2.TabIndex = 25
        '
        'Reg1
        '
        Me.Reg1.BackColor = System.Drawing.Color.White
        Me.Reg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Reg1.Location = New System.Drawing.Point(173, 218)
        Me.Reg1.Name = "Reg1"
        Me.Reg1.Size = New System.Drawing.Size(45, 20)
        Me.Reg1.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(56, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Registration Number:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(56, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Your School Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(56, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Your Name:"
        '
        'tbSchoolName
        '
        Me.tbSchoolName.BackColor = System.Drawing.Color.White
        Me.tbSchoolName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSchoolName.Location = New System.Drawing.Point(173, 192)
        Me.tbSchoolName.Name = "tbSchoolName"
        Me.tbSchoolName.Size = New System.Drawing.Size(218, 20)
        Me.tbSchoolName.TabIndex = 22
        '
        'tbUserName
        '
        Me.tbUserName.BackColor = System.Drawing.Color.White
        Me.tbUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbUserName.Location = New System.Drawing.Point(173, 166)
        Me.tbUserName.Name = "tbUserName"
        Me.tbUserName.Size = New System.Drawing.Size(218, 20)
        Me.tbUserName.TabIndex = 21
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(59, 111)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(437, 55)
        Me.RichTextBox1.TabIndex = 26
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = "Please register your software now." & Global.Microsoft.VisualBasic.ChrW(10) & "The application will run in a reduced Demo Mode until it is register" & _
            "ed." & Global.Microsoft.VisualBasic.ChrW(10) & "You will need a connection to the Internet to register." & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Yellow
        Me.lblHeader.Location = New System.Drawing.Point(55, 82)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(114, 20)
        Me.lblHeader.TabIndex = 24
        Me.lblHeader.Text = "Register now"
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
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(59, 279)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 25)
        Me.btnHelp.TabIndex = 84
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'lblAuth
        '
        Me.lblAuth.AutoSize = True
        Me.lblAuth.ForeColor = System.Drawing.Color.White
        Me.lblAuth.Location = New System.Drawing.Point(397, 220)
        Me.lblAuth.Name = "lblAuth"
        Me.lblAuth.Size = New System.Drawing.Size(111, 13)
        Me.lblAuth.TabIndex = 85
        Me.lblAuth.Text = "<= Authorization Code"
        Me.lblAuth.Visible = False
        '
        'frmRegPrompt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(555, 369)
        Me.Controls.Add(Me.lblAuth)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.hyphen1)
        Me.Controls.Add(Me.lblInstall)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Reg4)
        Me.Controls.Add(Me.Reg3)
        Me.Controls.Add(Me.Reg2)
        Me.Controls.Add(Me.Reg1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbSchoolName)
        Me.Controls.Add(Me.tbUserName)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.lblHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRegPrompt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRegPrompt"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents hyphen1 As System.Windows.Forms.Label
    Friend WithEvents lblInstall As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOne As System.Windows.Forms.Button
    Friend WithEvents btnTwo As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Reg4 As System.Windows.Forms.TextBox
    Friend WithEvents Reg3 As System.Windows.Forms.TextBox
    Friend WithEvents Reg2 As System.Windows.Forms.TextBox
    Friend WithEvents Reg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbSchoolName As System.Windows.Forms.TextBox
    Friend WithEvents tbUserName As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblAuth As System.Windows.Forms.Label
End Class
