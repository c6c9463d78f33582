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
        maskPasswords(Me.TblUsersDataGridView, Me.DataGridViewTextBoxColumn2)
        Me.TblUsersTableAdapter.Fill(Me.TicketDBDataSet.tblUsers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
