''' <summary>
''' Shows the user log table in a grid bound to the dataset, loads its rows when the form opens, and
''' closes on the button.
''' </summary>
Public Class frmUserLogins

    Private Sub TblUserLogBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblUserLogBindingNavigatorSaveItem.Click

    End Sub

    Private Sub frmUserLogins_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblUserLogDataGridView.AllowUserToAddRows = False ' Mono's grid corrupts rows it adds itself to a bound table
        ' The grid displays rows through its binding to this dataset table, so filling the table
        ' is what puts the log entries on screen.
        Me.TblUserLogTableAdapter.Fill(Me.TicketDBDataSet.tblUserLog)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FillBy1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.TblUserLogTableAdapter.FillBy1(Me.TicketDBDataSet.tblUserLog)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
