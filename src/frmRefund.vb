''' <summary>
''' Records a cash refund for one student's ticket to one event. On load it fills the attendee row
''' for the current event and student key into the form's bound controls, and Shown then disables
''' the refund controls if the student checked in or already has a refund code. Choosing a reason
''' copies the paid amount into the refund amount and enables OK. OK writes the code, amount and a
''' timestamp to that ticket's transaction row, and any close returns to the attendee form.
''' </summary>
Public Class frmRefund
    Public Lock As Boolean = False
    Private Sub frmRefund_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tbEventName.Text = wEventName
        Me.Text = My.Settings.SchoolName
        Dim wEventIDInteger As Integer
        wEventIDInteger = wEventID

        Me.Text = My.Settings.SchoolName

        Dim strSelectQuery As String
        ' The filter on event and student key selects the one attendee row that the bound controls
        ' below read from.
        strSelectQuery = "SELECT * FROM qryAttendees WHERE nbrEventId = " & wEventIDInteger _
                        & " and nbrStudentKey = " & wStudentKey
        daAttendees.SelectCommand.CommandText = strSelectQuery
        ' The connection string is set before Fill so that the adapter opens the settings
        ' database.
        OleDbConnection1.ConnectionString = My.Settings.TicketDBConnectionString1
        daAttendees.Fill(Me.TicketDBDataSet.qryAttendees)

        ' This reads the bound labels, so it needs the Fill above; Shown later overwrites it with
        ' the untrimmed, original-case name.
        tbFullName.Text = Trim(UCase(ChrFirstNameLabel1.Text)) & " " & Trim(UCase(ChrLastNameLabel1.Text))

        cboRefund.Text = ChrRefundCodeTextBox.Text
        cboRefund.Focus()
        ' With no stored refund amount, the reason is cleared, so no existing refund code shows.
        If CurRefundAmountTextBox.Text = "" Then
            cboRefund.Text = ""
        End If
    End Sub

    Private Sub frmRefund_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        tbFullName.Text = ChrFirstNameLabel1.Text & " " & ChrLastNameLabel1.Text
        tbEventDate.Text = wEventDate
        cboRefund.Focus()
        If ChrCheckedInCheckBox.Checked Then
            tbMsg.Text = "STUDENT ATTENDED EVENT!!"
            cboRefund.Enabled = False
            btnOkay.Enabled = False
        End If
        ' This check runs after the check-in check, so when both hold, this message is the one
        ' shown.
        If ChrRefundCodeTextBox.Text <> "" Then
            tbMsg.Text = "STUDENT ALREADY HAS REFUND!!"
            cboRefund.Enabled = False
            btnOkay.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' For example, picking a reason with a paid label of 5.00 sets the refund amount to 5.00,
    ''' while clearing the reason sets "$.00" and disables OK.
    ''' </summary>
    Private Sub cboRefundValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRefund.SelectedValueChanged
        If cboRefund.Text = "" Then
            btnOkay.Enabled = False
            tbMsg.Text = "Select refund reason"
            CurRefundAmountTextBox.Text = "$.00"
        Else
            btnOkay.Enabled = True
            tbMsg.Text = "REFUND CASH. Click OK to save"
            CurRefundAmountTextBox.Text = CurAmountPaidLabel1.Text
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub btnOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkay.Click
        UpdateTX()
        Me.Close()

    End Sub
    Private Sub UpdateTX()
        Dim cmd As OleDb.OleDbCommand
        Dim cnStudent As Object
        Dim wEventID As Integer = Tickets.wEventID
        Dim dbsString As String
        Dim strInsert As String
        dbsString = My.Settings.TicketDBConnectionString1
        ' OleDb binds ? placeholders by position, so parameters must be added as code, amount,
        ' timestamp, ticket id.
        strInsert = "UPDATE tblTransaction SET chrRefundCode = ?, curRefundAmount = ?, dtmTxUpdated = ?" _
                    & " WHERE (lngzTicketId = ?)"
        cnStudent = New OleDb.OleDbConnection(dbsString)
        cnStudent.open()
        cmd = New OleDb.OleDbCommand(strInsert, cnStudent)

        cmd.CommandText = strInsert
        cmd.Parameters.Add("chrRefundCode", OleDb.OleDbType.VarWChar).Value = cboRefund.Text
        cmd.Parameters.Add("curRefundAmount", OleDb.OleDbType.Currency).Value = CDec(CurRefundAmountTextBox.Text)
        cmd.Parameters.Add("dtmTxUpdated", OleDb.OleDbType.Date).Value = Now()
        cmd.Parameters.Add("lngzTicketId", OleDb.OleDbType.Integer).Value = CInt(LngzTicketIdTextBox.Text)
        cmd.ExecuteReader()
        cnStudent.close()
    End Sub

    ''' <summary>
    ''' Runs after Cancel, OK or closing the window, so the attendee form is shown in every case.
    ''' </summary>
    Private Sub frmRefund_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Display form
        frmAttendees.Show()

    End Sub

    Private Sub cboRefund_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRefund.SelectedIndexChanged
        ChrRefundCodeTextBox.Text = cboRefund.Text
    End Sub
End Class
