''' <summary>
''' Fills the typed dataset's tblHelp table when the form opens and writes edits back on the
''' navigator's save click; both paths first point the adapter at the same connection setting.
''' </summary>
Public Class frmHelpEdit

    Private Sub TblHelpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblHelpBindingNavigatorSaveItem.Click
        ' Validating and ending the edit first commits pending control and row changes, so Update
        ' sends them.
        Me.Validate()
        Me.TblHelpBindingSource.EndEdit()
        Me.TblHelpTableAdapter.Connection.connectionstring = My.Settings.TicketDBConnectionString1
        Me.TblHelpTableAdapter.Update(Me.TicketDBDataSet.tblHelp)

    End Sub

    Private Sub frmHelpEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblHelpTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.TblHelpTableAdapter.Fill(Me.TicketDBDataSet.tblHelp)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
