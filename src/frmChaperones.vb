' Edits the chaperone rows of one event, whose ID comes from the shared wEventID value. Loading
' fills the whole table, then filters the binding source to that event and sets the column default
' so new rows get that ID. Several handlers keep the event ID text box set to the same value.
' Saving validates, commits the pending edit and writes changes through the table adapter before
' closing.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class frmChaperones

    Private Sub TblChaperoneBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NbrEventIDTextBox.Text = wEventID
        Me.Validate()
        Me.bsChaperones.EndEdit()
        Me.TblChaperoneTableAdapter.Update(Me.TicketDBDataSet.tblChaperone)

    End Sub

    Private Sub frmChaperones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblChaperoneTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.TblChaperoneDataGridView.AllowUserToAddRows = False ' Mono's grid corrupts rows it adds itself to a bound table
        Me.TblChaperoneTableAdapter.Fill(Me.TicketDBDataSet.tblChaperone)
        ' For example, with wEventID 7 the filter reads "nbrEventID = 7". Other events' rows stay
        ' in the data set but are hidden.
        Me.bsChaperones.Filter = "nbrEventID = " & wEventID
        ' New rows added through the binding source get this event ID without the user typing it.
        Me.TicketDBDataSet.tblChaperone.nbrEventIDColumn.DefaultValue = wEventID
        Me.NbrEventIDTextBox.Text = Module1.wEventID

        Me.Text = My.Settings.SchoolName

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.NbrEventIDTextBox.Text = wEventID
    End Sub

    ''' <summary>
    ''' A new chaperone row for the event, made current so it can be typed in.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        addGridRow(TblChaperoneDataGridView, Me.bsChaperones)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        NbrEventIDTextBox.Text = Module1.wEventID
        Me.TblChaperoneTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.Validate()
        ' EndEdit moves the row still being edited into the table, so Update below also writes
        ' that row.
        Me.bsChaperones.EndEdit()
        Me.TblChaperoneTableAdapter.Update(Me.TicketDBDataSet.tblChaperone)
        Me.Close()
    End Sub

    Private Sub TblChaperoneDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblChaperoneDataGridView.RowEnter
        Me.NbrEventIDTextBox.Text = wEventID
    End Sub

    ''' <summary>
    ''' Sets the event ID again each time the grid asks whether a row has unsaved changes.
    ''' </summary>
    Private Sub TblChaperoneDataGridView_RowDirtyStateNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.QuestionEventArgs) Handles TblChaperoneDataGridView.RowDirtyStateNeeded
        Me.NbrEventIDTextBox.Text = wEventID
    End Sub
End Class
