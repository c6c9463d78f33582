' Lists attendees of the current event and lets the operator check one out. Load fills the bound
' dataset from qryAttendees for wEventID and shows two counts of distinct student keys in
' tblTransaction: one for all of the event's transactions and one for ACTIVE ones only. Checkout
' runs in a fixed order: stamp the updated time, compute minutes in minutes(), store them in the
' shared mins field, write the row as INACTIVE in updateTx, then recount the active total. Closing
' the form reopens the form named in prevPgm unless closeBtn is True.
Imports System.Data.OleDb
Public Class frmAttendees2
    ''' <summary>
    ''' When True, FormClosing skips reopening the previous form.
    ''' </summary>
    Public closeBtn As Boolean = False
    ''' <summary>
    ''' Set by minutes() and read by updateTx, which writes it as curRefundAmount.
    ''' </summary>
    Public mins As Integer

    Private Sub frmAttendees2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = My.Settings.SchoolName
        LoadData()
        TotalAdmissions()
        TotalActual()
        If My.Settings.UsePictures = True Then
            Me.Width = 697
            PictureBox1.ImageLocation = picLocation("", False, SchoolYear())
        Else
            Me.Width = 536
        End If
        ' Non-empty text means the row already has an updated time, so checkout stays disabled for
        ' it.
        If DtmTxUpdatedTextBox.Text > "" Then
            btnCheckout.Enabled = False
        Else
            btnCheckout.Enabled = True
        End If
        Me.Text = wEventName
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        closeBtn = False
        Me.Close()
    End Sub

    Private Sub LoadData()
        Dim li As Integer
        li = CInt(wEventID)
        Dim strSQL As String
        ' The event id goes through CInt first, so only an integer is joined into this SQL text.
        strSQL = "SELECT * FROM qryAttendees WHERE nbrEventId = " + CStr(li) + " ORDER BY chrLastName, chrFirstName, nbrBarcode, dteCheckInTime"
        cnTickets.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.daAttendees.SelectCommand.CommandText = strSQL
        Me.daAttendees.Fill(Me.TicketDBDataSet.qryAttendees)
        ' Puts the grid back on the row at _position after the refill.
        Me.bsQryAttendees.Position = _position
        lblEventName.Text = wEventName
    End Sub

    Private Sub frmAttendees_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any value of prevPgm other than these three cases reopens no form.
        If closeBtn = False Then
            Select Case prevPgm
                Case "frmMenu"
                    frmMenu.Show()
                Case "frmTicketing"
                    frmTicketing.Show()
                Case "frmCheckIn"
                    frmCheckIn.Show()
            End Select
        End If
    End Sub
    Private Sub TotalAdmissions()
        tbTotalAdmissions.Text = CStr(0)
        Dim con1 As OleDbConnection

        Dim EventCount As Integer = 0
        Dim rdr As OleDbDataReader 'Data Reader object
        Dim connStr1 As String = My.Settings.TicketDBConnectionString1
        con1 = New OleDbConnection(connStr1)

        con1.Open()

        Dim selectSQLstring As String = "SELECT DISTINCT(nbrStudentKey)" _
                & " from tblTransaction WHERE nbrEventID = ?"
        Dim tempCmd As New OleDbCommand(selectSQLstring, con1)
        tempCmd.Parameters.AddWithValue("?", CInt(wEventID))
        rdr = tempCmd.ExecuteReader()
        ' DISTINCT gives one row per student key, so counting the rows gives the number of
        ' distinct students.
        Do While rdr.Read()
            EventCount = EventCount + 1
        Loop
        rdr.Close()
        tbTotalAdmissions.Text = CStr(EventCount)
        con1.Close()
    End Sub

    Private Sub TotalActual()
        tbActualAdmissions.Text = CStr(0)
        Dim con1 As OleDbConnection

        Dim EventCount As Integer = 0
        Dim rdr As OleDbDataReader 'Data Reader object
        Dim connStr1 As String = My.Settings.TicketDBConnectionString1
        con1 = New OleDbConnection(connStr1)

        con1.Open()
        Dim selectSQLstring1 As String = "SELECT DISTINCT(nbrStudentKey)" _
                & " from tblTransaction WHERE nbrEventID = ? and chrTxRecSts = 'ACTIVE' "
        Dim tempCmd1 As New OleDbCommand(selectSQLstring1, con1)
        tempCmd1.Parameters.AddWithValue("?", CInt(wEventID))
        rdr = tempCmd1.ExecuteReader()
        Do While rdr.Read()
            EventCount = EventCount + 1
        Loop
        rdr.Close()
        tbActualAdmissions.Text = CStr(EventCount)
        con1.Close()
    End Sub

    Private Sub bsQryAttendees_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsQryAttendees.CurrentChanged
        PictureBox1.ImageLocation = picLocation(NbrBarcodeTextBox.Text, False, SchoolYear())
        ' Rechecked on every row change so the button follows the current attendee.
        If DtmTxUpdatedTextBox.Text > "" Then
            btnCheckout.Enabled = False
        Else
            btnCheckout.Enabled = True
        End If
    End Sub

    Private Sub btnCheckout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckout.Click
        If LngzTicketIdTextBox.Text = "" Then
            MsgBox("No students to select")
            Exit Sub
        End If
        ' This writes into the bound text box. EndEdit in minutes() then commits it to the dataset
        ' row.
        DtmTxUpdatedTextBox.Text = Now()
        ' CDate throws if the created text cannot be read as a date.
        Dim startTime As Date = CDate(DtmTxCreatedTextBox.Text)
        minutes(startTime)
        ' Recounts after updateTx has marked the row INACTIVE, so the active total drops by that
        ' student.
        TotalActual()
    End Sub

    Private Sub minutes(ByVal t As Date)
        Dim endTime As Date
        Dim timeDifference As TimeSpan

        timeDifference = New TimeSpan

        endTime = Now()

        timeDifference = endTime.Subtract(t)
        ' CInt rounds to the nearest whole number, with halves going to the even one. For example,
        ' 2.5 minutes gives 2 and 3.5 gives 4.
        mins = CInt(timeDifference.TotalMinutes)
        If mins < 1 Then
            mins = 1
        End If
        ' Stays above 60 are capped at 30. For example, 75 minutes becomes 30, and the refund box
        ' shows 30.
        If mins = 0 Or mins > 60 Then
            mins = 30
            txtRefundAmount.Text = CStr(CDec(mins))
        End If

        bsQryAttendees.EndEdit()
        QryAttendeesDataGridView.Refresh()
        QryAttendeesDataGridView.Focus()

        'call updateTx
        updateTx()

    End Sub
    Private Sub updateTx()
        Me.Validate()
        bsQryAttendees.EndEdit()
        Dim conUpdate As Object
        Dim con1 As OleDbCommand

        'integrity variables
        'nbrEventId is pulled from public variable wEventId
        'nbrStudent key is associated with the textbox of the selected row and is defined in the bindingsource
        'lngzTicketID is associated with the textbox of the selected row and is defined in the bindingsource

        Dim nbrStudentKey = CInt(NbrStudentKeyTextBox.Text)
        Dim lngzTicketID = CInt(LngzTicketIdTextBox.Text)
        Dim nbrEventID As Integer = CInt(wEventID)
        Dim connStr1 As String = My.Settings.TicketDBConnectionString1

        ' Sets the record to INACTIVE and stores mins as the refund amount. The row is matched by
        ' ticket id and event id, which both come from CInt, and the timestamp is taken from Now
        ' again rather than from the text box.
        Dim UpdateSQLstring As String = "UPDATE tblTransaction SET dtmTxUpdated = '" + CStr(Now()) _
            + "', chrTxRecSts = 'INACTIVE', " + "curRefundAmount = " + CStr(mins) _
            + " WHERE (lngzTicketId = " & lngzTicketID & "" _
            + " AND nbrEventID = " & nbrEventID & " )"
        conUpdate = (New OleDb.OleDbConnection(connStr1))

        conUpdate.open()

        con1 = New OleDbCommand(UpdateSQLstring, conUpdate)
        con1.CommandText = UpdateSQLstring
        ' Runs the UPDATE through ExecuteReader, and the reader it returns is not read.
        con1.ExecuteReader()

        conUpdate.close()

    End Sub
End Class
