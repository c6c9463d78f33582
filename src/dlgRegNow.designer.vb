<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgRegNow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgRegNow))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbDays = New System.Windows.Forms.TextBox()
        Me.btnDemo = New System.Windows.Forms.Button()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 8)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(320, 105)
        Me.RichTextBox1.TabIndex = 12
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Days left: "
        '
        'tbDays
        '
        Me.tbDays.BackColor = System.Drawing.Color.White
        Me.tbDays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDays.Location = New System.Drawing.Point(65, 122)
        Me.tbDays.Name = "tbDays"
        Me.tbDays.ReadOnly = True
        Me.tbDays.Size = New System.Drawing.Size(21, 20)
        Me.tbDays.TabIndex = 30
        Me.tbDays.TabStop = False
        '
        'btnDemo
        '
        Me.btnDemo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDemo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDemo.Location = New System.Drawing.Point(261, 122)
        Me.btnDemo.Name = "btnDemo"
        Me.btnDemo.Size = New System.Drawing.Size(67, 23)
        Me.btnDemo.TabIndex = 36
        Me.btnDemo.Text = "Demo"
        '
        'btnRegister
        '
        Me.btnRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRegister.Location = New System.Drawing.Point(187, 122)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(67, 23)
        Me.btnRegister.TabIndex = 35
        Me.btnRegister.Text = "Register"
        '
        'btnPurchase
        '
        Me.btnPurchase.Location = New System.Drawing.Point(112, 122)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(67, 23)
        Me.btnPurchase.TabIndex = 34
        Me.btnPurchase.Text = "Purchase"
        Me.btnPurchase.UseVisualStyleBackColor = True
        '
        'dlgRegNow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 160)
        Me.Controls.Add(Me.btnDemo)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.btnPurchase)
        Me.Controls.Add(Me.tbDays)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgRegNow"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register today"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbDays As System.Windows.Forms.TextBox
    Friend WithEvents btnDemo As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
End Class
