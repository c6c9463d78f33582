Public Class frmUsers

    Private Sub TblUsersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblUsersBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's Validate does not end the cell still in edit.
        endGridEdit(Me.TblUsersDataGridView, Me.TblUsersBindingSource)
        Me.TblUsersTableAdapter.Update(Me.TicketDBDataSet.tblUsers)

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TblUsersTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.TblUsersDataGridView.AllowUserToAddRows = False ' Mono's grid corrupts rows it adds itself to a bound table
        Me.TblUsersTableAdapter.Fill(Me.TicketDBDataSet.tblUsers)

    End Sub

    ' Passwords show as * here, as in every password box of the program; the cell being edited holds the password itself.
    Private Sub TblUsersDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TblUsersDataGridView.CellFormatting
        If e.ColumnIndex = Me.DataGridViewTextBoxColumn2.Index Then e.Value = New String("*"c, Len(e.Value & ""))
    End Sub

    Private Sub TblUsersDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles TblUsersDataGridView.EditingControlShowing
        Dim tb As TextBox = TryCast(e.Control, TextBox)
        If tb Is Nothing Then Return
        tb.UseSystemPasswordChar = Me.TblUsersDataGridView.CurrentCell.ColumnIndex = Me.DataGridViewTextBoxColumn2.Index
        If tb.UseSystemPasswordChar Then tb.Text = Me.TblUsersDataGridView.CurrentCell.Value & ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
