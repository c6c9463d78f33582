<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelpEdit))
        Me.HelpKeyLabel = New System.Windows.Forms.Label
        Me.HeaderLabel = New System.Windows.Forms.Label
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TicketDBDataSet = New Tickets.TicketDBDataSet
        Me.TblHelpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblHelpTableAdapter = New Tickets.TicketDBDataSetTableAdapters.tblHelpTableAdapter
        Me.TblHelpBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblHelpBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.HelpKeyTextBox = New System.Windows.Forms.TextBox
        Me.HeaderTextBox = New System.Windows.Forms.TextBox
        Me.DetailTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblHelpBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblHelpBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'HelpKeyLabel
        '
        Me.HelpKeyLabel.AutoSize = True
        Me.HelpKeyLabel.Location = New System.Drawing.Point(12, 40)
        Me.HelpKeyLabel.Name = "HelpKeyLabel"
        Me.HelpKeyLabel.Size = New System.Drawing.Size(53, 13)
        Me.HelpKeyLabel.TabIndex = 1
        Me.HelpKeyLabel.Text = "Help Key:"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 72)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(45, 13)
        Me.HeaderLabel.TabIndex = 3
        Me.HeaderLabel.Text = "Header:"
        '
        'DetailLabel
        '
        Me.DetailLabel.AutoSize = True
        Me.DetailLabel.Location = New System.Drawing.Point(12, 98)
        Me.DetailLabel.Name = "DetailLabel"
        Me.DetailLabel.Size = New System.Drawing.Size(37, 13)
        Me.DetailLabel.TabIndex = 5
        Me.DetailLabel.Text = "Detail:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(308, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Okay"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TicketDBDataSet
        '
        Me.TicketDBDataSet.DataSetName = "TicketDBDataSet"
        Me.TicketDBDataSet.EnforceConstraints = False
        Me.TicketDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblHelpBindingSource
        '
        Me.TblHelpBindingSource.DataMember = "tblHelp"
        Me.TblHelpBindingSource.DataSource = Me.TicketDBDataSet
        '
        'TblHelpTableAdapter
        '
        Me.TblHelpTableAdapter.ClearBeforeFill = True
        '
        'TblHelpBindingNavigator
        '
        Me.TblHelpBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblHelpBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.TblHelpBindingNavigator.BindingSource = Me.TblHelpBindingSource
        Me.TblHelpBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblHelpBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblHelpBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TblHelpBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblHelpBindingNavigatorSaveItem})
        Me.TblHelpBindingNavigator.Location = New System.Drawing.Point(9, 256)
        Me.TblHelpBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblHelpBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblHelpBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblHelpBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblHelpBindingNavigator.Name = "TblHelpBindingNavigator"
        Me.TblHelpBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblHelpBindingNavigator.Size = New System.Drawing.Size(277, 25)
        Me.TblHelpBindingNavigator.TabIndex = 8
        Me.TblHelpBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblHelpBindingNavigatorSaveItem
        '
        Me.TblHelpBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblHelpBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblHelpBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblHelpBindingNavigatorSaveItem.Name = "TblHelpBindingNavigatorSaveItem"
        Me.TblHelpBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblHelpBindingNavigatorSaveItem.Text = "Save Data"
        '
        'HelpKeyTextBox
        '
        Me.HelpKeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblHelpBindingSource, "HelpKey", True))
        Me.HelpKeyTextBox.Location = New System.Drawing.Point(71, 37)
        Me.HelpKeyTextBox.Name = "HelpKeyTextBox"
        Me.HelpKeyTextBox.ReadOnly = True
        Me.HelpKeyTextBox.Size = New System.Drawing.Size(48, 20)
        Me.HelpKeyTextBox.TabIndex = 9
        Me.HelpKeyTextBox.TabStop = False
        '
        'HeaderTextBox
        '
        Me.HeaderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblHelpBindingSource, "Header", True))
        Me.HeaderTextBox.Location = New System.Drawing.Point(71, 69)
        Me.HeaderTextBox.Name = "HeaderTextBox"
        Me.HeaderTextBox.Size = New System.Drawing.Size(312, 20)
        Me.HeaderTextBox.TabIndex = 1
        '
        'DetailTextBox
        '
        Me.DetailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblHelpBindingSource, "Detail", True))
        Me.DetailTextBox.Location = New System.Drawing.Point(71, 95)
        Me.DetailTextBox.Multiline = True
        Me.DetailTextBox.Name = "DetailTextBox"
        Me.DetailTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DetailTextBox.Size = New System.Drawing.Size(312, 155)
        Me.DetailTextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 31)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Edit Help Text"
        '
        'frmHelpEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(397, 287)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HelpKeyTextBox)
        Me.Controls.Add(Me.HeaderTextBox)
        Me.Controls.Add(Me.DetailTextBox)
        Me.Controls.Add(Me.TblHelpBindingNavigator)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HelpKeyLabel)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.DetailLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHelpEdit"
        CType(Me.TicketDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblHelpBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblHelpBindingNavigator.ResumeLayout(False)
        Me.TblHelpBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HelpKeyLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents TicketDBDataSet As Tickets.TicketDBDataSet
    Friend WithEvents TblHelpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblHelpTableAdapter As Tickets.TicketDBDataSetTableAdapters.tblHelpTableAdapter
    Friend WithEvents TblHelpBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblHelpBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpKeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
