<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ins1Welcome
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ins1Welcome))
    Me.lblHeader = New System.Windows.Forms.Label()
    Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
    Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.btnBack = New System.Windows.Forms.Button()
    Me.btnNext = New System.Windows.Forms.Button()
    Me.lblInstall = New System.Windows.Forms.Label()
    Me.FlowLayoutPanel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'lblHeader
    '
    Me.lblHeader.AutoSize = True
    Me.lblHeader.BackColor = System.Drawing.Color.Transparent
    Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHeader.ForeColor = System.Drawing.Color.Yellow
    Me.lblHeader.Location = New System.Drawing.Point(55, 82)
    Me.lblHeader.Name = "lblHeader"
    Me.lblHeader.Size = New System.Drawing.Size(112, 20)
    Me.lblHeader.TabIndex = 2
    Me.lblHeader.Text = "Welcome . . ."
    '
    'RichTextBox1
    '
    Me.RichTextBox1.BackColor = System.Drawing.Color.Black
    Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RichTextBox1.ForeColor = System.Drawing.Color.White
    Me.RichTextBox1.Location = New System.Drawing.Point(59, 113)
    Me.RichTextBox1.Name = "RichTextBox1"
    Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
    Me.RichTextBox1.Size = New System.Drawing.Size(435, 143)
    Me.RichTextBox1.TabIndex = 3
    Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
    '
    'FlowLayoutPanel1
    '
    Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
    Me.FlowLayoutPanel1.Controls.Add(Me.btnCancel)
    Me.FlowLayoutPanel1.Controls.Add(Me.btnBack)
    Me.FlowLayoutPanel1.Controls.Add(Me.btnNext)
    Me.FlowLayoutPanel1.Location = New System.Drawing.Point(230, 276)
    Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
    Me.FlowLayoutPanel1.Size = New System.Drawing.Size(256, 33)
    Me.FlowLayoutPanel1.TabIndex = 4
    '
    'btnCancel
    '
    Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btnCancel.ForeColor = System.Drawing.Color.Black
    Me.btnCancel.Location = New System.Drawing.Point(3, 3)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(75, 25)
    Me.btnCancel.TabIndex = 3
    Me.btnCancel.Text = "&Cancel"
    Me.btnCancel.UseVisualStyleBackColor = False
    '
    'btnBack
    '
    Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btnBack.ForeColor = System.Drawing.Color.Black
    Me.btnBack.Location = New System.Drawing.Point(84, 3)
    Me.btnBack.Name = "btnBack"
    Me.btnBack.Size = New System.Drawing.Size(75, 25)
    Me.btnBack.TabIndex = 1
    Me.btnBack.Text = "< &Back"
    Me.btnBack.UseVisualStyleBackColor = False
    '
    'btnNext
    '
    Me.btnNext.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btnNext.ForeColor = System.Drawing.Color.Black
    Me.btnNext.Location = New System.Drawing.Point(165, 3)
    Me.btnNext.Name = "btnNext"
    Me.btnNext.Size = New System.Drawing.Size(75, 25)
    Me.btnNext.TabIndex = 0
    Me.btnNext.Text = "&Next >"
    Me.btnNext.UseVisualStyleBackColor = False
    '
    'lblInstall
    '
    Me.lblInstall.AutoSize = True
    Me.lblInstall.BackColor = System.Drawing.Color.Transparent
    Me.lblInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblInstall.ForeColor = System.Drawing.Color.Yellow
    Me.lblInstall.Location = New System.Drawing.Point(12, 319)
    Me.lblInstall.Name = "lblInstall"
    Me.lblInstall.Size = New System.Drawing.Size(139, 29)
    Me.lblInstall.TabIndex = 5
    Me.lblInstall.Text = "Installation"
    '
    'ins1Welcome
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = New System.Drawing.Size(555, 369)
    Me.ControlBox = False
    Me.Controls.Add(Me.lblInstall)
    Me.Controls.Add(Me.FlowLayoutPanel1)
    Me.Controls.Add(Me.RichTextBox1)
    Me.Controls.Add(Me.lblHeader)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "ins1Welcome"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.FlowLayoutPanel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents lblHeader As System.Windows.Forms.Label
  Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
  Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
  Friend WithEvents btnCancel As System.Windows.Forms.Button
  Friend WithEvents btnNext As System.Windows.Forms.Button
  Friend WithEvents lblInstall As System.Windows.Forms.Label
  Friend WithEvents btnBack As System.Windows.Forms.Button

End Class
