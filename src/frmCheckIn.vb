''' <summary>
''' Runs a barcode check-in desk for the current event: a barcode entered in cboBarcode is looked up
''' in tblStudent, checked against permission and active status, and then either matched to a ticket
''' in tblTransaction or turned into a new admission row. The event-wide globals (wEventID,
''' wEventType, wEventYear, the fee and rule flags) choose the path. Form fields such as StudentKey,
''' StuType, AlrdyAdm and mins carry one scan's state between the lookup, GetTransaction,
''' CreateAdmission, AlreadyAdmitted and UpdateTransaction, so they must run in that order. DspMsg
''' is the single place that shows a result with its color and sound.
''' </summary>
Public Class frmCheckIn
    ''' <summary>
    ''' Set by each successful lookup in cboBarcode_KeyDown and used as the student filter by every
    ''' tblTransaction query and insert that follows.
    ''' </summary>
    Public StudentKey As Double
    Public StuType As String
    Public Permission As String
    Public RecStatus As String
    Public wEvDate As String
    ''' <summary>
    ''' Set by the buttons that close the form themselves, so FormClosing does not show frmMenu a
    ''' second time.
    ''' </summary>
    Public closeBtn As Boolean = False
    ''' <summary>
    ''' Written by AlreadyAdmitted and read right after it by CreateAdmission; it is only valid for
    ''' the current StudentKey.
    ''' </summary>
    Public AlrdyAdm As Boolean
    ''' <summary>
    ''' Whole minutes since the active row's time, with a minimum of 1, filled by minutes() and
    ''' written into curRefundAmount when a row is checked out.
    ''' </summary>
    Public mins As Integer
    ''' <summary>
    ''' Texts passed to DspMsg; the prefix of each one matches the kind ("Err", "Inf" or "Out") it
    ''' is shown with.
    ''' </summary>
    Public msg1 As String = "OK - Enter >>"
    Public msg2 As String = "ERROR! No Ticket"
    Public msg3 As String = "ERROR! Ticket Refunded"
    Public msg4 As String = "WARNING! Already Checked In"
    Public msg5 As String = "WARNING! No Permission"
    Public msg6 As String = "ERROR! Student Not Found"
    Public msg7 As String = "ERROR! Student Inactive"
    Public msg8 As String = "ERROR! Student did not pay"
    Public msg9 As String = "ERROR! Not pre-registered"
    Public msg10 As String = "Checked out"

    ''' <summary>
    ''' Shows the menu here and sets closeBtn first, so FormClosing does not open it again.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        closeBtn = True
        frmMenu.Show()
        Me.Close()
    End Sub
    Private Sub btnViewAttendees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAttendees.Click
        ' Marks the close as button-driven; the attendee form is chosen by event type, with "IO"
        ' events using frmAttendees2.
        closeBtn = True

        prevPgm = "frmCheckIn"
        If wEventType = "IO" Then
            frmAttendees2.Show()

        Else
            frmAttendees.Show()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Puts focus back on the barcode box every time the form is activated, so the next scan goes
    ''' there without a click.
    ''' </summary>
    Private Sub frmCheckIn_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        cboBarcode.Focus()
    End Sub
    Private Sub LoadWindow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before Fill, so the student table loads from the configured
        ' database.
        taTblStudent.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.taTblStudent.Fill(Me.TicketDBDataSet.tblStudent)
        txtEventName.Text = wEventName
        Dim eventID As Integer
        eventID = wEventID
        Me.Text = My.Settings.SchoolName

        ' The ticket-and-go button is only offered for "TA" events.
        If wEventType = "TA" Then
            btnTicketAndGo.Visible = True
        Else
            btnTicketAndGo.Visible = False
        End If
        LoadComboBox()
        ' Sets a fixed width; AltWindowDesign then moves the controls to make room for the photo
        ' when pictures are on.
        Me.Width = 719
        If My.Settings.UsePictures Then
            AltWindowDesign()
        End If
    End Sub
    ''' <summary>
    ''' Handles a completed scan. On Enter, the student is read by barcode and school year, then
    ''' rejected, offered for adding, or passed on to GetTransaction ("TA") or CreateAdmission (all
    ''' other types).
    ''' </summary>
    Private Sub cboBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBarcode.KeyDown
        Dim strSearchThis As String
        Dim strSQL As String
        Dim objCmd As OleDb.OleDbCommand
        Dim objCn As Object
        Dim dr As OleDb.OleDbDataReader
        If e.KeyValue = Keys.Enter Then
            Dim found As Boolean
            found = False
            ' A blank box or "000000" is ignored without any message.
            If cboBarcode.Text = Nothing Or cboBarcode.Text = "000000" Then
                Exit Sub
            End If
            ' The loop only runs again when a missing student was just added through frmAddStu;
            ' every other path leaves with Exit Do or found = True.
            Do
                strSearchThis = cboBarcode.Text
                strSQL = "SELECT * from tblStudent WHERE nbrBarcode = ? and chrSchoolYear = ?"
                objCn = New OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
                objCn.open()
                objCmd = objCn.CreateCommand
                objCmd.CommandText = strSQL
                ' OleDb parameters are positional, so barcode must be added before year to match
                ' the two ? marks.
                objCmd.Parameters.AddWithValue("?", strSearchThis)
                objCmd.Parameters.AddWithValue("?", If(wEventYear, ""))
                dr = objCmd.ExecuteReader()

                ' Exit Do inside this While leaves the outer Do as well, so the reader and
                ' connection are closed by the code after the loop.
                While dr.Read     '                 <<<<<<<<<< display data
                    found = True
                    StudentKey = CDbl(dr("lngzStuKey"))
                    txtLastName.Text = CStr(dr("chrLastName"))
                    txtFirstName.Text = CStr(dr("chrFirstName"))
                    txtStudentType.Text = CStr(dr("chrStudentType"))
                    Permission = CStr(dr("chrPermission"))
                    StuType = CStr(dr("chrStudentType"))
                    PictureBox1.ImageLocation = picLocation(cboBarcode.Text, False, SchoolYear())
                    ' With permissions on, an empty chrPermission counts as "YES", and only a
                    ' case-insensitive "NO" blocks entry.
                    If wPermsApply Then
                        If dr("chrPermission") = "" Then
                            Permission = "YES"
                        Else
                            Permission = dr("chrPermission")
                        End If
                        If UCase(Permission) = "NO" Then
                            DspMsg("Err", msg5)
                            Exit Do
                        End If
                    End If
                    RecStatus = CStr(dr("chrRecStatus"))
                    ' Any status other than ACTIVE, in any case, stops the scan with the inactive
                    ' message.
                    If UCase(RecStatus) <> "ACTIVE" Then
                        DspMsg("Err", msg7)
                        Exit Do
                    End If
                End While
                ' Adding a student is offered only for "IO" and "A" events; other types stop at
                ' the not-found message.
                If Not found Then  'Student not found on tblStudent
                    PictureBox1.ImageLocation = picLocation("", False, SchoolYear())
                    DspMsg("Err", msg6)
                    If wEventType = "IO" Or wEventType = "A" Then
                        wAppMessage = "Do you want to add this student now?"
                        If dlgGenMsg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                            wAddStuBarcode = cboBarcode.Text
                            prevPgm = "frmCheckIn"
                            frmAddStu.ShowDialog()
                            If wAddStuReturn = "Cancel" Then
                                Exit Do
                            Else
                                ' The reader and connection are closed and the barcode list
                                ' reloaded before the loop opens new ones to query again for the
                                ' added student.
                                dr.Close()
                                objCn.close()
                                LoadComboBox()
                            End If
                        Else
                            Exit Do
                        End If

                    Else
                        Exit Do
                    End If
                Else
                    If wEventType = "TA" Then
                        GetTransaction()
                    Else
                        CreateAdmission()
                    End If
                End If

            Loop Until found
            dr.Close()
            objCn.close()
            ' Stamps the time of the scan, whatever the result was.
            txtTime.Text = Now.ToString("T")

            cboBarcode.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Checks the student's ticket for the event and either rejects it, admits a walk-up with no
    ''' ticket when its fee level is free, or marks the ticket as checked in through
    ''' UpdateTransaction.
    ''' </summary>
    Private Sub GetTransaction()
        Dim strSQL, Pymt, RefundCode As String
        Dim ChkdIn As Boolean
        Dim AmtPd, RefundAmt, net As Decimal
        RefundCode = ""
        Dim trfound As Boolean
        trfound = False
        strSQL = "SELECT * from tblTransaction WHERE nbrStudentKey = " & CStr(StudentKey) & " AND nbrEventID = " & wEventID
        Dim objCn As Object = New OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
        objCn.open()
        Dim objCmd As OleDb.OleDbCommand = objCn.createCommand
        objCmd.CommandText = strSQL
        Dim dr As OleDb.OleDbDataReader = objCmd.ExecuteReader
        ' If several rows match, the values from the last row read are the ones checked below.
        Do While dr.Read
            trfound = True
            AmtPd = CDec(dr("curAmountPaid"))
            If IsDBNull(dr("curRefundAmount")) Then
                RefundAmt = 0
            Else
                RefundAmt = CDec(dr("curRefundAmount"))
            End If
            Pymt = CStr(dr("chrPaymentStatus"))
            ChkdIn = CBool(dr("chrCheckedIn"))
            If IsDBNull(dr("chrRefundCode")) Then
                RefundCode = ""
            Else
                RefundCode = CStr(dr("chrRefundCode"))
            End If
            RecStatus = CStr(dr("chrTxRecSts"))
            txtStudentType.Text = CStr(dr("chrFeesLevel"))
        Loop
        dr.Close()
        objCn.close()
        If trfound Then
            ' Example: AmtPd 10.00 and RefundAmt 10.00 give net 0, which is treated as refunded
            ' only if the refund code sorts after a single space, so a blank code does not count.
            net = CDec(AmtPd - RefundAmt)
            If net = 0 And RefundCode > " " Then
                DspMsg("Err", msg3)
                Exit Sub
            End If

            If ChkdIn = True Then
                DspMsg("Err", msg4)
                Exit Sub
            End If

            ' With type enforcement on, a ticket paid at 0 passes only if the fee for the
            ' student's type is zero; types other than the three listed are not checked here.
            If wEnforceStuType And AmtPd = 0 Then
                Select Case StuType
                    Case "ASB"
                        If wFees1 = "0.0000" Then

                        Else
                            DspMsg("Err", msg8)
                            Exit Sub
                        End If
                    Case "STUDENT"
                        If wFees2 = "0.0000" Then

                        Else
                            DspMsg("Err", msg8)
                            Exit Sub
                        End If
                    Case "OTHER"
                        If wFees3 = "0.0000" Then

                        Else
                            DspMsg("Err", msg8)
                            Exit Sub
                        End If
                    Case Else

                End Select
            End If
        Else
            ' With pre-registration required, a student without a transaction row is always turned
            ' away.
            If wPreRegister Then
                DspMsg("Err", msg9) 'play sound
                Exit Sub
                ' Exit since no transaction on file
            End If

            ' No ticket found: the student is admitted only when the fee for their type is zero,
            ' and unknown types are refused.
            Select Case StuType  'check StuType pmts against set pmt fees if no tx found
                Case "ASB"
                    If wFees1 = 0 Then
                        CreateAdmission()
                    Else
                        DspMsg("Err", msg2)  'play sound
                        Exit Sub
                    End If

                Case "STUDENT"
                    If wFees2 = 0 Then
                        CreateAdmission()
                    Else
                        DspMsg("Err", msg2)  'play sound
                        Exit Sub
                    End If

                Case "OTHER"
                    If wFees3 = 0 Then
                        CreateAdmission()
                    Else
                        DspMsg("Err", msg2)  'play sound
                        Exit Sub
                    End If

                Case Else
                    DspMsg("Err", msg2)  'play sound
                    Exit Sub

            End Select
        End If

        ' Also reached after CreateAdmission in the no-transaction branch, so the matching row
        ' is updated as checked in.
        UpdateTransaction()

    End Sub
    ''' <summary>
    ''' Updates the student's row for this event. "TA" marks the ticket checked in. Every other type
    ''' checks out the ACTIVE row by setting it INACTIVE and storing mins in curRefundAmount, so
    ''' mins must have been set first by AlreadyAdmitted.
    ''' </summary>
    Private Sub UpdateTransaction()
        Dim objCmd As OleDb.OleDbCommand
        Dim objCn As Object
        Dim strSQL As String
        Dim newID As Integer
        newID = wEventID

        If wEventType = "TA" Then
            strSQL = "UPDATE tblTransaction SET chrCheckedin = True, dteCheckInTime = '" & Now & "', dtmTxUpdated = '" & Now & "' WHERE (nbrStudentKey = " & StudentKey & " and nbrEventID = " & newID & ")"
            DspMsg("Inf", msg1)
        Else
            ' The ACTIVE filter means only the open visit is closed, and a later scan finds no
            ' active row and makes a new one.
            strSQL = "UPDATE tblTransaction SET dtmTxUpdated = '" & Now & "', chrTxRecSts = 'INACTIVE', curRefundAmount = " & mins & " WHERE (nbrStudentKey = " & StudentKey & " AND nbrEventID = " & newID & " AND chrTxRecSts = 'ACTIVE')"
            DspMsg("Out", msg10) ' play sound
            Panel7.BackColor = Color.Green
            lblCheckIn.Text = "Check Out:"
        End If
        objCn = New OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
        objCn.open()
        objCmd = New OleDb.OleDbCommand(strSQL, objCn)
        objCmd.CommandText = strSQL
        objCmd.executereader()
        objCn.close()
        cboBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Admits the student by inserting a zero-paid, checked-in row, unless an active row already
    ''' exists. For "IO" events an existing row is checked out instead, so scans alternate in, out,
    ''' in.
    ''' </summary>
    Private Sub CreateAdmission()
        Dim objCmd As OleDb.OleDbCommand
        Dim objCn As Object
        Dim itm As String = ""
        Dim strSQL As String
        Dim pmt As Decimal = 0
        Dim sts As String = "ACTIVE"

        ' Must run first: it sets AlrdyAdm and, when the row has a time, mins for a possible
        ' check-out.
        AlreadyAdmitted()
        If AlrdyAdm Then
            If wEventType = "IO" Then
                UpdateTransaction()
            Else
                DspMsg("Err", msg4) 'play sound
            End If
        Else
            objCn = New OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            objCmd = objCn.createCommand()
            If wEventType = "TA" Then
                itm = "WALK-IN"
            Else
                itm = "ADMIT"
            End If
            ' chrFeesLevel is the only ? placeholder and is filled from StuType, with an empty
            ' string used when StuType is Nothing.
            strSQL = "INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, curAmountPaid, chrPaymentStatus, chrCheckedIn, dteCheckInTime, dtmTxCreated, chrTxRecSts)VALUES (" & StudentKey & ", " & CStr(wEventID) & ", '" & itm & "', ?, " & pmt & ", 'N/A', True, '" & Now & "', '" & Now & "', '" & sts & "')"
            Panel7.BackColor = Color.Blue
            lblCheckIn.Text = "Check In:"
            objCn.open()
            objCmd.CommandText = strSQL
            objCmd.Parameters.AddWithValue("?", If(StuType, ""))
            objCmd.executereader()
            objCn.close()

            DspMsg("Inf", msg1) 'play sound
        End If

    End Sub

    ''' <summary>
    ''' Reopens the menu only when the window was closed some other way than the exit, attendee or
    ''' ticket-and-go buttons.
    ''' </summary>
    Private Sub frmCheckIn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not wTandGo Then
            If Not closeBtn Then
                frmMenu.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' t picks the colors and sound: "Err" red, "Inf" blue, "Out" green; any other value only
    ''' changes the text.
    ''' </summary>
    Private Sub DspMsg(ByVal t As String, ByVal m As String)
        lblMessages.Text = m
        Select Case t
            Case "Err"
                lblMessages.BackColor = Color.Red
                Panel2.BackColor = Color.Red
                lblMessages.ForeColor = Color.White
                PlaySound("4") 'play error sound 
            Case "Inf"
                lblMessages.BackColor = Color.Blue
                Panel2.BackColor = Color.Blue
                lblMessages.ForeColor = Color.White
                PlaySound("1") 'play info sound 
            Case "Out"
                lblMessages.BackColor = Color.Green
                Panel2.BackColor = Color.Green
                lblMessages.ForeColor = Color.White
                PlaySound("9") 'play check-out sound 
        End Select
    End Sub

    ''' <summary>
    ''' Fills the barcode drop-down. For "TA" and "T" it lists the event's attendees from
    ''' qryAttendees; otherwise it lists every student of the event's school year.
    ''' </summary>
    Private Sub LoadComboBox()
        Dim strSQL As String
        Dim objConn As OleDb.OleDbConnection
        Dim objCmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim cn As String = My.Settings.TicketDBConnectionString1
        If wEventType = "TA" Or wEventType = "T" Then
            strSQL = "SELECT nbrBarcode FROM qryAttendees WHERE nbrEventId = " & wEventID & " ORDER BY nbrBarcode"
        Else
            strSQL = "SELECT nbrBarcode FROM tblStudent WHERE chrSchoolYear = ? ORDER BY nbrBarcode"
        End If
        objConn = New OleDb.OleDbConnection(cn)
        objCmd = New OleDb.OleDbCommand(strSQL, objConn)
        ' Only the tblStudent query has a ? placeholder, so the year parameter is added for that
        ' query alone.
        If Not (wEventType = "TA" Or wEventType = "T") Then
            objCmd.Parameters.AddWithValue("?", If(wEventYear, ""))
        End If
        objConn.Open()
        dr = objCmd.ExecuteReader()
        cboBarcode.Items.Clear()
        While dr.Read
            cboBarcode.Items.Add(dr.Item(0))
        End While
        objConn.Close()
    End Sub
    ''' <summary>
    ''' Sets AlrdyAdm when the student has an ACTIVE row for this event and, if column 9 of that row
    ''' holds a date, works out mins from it; when the column is null, mins is left as it was.
    ''' </summary>
    Private Sub AlreadyAdmitted()
        AlrdyAdm = False
        Dim objCmd As OleDb.OleDbCommand
        Dim objCn As Object
        Dim dr As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim dteAdmitted As Date
        strSQL = "SELECT * from tblTransaction WHERE nbrStudentKey = " & CStr(StudentKey) & " AND nbrEventID = " & wEventID & " AND chrTxRecSts = 'ACTIVE' "
        objCn = New OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
        objCn.open()
        objCmd = objCn.createCommand
        objCmd.CommandText = strSQL
        dr = objCmd.ExecuteReader
        While dr.Read
            AlrdyAdm = True
            If IsDBNull(dr(9)) Then
            Else
                dteAdmitted = dr(9)
                minutes(dteAdmitted)
            End If
        End While
        dr.Close()
        objCn.close()
    End Sub
    ''' <summary>
    ''' Example: a row timed 10:00:00 and scanned out at 10:02:45 gives 2.75 minutes, truncated to
    ''' 2; scanned at 10:00:30 it gives 0, which is raised to 1.
    ''' </summary>
    Private Sub minutes(ByVal t As Date)
        Dim timeSpent As TimeSpan
        timeSpent = Nothing
        Dim time2 As Date
        time2 = Now
        timeSpent = time2.Subtract(t)
        mins = CInt(Int(timeSpent.TotalMinutes))
        If mins < 1 Then
            mins = 1
        End If
    End Sub
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowTopicID(1, 25)
    End Sub
    Private Sub btnTicketAndGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTicketAndGo.Click
        ' wTandGo stops FormClosing from reopening the menu, and the scanned barcode is passed on
        ' through wBarcode.
        wTandGo = True
        wBarcode = cboBarcode.Text
        frmTicketing.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Taller layout used when pictures are on: the photo sits at the right and the panels and
    ''' buttons move down below it.
    ''' </summary>
    Private Sub AltWindowDesign()

        Me.Height = 475
        Panel1.Height = 507
        PictureBox1.Top = 159
        PictureBox1.Left = 460
        Panel4.Top = 234
        Panel4.Left = 15
        Panel4.Width = 339
        Panel5.Top = 310
        Panel5.Width = 339
        Panel7.Top = 375
        Panel7.Left = 90
        btnHelp.Top = 385
        btnTicketAndGo.Top = 375
        btnViewAttendees.Top = 375
        btnExit.Top = 375

    End Sub

End Class
