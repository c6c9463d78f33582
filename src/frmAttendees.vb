''' <summary>
''' A form that lists the attendees of the event in wEventID, shows its ticket, refund and check-in
''' counts, and lets the user open a refund, delete an unpaid transaction or reprint a receipt. On
''' load, LoadData fills qryAttendees through daAttendees and moves bsQryAttendees back to the saved
''' _position. The three Total routines then count rows in tblTransaction. When the binding source
''' moves, its handlers refresh the name, picture and guest host. closeBtn is shared between the
''' refund handler and FormClosing, and decides whether closing hands control to frmRefund or
''' reopens the form named in prevPgm.
''' </summary>
Public Class frmAttendees
    ''' <summary>
    ''' True only while the refund handler closes the form so that frmRefund takes over, which stops
    ''' FormClosing from also reopening the previous form; the Back button sets it to False again.
    ''' </summary>
    Public closeBtn As Boolean = False
    Private Sub TestDataGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Settings.SchoolName
        Call LoadData()
        Call TotalTix()
        Call TotalRef()
        Call TotalChex()
        If My.Settings.UsePictures Then
            ' The wider form makes room for PictureBox1; an empty barcode is passed here, and the
            ' Shown handler later sets the picture for the current record.
            Me.Width = 893
            Me.PictureBox1.ImageLocation = picLocation("", False, SchoolYear)
        Else : Me.Width = 732
        End If
        ' An inactive event, or a form opened from frmAdmin, allows browsing only, so refund and
        ' delete are turned off.
        If wEventSts = "INACTIVE" Or prevPgm = "frmAdmin" Then
            Me.btnRefund.Enabled = False
            Me.btnDelete.Enabled = False
        Else
            Me.btnRefund.Enabled = True
            Me.btnDelete.Enabled = True
        End If
        ' getHostName runs only when guests are allowed, so these controls stay hidden for the
        ' life of the form.
        If wAllowGuests = False Then
            Me.txtGuestOf.Visible = False
            Me.Label4.Visible = False
        End If
    End Sub
    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        closeBtn = False
        Me.Close()
    End Sub
    Private Sub btnRefund_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefund.Click
        ' A non-administrator must first pass the frmRefundPwd dialog; an administrator goes
        ' straight to the same steps in the Else branch.
        If wChkAdmin = False Then
            If frmRefundPwd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                wStudentKey = Me.NbrStudentKeyTextBox.Text
                If wStudentKey <> "" Then
                    ' The current position is saved so that LoadData can put the list back on this
                    ' attendee when it runs again.
                    _position = Me.bsQryAttendees.Position
                    closeBtn = True
                    frmRefund.Show()
                    Me.Close()
                Else
                    MsgBox("No students to select")
                End If
            End If
        Else
            wStudentKey = Me.NbrStudentKeyTextBox.Text
            If wStudentKey <> "" Then
                _position = Me.bsQryAttendees.Position
                closeBtn = True
                frmRefund.Show()
                Me.Close()
            Else
                MsgBox("No students to select")
            End If
        End If
    End Sub
    Private Sub LoadData()
        Try
            '16 oct 2010
            Dim eventID As Integer = wEventID
            Dim selectStr As String = _
               "SELECT * FROM qryAttendees WHERE nbrEventId = " & eventID & _
               " ORDER BY chrLastName, chrFirstName, nbrBarcode"
            ' The connection string is reset before each fill so that the data adapter's
            ' connection uses the current settings value.
            cnTickets.ConnectionString = My.Settings.TicketDBConnectionString1
            daAttendees.SelectCommand.CommandText = selectStr
            daAttendees.Fill(Me.TicketDBDataSet.qryAttendees)
            Me.bsQryAttendees.Position = _position
            lblEventName.Text = wEventName
            ' The name is built here as well as in CurrentChanged, so the first record shows
            ' "FIRST LAST" in upper case after the position is restored.
            Me.txtFullName.Text = UCase(Trim(Me.ChrFirstNameTextBox.Text) & " " & Trim(Me.ChrLastNameTextBox.Text))
            If wAllowGuests = True Then
                getHostName()
            End If
            '16 oct 2010
        Catch ex As Exception
            MsgBox("Loading attendees failed: " & ex.Message)
        End Try
    End Sub
    Private Sub frmAttendees_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unknown or empty prevPgm values match no case, so no form is reopened.
        If closeBtn = False Then
            Dim pgm As String = prevPgm
            Select Case pgm
                Case "frmMenu" : frmMenu.Show()
                Case "frmTicketing" : frmTicketing.Show()
                Case "frmCheckIn" : frmCheckIn.Show()
            End Select
        End If
    End Sub
    Private Sub TotalTix()
        ' All three boxes start at 0, so if a count query fails its box stays 0, because the Catch
        ' blocks show no message.
        Me.tbNbrTix.Text = 0
        Me.tbNbrRef.Text = 0
        Me.tbNbrChk.Text = 0
        Try
            Dim connString1 As String = My.Settings.TicketDBConnectionString1
            Dim conn As New OleDb.OleDbConnection(connString1)
            conn.Open()
            Dim sqlString As String = _
                   "SELECT COUNT(lngzTicketID) from tblTransaction WHERE nbrEventID = ?"
            Dim cm1 As New OleDb.OleDbCommand(sqlString, conn)
            ' OleDb binds "?" placeholders by position, so the name given to the parameter has no
            ' effect.
            cm1.Parameters.AddWithValue("?", CInt(wEventID))
            Dim Y1 As Decimal = cm1.ExecuteScalar
            Me.tbNbrTix.Text = Y1
            conn.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TotalRef()
        Me.tbNbrRef.Text = 0
        Try
            Dim connString1 As String = My.Settings.TicketDBConnectionString1
            Dim conn As New OleDb.OleDbConnection(connString1)
            conn.Open()
            Dim sqlString As String = _
                   "SELECT COUNT(lngzTicketID) from tblTransaction WHERE nbrEventID = ? and curRefundAmount > " & 0
            Dim cm1 As New OleDb.OleDbCommand(sqlString, conn)
            cm1.Parameters.AddWithValue("?", CInt(wEventID))
            Dim Y1 As Decimal = cm1.ExecuteScalar
            Me.tbNbrRef.Text = Y1
            conn.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TotalChex()
        Me.tbNbrChk.Text = 0
        Try
            Dim connString1 As String = My.Settings.TicketDBConnectionString1
            Dim conn As New OleDb.OleDbConnection(connString1)
            conn.Open()
            Dim sqlString As String = _
                   "SELECT COUNT(lngzTicketID) from tblTransaction WHERE nbrEventID = ? and chrCheckedIn = True"
            Dim cm1 As New OleDb.OleDbCommand(sqlString, conn)
            cm1.Parameters.AddWithValue("?", CInt(wEventID))
            Dim Y1 As Decimal = cm1.ExecuteScalar
            Me.tbNbrChk.Text = Y1
            conn.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' A transaction is deleted only when the user is an administrator and the amount paid
        ' minus the refund is zero. For example, paid 20 and refunded 20 gives 0 and the row is
        ' deleted; paid 20 and refunded 5 gives 15 and the delete is refused.
        If wChkAdmin = False Then
            MsgBox("Delete failed. You are not an Administrator")
        Else
            QryAttendeesDataGridView.Refresh()
            wStudentKey = NbrStudentKeyTextBox.Text
            If LngzTicketIdTextBox.Text = "" Then
                MsgBox("No students to select")
                Exit Sub
            End If
            ' bolSold stays False when no transaction row matches, so a missing ticket also
            ' reaches the "student paid" message.
            Dim bolSold As Boolean = False
            Dim connString As String = My.Settings.TicketDBConnectionString1
            Dim conn As New OleDb.OleDbConnection(connString)
            conn.Open()
            Dim sqlString As String = _
                   "SELECT * from tblTransaction WHERE lngzTicketID = " & CInt(LngzTicketIdTextBox.Text)
            Dim cm As New OleDb.OleDbCommand(sqlString, conn)
            Dim aReader As OleDb.OleDbDataReader = cm.ExecuteReader()
            Dim curAmnt As Decimal
            Dim curRef As Decimal
            While aReader.Read()
                ' Columns 5 and 10 are read by ordinal from SELECT *, so a change in the column
                ' order of tblTransaction would change which values are compared. A null value
                ' counts as 0.
                If IsDBNull(aReader.Item(5)) Then
                    curAmnt = 0
                Else
                    curAmnt = CDec(aReader.Item(5))
                End If
                If IsDBNull(aReader.Item(10)) Then
                    curRef = 0
                Else
                    curRef = CDec(aReader.Item(10))
                End If
                curAmnt = curAmnt - curRef
                bolSold = True
            End While
            If bolSold = True And Convert.ToDouble(curAmnt) = 0 Then
                Try
                    sqlString = _
                    "DELETE FROM tblTransaction WHERE lngzTicketID = " & CInt(LngzTicketIdTextBox.Text)
                    Dim cmD As New OleDb.OleDbCommand(sqlString, conn)
                    cmD.ExecuteNonQuery()
                    cmD.CommandText = sqlString
                Catch ex As Exception
                    MsgBox("Delete of Transaction failed")
                End Try
            Else
                MsgBox("Cannot delete because student paid.")
            End If
            conn.Close()
            ' The form closes and Tickets.reload runs whether or not the delete took place;
            ' FormClosing then reopens prevPgm unless closeBtn is still True.
            Me.Close()
            Call Tickets.reload() '13-jul-2011
        End If
    End Sub

    Private Sub frmAttendees_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' By the time the form is shown, the bound barcode box holds the first record's barcode,
        ' so the real picture can be loaded.
        Me.PictureBox1.ImageLocation = picLocation(Me.NbrBarcodeTextBox.Text, False, SchoolYear)
    End Sub

    Private Sub bsQryAttendees_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsQryAttendees.PositionChanged
        Me.PictureBox1.ImageLocation = picLocation(Me.NbrBarcodeTextBox.Text, False, SchoolYear)
    End Sub

    Private Sub bsQryAttendees_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsQryAttendees.CurrentChanged
        ' Unlike LoadData, each part of the name is upper-cased separately; the result is the same
        ' "FIRST LAST" text.
        Me.txtFullName.Text = UCase(Trim(Me.ChrFirstNameTextBox.Text)) & " " & UCase(Trim(Me.ChrLastNameTextBox.Text))
        If wAllowGuests = True Then
            getHostName()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the student by barcode and wEventYear and shows the host held in chrSpare. The
    ''' controls are hidden before the loop, so no matching row leaves them hidden, and if several
    ''' rows match, the last row read decides.
    ''' </summary>
    Private Sub getHostName()
        '19 oct 2014
        'get host name
        Dim test As Object
        Dim connString As String = My.Settings.TicketDBConnectionString1
        test = NbrBarcodeTextBox.Text
        Dim selectStr As String = "SELECT * FROM tblStudent WHERE nbrBarcode = ? and chrSchoolYear = ? "
        Dim cn As Object = New OleDb.OleDbConnection(connString)
        cn.open()
        Dim cmd As OleDb.OleDbCommand = cn.CreateCommand()
        cmd.CommandText = selectStr
        cmd.Parameters.AddWithValue("?", test)
        cmd.Parameters.AddWithValue("?", wEventYear)
        Dim hstReader As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Me.Label4.Visible = False
        Me.txtGuestOf.Visible = False
        Me.txtGuestOf.Text = ""
        While hstReader.Read()
            If IsDBNull(hstReader.Item("chrSpare")) Then
                Me.Label4.Visible = False
                Me.txtGuestOf.Visible = False
                Me.txtGuestOf.Text = ""
            Else
                Dim spare As String = CStr(hstReader.Item("chrSpare"))
                ' This is a string comparison, so an empty string or a single space fails it and
                ' the guest fields stay hidden.
                If spare > " " Then
                    Me.Label4.Visible = True
                    Me.txtGuestOf.Visible = True
                    Me.txtGuestOf.Text = Trim(CStr(hstReader.Item("chrSpare")))
                Else
                    Me.Label4.Visible = False
                    Me.txtGuestOf.Visible = False
                    Me.txtGuestOf.Text = ""
                End If
            End If
        End While
        hstReader.Close()
        cn.close()
        '19 oct 2014
    End Sub

    Private Sub btnReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprint.Click
        If LngzTicketIdTextBox.Text = "" Then
            MsgBox("No students to select")
            Exit Sub
        End If
        ' The current row is copied into shared variables for frmConfirmSale to read, and
        ' printReceipt is True only while that modal dialog is open.
        printReceipt = True
        wReprintTicket = CLng(LngzTicketIdTextBox.Text)
        wStuType = ChrFeesLevelTextBox.Text
        wBarcode = NbrBarcodeTextBox.Text
        wStuName = txtFullName.Text
        wHostName = txtGuestOf.Text
        wAmountDue = CurAmountPaidTextBox.Text
        frmConfirmSale.ShowDialog()
        printReceipt = False
    End Sub
End Class 'frmAttendees
