<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.dsTicketDB = New Tickets.TicketDBDataSet
        Me.bsHelp = New System.Windows.Forms.BindingSource(Me.components)
        Me.taHelp = New Tickets.TicketDBDataSetTableAdapters.tblHelpTableAdapter
        Me.HelpKeyTextBox = New System.Windows.Forms.TextBox
        Me.HeaderTextBox = New System.Windows.Forms.TextBox
        Me.DetailTextBox = New System.Windows.Forms.TextBox
        CType(Me.dsTicketDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(1, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Help!"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(243, 403)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(12, 403)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ticketing 4 Schools"
        '
        'dsTicketDB
        '
        Me.dsTicketDB.DataSetName = "TicketDBDataSet"
        Me.dsTicketDB.EnforceConstraints = False
        Me.dsTicketDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsHelp
        '
        Me.bsHelp.DataMember = "tblHelp"
        Me.bsHelp.DataSource = Me.dsTicketDB
        '
        'taHelp
        '
        Me.taHelp.ClearBeforeFill = True
        '
        'HelpKeyTextBox
        '
        Me.HelpKeyTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.HelpKeyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HelpKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHelp, "HelpKey", True))
        Me.HelpKeyTextBox.ForeColor = System.Drawing.Color.Gainsboro
        Me.HelpKeyTextBox.Location = New System.Drawing.Point(120, 159)
        Me.HelpKeyTextBox.Name = "HelpKeyTextBox"
        Me.HelpKeyTextBox.ReadOnly = True
        Me.HelpKeyTextBox.Size = New System.Drawing.Size(36, 13)
        Me.HelpKeyTextBox.TabIndex = 6
        Me.HelpKeyTextBox.TabStop = False
        '
        'HeaderTextBox
        '
        Me.HeaderTextBox.BackColor = System.Drawing.Color.White
        Me.HeaderTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHelp, "Header", True))
        Me.HeaderTextBox.Location = New System.Drawing.Point(73, 11)
        Me.HeaderTextBox.Name = "HeaderTextBox"
        Me.HeaderTextBox.ReadOnly = True
        Me.HeaderTextBox.Size = New System.Drawing.Size(245, 20)
        Me.HeaderTextBox.TabIndex = 7
        Me.HeaderTextBox.TabStop = False
        '
        'DetailTextBox
        '
        Me.DetailTextBox.BackColor = System.Drawing.Color.White
        Me.DetailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsHelp, "Detail", True))
        Me.DetailTextBox.Location = New System.Drawing.Point(7, 37)
        Me.DetailTextBox.Multiline = True
        Me.DetailTextBox.Name = "DetailTextBox"
        Me.DetailTextBox.ReadOnly = True
        Me.DetailTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DetailTextBox.Size = New System.Drawing.Size(311, 354)
        Me.DetailTextBox.TabIndex = 9
        Me.DetailTextBox.TabStop = False
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(325, 437)
        Me.Controls.Add(Me.DetailTextBox)
        Me.Controls.Add(Me.HeaderTextBox)
        Me.Controls.Add(Me.HelpKeyTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dsTicketDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dsTicketDB As Tickets.TicketDBDataSet
    Friend WithEvents bsHelp As System.Windows.Forms.BindingSource
    Friend WithEvents taHelp As Tickets.TicketDBDataSetTableAdapters.tblHelpTableAdapter
    Friend WithEvents HelpKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailTextBox As System.Windows.Forms.TextBox
End Class
