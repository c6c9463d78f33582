<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZZZ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZZZ))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnBack = New System.Windows.Forms.Button
        Me.cboRunMode = New System.Windows.Forms.ComboBox
        Me.cboEULA = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblPgmMode = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbFirstTime = New System.Windows.Forms.CheckBox
        Me.cbRegistered = New System.Windows.Forms.CheckBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboClearUser = New System.Windows.Forms.ComboBox
        Me.cboClearMac = New System.Windows.Forms.ComboBox
        Me.cboClearRegNo = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboClearSchool = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnEdtHelp = New System.Windows.Forms.Button
        Me.cboMode = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(25, 23)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(145, 150)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBack.Location = New System.Drawing.Point(25, 301)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(90, 25)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "< &Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'cboRunMode
        '
        Me.cboRunMode.FormattingEnabled = True
        Me.cboRunMode.Items.AddRange(New Object() {"Install", "Run"})
        Me.cboRunMode.Location = New System.Drawing.Point(271, 20)
        Me.cboRunMode.Name = "cboRunMode"
        Me.cboRunMode.Size = New System.Drawing.Size(109, 21)
        Me.cboRunMode.TabIndex = 1
        '
        'cboEULA
        '
        Me.cboEULA.FormattingEnabled = True
        Me.cboEULA.Items.AddRange(New Object() {"Disagree", "Agree"})
        Me.cboEULA.Location = New System.Drawing.Point(271, 47)
        Me.cboEULA.Name = "cboEULA"
        Me.cboEULA.Size = New System.Drawing.Size(109, 21)
        Me.cboEULA.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(190, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "First Time:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Run Mode:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "EULA:"
        '
        'lblPgmMode
        '
        Me.lblPgmMode.AutoSize = True
        Me.lblPgmMode.Location = New System.Drawing.Point(190, 129)
        Me.lblPgmMode.Name = "lblPgmMode"
        Me.lblPgmMode.Size = New System.Drawing.Size(37, 13)
        Me.lblPgmMode.TabIndex = 14
        Me.lblPgmMode.Text = "Mode:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Registered:"
        '
        'cbFirstTime
        '
        Me.cbFirstTime.AutoSize = True
        Me.cbFirstTime.Location = New System.Drawing.Point(271, 77)
        Me.cbFirstTime.Name = "cbFirstTime"
        Me.cbFirstTime.Size = New System.Drawing.Size(15, 14)
        Me.cbFirstTime.TabIndex = 3
        Me.cbFirstTime.UseVisualStyleBackColor = True
        '
        'cbRegistered
        '
        Me.cbRegistered.AutoSize = True
        Me.cbRegistered.Location = New System.Drawing.Point(271, 104)
        Me.cbRegistered.Name = "cbRegistered"
        Me.cbRegistered.Size = New System.Drawing.Size(15, 14)
        Me.cbRegistered.TabIndex = 4
        Me.cbRegistered.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.Location = New System.Drawing.Point(193, 301)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(187, 25)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Commit Changes"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(190, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Clear Username:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(190, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Clear Mac Address:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(190, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Clear Reg. Number:"
        '
        'cboClearUser
        '
        Me.cboClearUser.FormattingEnabled = True
        Me.cboClearUser.Items.AddRange(New Object() {"", "No", "Yes"})
        Me.cboClearUser.Location = New System.Drawing.Point(319, 213)
        Me.cboClearUser.Name = "cboClearUser"
        Me.cboClearUser.Size = New System.Drawing.Size(61, 21)
        Me.cboClearUser.TabIndex = 6
        '
        'cboClearMac
        '
        Me.cboClearMac.FormattingEnabled = True
        Me.cboClearMac.Items.AddRange(New Object() {"", "No", "Yes"})
        Me.cboClearMac.Location = New System.Drawing.Point(319, 240)
        Me.cboClearMac.Name = "cboClearMac"
        Me.cboClearMac.Size = New System.Drawing.Size(61, 21)
        Me.cboClearMac.TabIndex = 7
        '
        'cboClearRegNo
        '
        Me.cboClearRegNo.FormattingEnabled = True
        Me.cboClearRegNo.Items.AddRange(New Object() {"", "No ", "Yes"})
        Me.cboClearRegNo.Location = New System.Drawing.Point(319, 267)
        Me.cboClearRegNo.Name = "cboClearRegNo"
        Me.cboClearRegNo.Size = New System.Drawing.Size(61, 21)
        Me.cboClearRegNo.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(290, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "(Initial Logon box)"
        '
        'cboClearSchool
        '
        Me.cboClearSchool.FormattingEnabled = True
        Me.cboClearSchool.Items.AddRange(New Object() {"", "No", "Yes"})
        Me.cboClearSchool.Location = New System.Drawing.Point(319, 186)
        Me.cboClearSchool.Name = "cboClearSchool"
        Me.cboClearSchool.Size = New System.Drawing.Size(61, 21)
        Me.cboClearSchool.TabIndex = 27
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(190, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Clear School:"
        '
        'btnEdtHelp
        '
        Me.btnEdtHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEdtHelp.Location = New System.Drawing.Point(26, 270)
        Me.btnEdtHelp.Name = "btnEdtHelp"
        Me.btnEdtHelp.Size = New System.Drawing.Size(89, 25)
        Me.btnEdtHelp.TabIndex = 31
        Me.btnEdtHelp.Text = "Edit Help"
        Me.btnEdtHelp.UseVisualStyleBackColor = False
        '
        'cboMode
        '
        Me.cboMode.FormattingEnabled = True
        Me.cboMode.Items.AddRange(New Object() {"NEW", "DEMO", "PO", "FULL", "NULL"})
        Me.cboMode.Location = New System.Drawing.Point(271, 126)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(109, 21)
        Me.cboMode.TabIndex = 5
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(271, 155)
        Me.DateTimePicker1.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(109, 20)
        Me.DateTimePicker1.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Install Date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(26, 240)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(89, 25)
        Me.btnRefresh.TabIndex = 35
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(381, 154)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.Red
        Me.btnReset.Location = New System.Drawing.Point(26, 211)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(89, 24)
        Me.btnReset.TabIndex = 37
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'frmZZZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(416, 345)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cboMode)
        Me.Controls.Add(Me.btnEdtHelp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboClearSchool)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboClearRegNo)
        Me.Controls.Add(Me.cboClearMac)
        Me.Controls.Add(Me.cboClearUser)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.cbRegistered)
        Me.Controls.Add(Me.cbFirstTime)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblPgmMode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboEULA)
        Me.Controls.Add(Me.cboRunMode)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmZZZ"
        Me.Text = "Developer panel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents cboRunMode As System.Windows.Forms.ComboBox
    Friend WithEvents cboEULA As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPgmMode As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbFirstTime As System.Windows.Forms.CheckBox
    Friend WithEvents cbRegistered As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboClearUser As System.Windows.Forms.ComboBox
    Friend WithEvents cboClearMac As System.Windows.Forms.ComboBox
    Friend WithEvents cboClearRegNo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboClearSchool As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnEdtHelp As System.Windows.Forms.Button
    Friend WithEvents cboMode As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
