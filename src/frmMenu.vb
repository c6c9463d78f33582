Imports System.Data.OleDb

Public Class frmMenu

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Yes/No fields are never empty, as in Access.
        For Each col As String In New String() {"stsPermissions", "stsAsStuType", "blnSpare1", "blnSpare2"}
            Me.TicketDBDataSet.tblEvent.Columns(col).DefaultValue = False
        Next
        For Each col As String In New String() {"curFees1", "curFees2", "curFees3"}
            Me.TicketDBDataSet.tblEvent.Columns(col).DefaultValue = 0D
        Next
        Me.TicketDBDataSet.tblEvent.chrEventStsColumn.DefaultValue = "ACTIVE"
        Me.TicketDBDataSet.tblEvent.chrEventTypeColumn.DefaultValue = "TA"
        For Each col As DataGridViewColumn In New DataGridViewColumn() {colEventDate, colFees1, colFees2, colFees3}
            col.CellTemplate = New EmptiedCell
        Next
    End Sub

    ''' <summary>
    ''' A date or fee cell. Mono's grid cannot read an emptied cell; as on Windows, it is read as
    ''' the column's empty value: no date, and 0 for a fee, as a new event's.
    ''' </summary>
    Private Class EmptiedCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            If CStr(formattedValue) <> "" Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Return CType(CType(DataGridView.DataSource, BindingSource).List, DataView).Table.Columns(OwningColumn.DataPropertyName).DefaultValue
        End Function
    End Class

    ''' <summary>
    ''' The events, the school, the licence banner and what an admin may change are set each time
    ''' the menu comes back, as another user may have logged in or Admin may have changed them.
    ''' </summary>
    Private Sub frmMenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        ' Admin may have chosen another database since the menu was last shown.
        Me.TblEventTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        refillEvents()
        lblSchool.Text = My.Settings.SchoolName
        Select Case My.Settings.Mode
            Case "DEMO"
                lblMode.Text = "**** DEMO MODE ****"
                lblMode.Visible = True
            Case "PO"
                lblMode.Text = "**** PURCHASE ORDER MODE ****"
                lblMode.Visible = True
            Case Else
                lblMode.Visible = False
        End Select
        dgvEvents.ReadOnly = Not wChkAdmin
        btnNewEvent.Enabled = wChkAdmin
        btnSaveEvents.Enabled = wChkAdmin
    End Sub

    Private Sub frmMenu_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If My.Settings.Mode <> "DEMO" Then Exit Sub
        RegDlgResponse = ""
        dlgRegNow.ShowDialog()
        Select Case RegDlgResponse
            Case "Purchase"
                ' Mono's shell-execute of a URL never reaches xdg-open, so the URL goes to xdg-open itself.
                Process.Start("xdg-open", "http://www.vendor.example/index.php?do=catalog&c=software_&i=ticketing")
            Case "Register"
                Me.Hide()
                frmRegPrompt.Show()
        End Select
    End Sub

    Private Sub bsEvents_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsEvents.PositionChanged
        chooseEvent()
    End Sub

    ''' <summary>
    ''' Reads the events again. The event chosen before stays chosen while it is on file, else the
    ''' first one is.
    ''' </summary>
    Private Sub refillEvents()
        Dim chosen As Integer = wEventID
        Me.TblEventTableAdapter.Fill(Me.TicketDBDataSet.tblEvent)
        Me.bsEvents.Position = Math.Max(0, Me.bsEvents.Find("lngzEventID", chosen))
        chooseEvent()
    End Sub

    ''' <summary>
    ''' Loads the event under the cursor into memory; a new, unsaved row chooses none.
    ''' </summary>
    Private Sub chooseEvent()
        wEventID = 0
        Dim row As DataRowView = TryCast(bsEvents.Current, DataRowView)
        If row Is Nothing Then Exit Sub
        If row.IsNew Or row.Row.RowState = DataRowState.Added Then Exit Sub
        putEventIntoMemory(row("lngzEventID"))
    End Sub

    Private Function eventChosen() As Boolean
        If wEventID = 0 Then
            MsgBox("No event selected")
            Return False
        End If
        Return True
    End Function

    Private Function adminOnly() As Boolean
        If wChkAdmin = False Then
            MsgBox("Only an administrator may use this.")
        End If
        Return wChkAdmin
    End Function

    Private Sub btnNewEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewEvent.Click
        addGridRow(dgvEvents, Me.bsEvents)
    End Sub

    Private Sub btnSaveEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveEvents.Click
        If dgvEvents.EndEdit() = False Then Exit Sub
        Me.bsEvents.EndEdit()
        For Each row As TicketDBDataSet.tblEventRow In Me.TicketDBDataSet.tblEvent.Rows
            If row.RowState = DataRowState.Added Then row.dtmEventCreated = Now
            If row.RowState <> DataRowState.Unchanged Then row.dtmEventUpdated = Now
        Next
        Try
            Me.TblEventTableAdapter.Update(Me.TicketDBDataSet.tblEvent)
        Catch ex As Exception
            MsgBox("Problem writing to Events table. " & ex.Message)
            Exit Sub
        End Try
        refillEvents()
    End Sub

    Private Sub btnTicketing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTicketing.Click
        If eventChosen() = False Then Exit Sub
        wTandGo = False
        Me.Hide()
        frmTicketing.Show()
    End Sub

    Private Sub btnCheckIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckIn.Click
        If eventChosen() = False Then Exit Sub
        Me.Hide()
        frmCheckIn.Show()
    End Sub

    Private Sub btnAttendees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendees.Click
        If eventChosen() = False Then Exit Sub
        prevPgm = "frmMenu"
        Me.Hide()
        If wEventType = "IO" Then
            frmAttendees2.Show()
        Else
            frmAttendees.Show()
        End If
    End Sub

    Private Sub btnChaperones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChaperones.Click
        If eventChosen() = False Then Exit Sub
        Using chaperones As New frmChaperones
            chaperones.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' In/out events report attendance by time ("Library"); other events pick a report from the list.
    ''' </summary>
    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        If eventChosen() = False Then Exit Sub
        wReportName = If(wEventType = "IO", "Library", "")
        wReturnCode = "Cancel"
        Using parms As New frmReportParms
            parms.cboReport.Items.AddRange(New String() {"Attendees by Time", "Attendees by Last Name", "Detention Reminder", "Guest List"})
            parms.cboReport.DropDownStyle = ComboBoxStyle.DropDownList
            parms.cboReport.SelectedIndex = 0
            parms.ShowDialog()
            If wReturnCode = "OK" Then Call New frmReport().ShowReport(parms.cboReport.Text)
        End Using
    End Sub

    Private Sub btnStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStudents.Click
        Me.Hide()
        frmStudents.Show()
    End Sub

    Private Sub btnAddStu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStu.Click
        prevPgm = "frmMenu"
        wAddStuBarcode = ""
        Me.Hide()
        frmAddStu.Show()
    End Sub

    Private Sub btnAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdmin.Click
        If adminOnly() = False Then Exit Sub
        prevPgm = ""
        TabPage = 0
        Me.Hide()
        frmAdmin.Show()
    End Sub

    Private Sub btnUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsers.Click
        If adminOnly() = False Then Exit Sub
        frmUsers.ShowDialog()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowTopicID(1, 10)
    End Sub

    ''' <summary>
    ''' Logs the user out and ends the program; Session is cleared so the next start shows the
    ''' registration prompt again where the mode asks for it.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Dim conn As New OleDbConnection(My.Settings.TicketDBConnectionString1)
        conn.Open()
        Dim cmd As New OleDbCommand("UPDATE tblUserLog SET dtmLogout = ? WHERE lngzLoginKey = (SELECT MAX(lngzLoginKey) FROM tblUserLog WHERE chrLogUser = ?)", conn)
        cmd.Parameters.AddWithValue("?", Now)
        cmd.Parameters.AddWithValue("?", If(wUser, ""))
        cmd.ExecuteNonQuery()
        conn.Close()
        My.Settings.Session = False
        My.Settings.Save()
        Application.Exit()
    End Sub

End Class
