' Shows help text: on load the form fills the help table from the configured database and filters
' it to the row matching wHelpKey, and the save handler writes pending edits back through the same
' table adapter.
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmHelp

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TblHelpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' EndEdit runs before Update so the row still being edited is committed into the dataset
        ' and included in the save.
        Me.bsHelp.EndEdit()
        taHelp.Connection.ConnectionString = My.Settings.TicketDBConnectionString1 'reset connect string after xe stuff
        Me.taHelp.Update(Me.dsTicketDB.tblHelp)
    End Sub

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        taHelp.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.taHelp.Fill(Me.dsTicketDB.tblHelp)
        ' The filter is applied after Fill, so every row is loaded but only rows whose HelpKey
        ' equals wHelpKey are shown.
        Me.bsHelp.Filter = "HelpKey = " & wHelpKey
        Me.Button1.Focus()
    End Sub

End Class
