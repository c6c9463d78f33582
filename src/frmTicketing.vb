' Runs a ticket-sales screen. A scanned or typed barcode is looked up in tblStudent for the
' event's school year, then checked for active status, permission and an earlier sale in
' tblTransaction. The sale is then priced either from the student type or by one of three fee
' buttons. Unknown barcodes open a student-entry dialog, and a no-ID mode creates a guest row with
' a generated barcode, optionally tied to a host student scanned into a second combo. Both
' cboBarcodeOK and cboHostOK must be set by Enter presses before a fee button can finish a sale.
' Every sale goes through the confirmation dialog, which either inserts a new transaction or
' reactivates a refunded one.
Imports System.Data.OleDb
Public Class frmTicketing
    ''' <summary>
    ''' Record key of the scanned student, set by getStudentSQL in "cbobarcode" mode and used by
    ''' HasPaid and CreateTransaction; it keeps its old value when a lookup finds no row.
    ''' </summary>
    Public StudentKey As Long
    ''' <summary>
    ''' Record key of the host student, set only by getStudentSQL in "cboHost" mode.
    ''' </summary>
    Public hostStuKey As Long
    Public RecStatus As String
    Public StuType As String
    Public EventKey As Integer
    ''' <summary>
    ''' Holds one of three strings: "False" (no earlier sale), "True" (a sale stands and must not be
    ''' repeated) or "Refunded" (a fully refunded sale that ConfirmSale reuses through
    ''' UpdateRefund).
    ''' </summary>
    Public AlreadyPaid As String
    Public tempCount As Integer = 0
    Public barcode As String
    ''' <summary>
    ''' Key of the last matching transaction row read by HasPaid; UpdateRefund rewrites that row.
    ''' </summary>
    Public TicketId As Integer
    ''' <summary>
    ''' Set by the Close and Attendees buttons, which open their own next form, so FormClosing does
    ''' not also show the menu.
    ''' </summary>
    Public closeBtn As Boolean = False
    Public sYear As String
    Public StuFound As Boolean = False
    Public switch As Boolean
    ''' <summary>
    ''' True while the form is in no-ID guest mode; toggleGuestBtn flips it, and buttonAction clears
    ''' it after the sale.
    ''' </summary>
    Public btnID As Boolean = False
    Public newID As Double
    Public prefix As String
    Public fullName As String
    ''' <summary>
    ''' Set when Enter is pressed in cboBarcode (or the no-ID button is used); buttonAction refuses
    ''' to sell until it is true, and CreateTransaction clears it.
    ''' </summary>
    Public cboBarcodeOK As Boolean = False
    ''' <summary>
    ''' Set by Enter in cboHost or by an empty host combo; cleared when cboHost gets focus and after
    ''' each transaction.
    ''' </summary>
    Public cboHostOK As Boolean = False

    Private Sub frmTicketing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The barcode list must be loaded before any scan, because ProcessEnter decides "known
        ' student" by an exact match in this list.
        loadComboValues()
        Me.Text = My.Settings.SchoolName
        sYear = EventYear(wEventDate)
        txtLastName.Text = " "
        txtFirstName.Text = " "
        txtStudentType.Text = " "

        ' These raw values are replaced at once by the currency-formatted text from EventSettings,
        ' and the fee buttons later parse that formatted text back with CDec.
        Fees1.Text = wFees1
        Fees2.Text = wFees2
        Fees3.Text = wFees3
        EventSettings()
        messages("Scan barcode ...", "S", "0")
        EnableButtons(False, "")
        lblSelect.Visible = False
        ' The no-ID guest button is offered only when the event allows guests.
        If wAllowGuests = True Then
            btnNoID.Visible = True
        Else
            btnNoID.Visible = False
        End If
        toggleHostFields(False)
        ' With pictures on, the form uses its wider layout and shows the default picture until a
        ' student is scanned.
        If My.Settings.UsePictures = True Then
            Me.Width = 617
            PictureBox1.ImageLocation = picLocation("", False, SchoolYear)

        Else
            Me.Width = 440
        End If
    End Sub
    Private Sub frmTicketing_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' In the check-in flow the barcode from the previous screen is prefilled, so the operator
        ' only has to press Enter.
        If wTandGo = True Then
            Label2.Visible = True
            cboBarcode.Text = wBarcode
        Else
            Label2.Visible = False
            cboBarcode.Text = ""
        End If
    End Sub
    Private Sub frmTicketing_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears the shared barcode and closes the add-student form so neither carries over to the
        ' next screen.
        wAddStuBarcode = ""
        frmAddStu.Close()
        If closeBtn = False Then
            frmMenu.Show()
        End If
    End Sub
    Private Sub EventSettings()
        lblEventName.Text = wEventName
        ' Fee labels show each fee in the current culture's currency format; this label text is
        ' the value the pricing code later reads.
        Fees1.Text = CDec(wFees1).ToString("C")
        Fees2.Text = CDec(wFees2).ToString("C")
        Fees3.Text = CDec(wFees3).ToString("C")
        txtFees1Label.Text = UCase(wFLabel1)
        txtFees2Label.Text = UCase(wFLabel2)
        txtFees3Label.Text = UCase(wFlabel3)
        btnSel1.Text = UCase(wFLabel1)
        btnSel2.Text = UCase(wFLabel2)
        btnSel3.Text = UCase(wFlabel3)
    End Sub

    ''' <summary>
    ''' Handles KeyDown, not the focus Enter event: only the Enter key confirms the barcode, and
    ''' marking it handled keeps the key from reaching the control.
    ''' </summary>
    Private Sub cboBarcode_Enter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBarcode.KeyDown
        If e.KeyValue = Keys.Enter Then
            cboBarcodeOK = True
            ProcessEnter()
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Main scan path: finds or creates the student, runs the status, permission and earlier-sale
    ''' checks, then either prices and confirms at once or waits for a fee button. Each error
    ''' message goes through messages with type "E", which also disables the fee buttons.
    ''' </summary>
    Private Sub ProcessEnter()
        wAddStuBarcode = cboBarcode.Text
        StuFound = False
        AlreadyPaid = "False" 'initialize this
        ' FindStringExact returns the index of the exact match or -1, so only a barcode loaded by
        ' loadComboValues counts as known.
        Dim ItemInList As String = cboBarcode.FindStringExact(wAddStuBarcode)
        If ItemInList = -1 Then 'barcode not found on File
            ' An empty entry or the all-zero barcode is ignored without opening the add-student
            ' dialog.
            If wAddStuBarcode = "" Or wAddStuBarcode = "000000" Then
                Exit Sub
            End If
            ' In no-ID mode the generated guest barcode is never in the list, so the scan stops
            ' here and the sale is finished by a fee button instead.
            If btnID = True Then Exit Sub
            PlaySound("3")
            prevPgm = "frmTicketing"
            ' The dialog is modal, so wAddStuReturn is read only after it closes; on "Save" the
            ' combos are reloaded so the new barcode becomes a known item.
            frmAddStu.ShowDialog()
            If wAddStuReturn = "Save" Then
                StuFound = True
                loadComboValues()
                cboBarcode.Text = wAddStuBarcode
                barcode = cboBarcode.Text
                wBarcode = barcode
                btnNoID.Enabled = True
            Else
                StuFound = False
                PictureBox1.ImageLocation = picLocation("", False, SchoolYear())
                Exit Sub
            End If
        Else 'barcode found on File
            StuFound = True
            wAddStuBarcode = cboBarcode.Text
            barcode = cboBarcode.Text
            wBarcode = barcode
        End If
        If StuFound = True Then
            getStudentSQL(barcode, "cbobarcode")
            PictureBox1.ImageLocation = picLocation(barcode, False, SchoolYear())
            ' The record status comes from the getStudentSQL call just above; inactive students
            ' are refused before any payment check.
            If RecStatus = "INACTIVE" Then
                messages("Student now INACTIVE", "E", "5")
                Exit Sub
            End If
            If wPermsApply = True And txtPermission.Text = "NO" Then
                messages("Student not permitted", "E", "5")
                Exit Sub
            End If
            ' HasPaid sets AlreadyPaid; "True" ends the scan here, while "Refunded" lets the sale
            ' go ahead and later rewrites the old row.
            HasPaid()
            If AlreadyPaid = "True" Then Exit Sub
            ' Automatic pricing applies only when types are enforced and guests are not allowed.
            ' Example: type "student" upper-cases to "STUDENT" and takes Fees2; any type other
            ' than ASB or STUDENT takes Fees3.
            If wEnforceStuType = True And wAllowGuests = False Then
                StuType = UCase(txtStudentType.Text)
                Select Case StuType
                    Case "ASB"
                        txtPayable.Text = CDec(Fees1.Text).ToString("C")
                    Case "STUDENT"
                        txtPayable.Text = CDec(Fees2.Text).ToString("C")
                    Case "OTHER"
                        txtPayable.Text = CDec(Fees3.Text).ToString("C")
                    Case Else
                        txtPayable.Text = CDec(Fees3.Text).ToString("C")
                End Select
                wStuName = txtFirstName.Text & " " & txtLastName.Text
                wAmountDue = txtPayable.Text
                txtPaymentSts.Text = "Unpaid"
                ConfirmSale()
            Else
                messages("Select payment amount", "S", "0")
                If wAllowGuests = True Then toggleHostFields(True)
                If wEnforceStuType = True Then
                    EnableButtons(True, StuType)
                Else
                    EnableButtons(True, "all")
                End If
                cboHost.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the modal confirmation dialog and, if wConfirmed is set, records the sale. A refunded
    ''' ticket is reused through UpdateRefund; every other case inserts a new row through
    ''' CreateTransaction.
    ''' </summary>
    Private Sub ConfirmSale()
        ' A guest keeps the plain name "GUEST" for the dialog; other names are trimmed and
        ' upper-cased, for example " ann " and "lee" become "ANN LEE".
        If txtFirstName.Text = "GUEST" Then
            wStuName = "GUEST"
        Else
            wStuName = Trim(UCase(txtFirstName.Text)) & " " & Trim(UCase(txtLastName.Text))
        End If
        wAmountDue = txtPayable.Text
        txtPaymentSts.Text = "Unpaid"
        messages("Click OK to confirm", "I", "9")
        printReceipt = False
        frmConfirmSale.ShowDialog()
        If wConfirmed = True Then
            If AlreadyPaid = "Refunded" Then
                UpdateRefund()
            Else
                CreateTransaction()
            End If
            ' After a confirmed sale the host fields and fee buttons are reset so the next scan
            ' starts from a clean screen.
            toggleHostFields(False)
            EnableButtons(False, "")
            cboBarcode.Enabled = True
            cboBarcode.Focus()
            messages("Scan next barcode ...", "I", "1")
        Else
            messages("Scan next barcode ...", "I", "0")
        End If
    End Sub
    Private Sub btnSel1_Click(sender As System.Object, e As System.EventArgs) Handles btnSel1.Click
        ' Each fee button prices from its label text and records the button caption as the fee
        ' level before the shared buttonAction runs.
        txtPayable.Text = CDec(Fees1.Text).ToString("C")
        StuType = btnSel1.Text
        buttonAction()

    End Sub
    Private Sub btnSel2_Click(sender As System.Object, e As System.EventArgs) Handles btnSel2.Click
        txtPayable.Text = CDec(Fees2.Text).ToString("C")
        StuType = btnSel2.Text
        buttonAction()

    End Sub
    Private Sub btnSel3_Click(sender As System.Object, e As System.EventArgs) Handles btnSel3.Click
        txtPayable.Text = CDec(Fees3.Text).ToString("C")
        StuType = btnSel3.Text
        buttonAction()

    End Sub
    ''' <summary>
    ''' Finishes a button-driven sale. It needs both Enter confirmations, writes the guest or host
    ''' details to tblStudent, confirms the sale, and leaves no-ID mode afterwards.
    ''' </summary>
    Private Sub buttonAction()
        wHostName = ""
        cboBarcode.Enabled = True
        ' An empty host combo means no host is involved, so it counts as confirmed and the host
        ' name is cleared.
        If cboHost.Text = "" Then
            cboHostOK = True
            tbHostName.Text = ""
        End If
        If cboBarcodeOK = False Or cboHostOK = False Then
            If cboBarcodeOK = False Then
                MsgBox("Confirm Student ID and press Enter to continue.")
                cboBarcode.Focus()
            End If
            If cboHostOK = False Then
                MsgBox("Confirm GUEST OF: Student ID and press Enter to continue.")
                cboHost.Focus()
            End If
        Else
            ' wStuType keeps the chosen button caption, while StuType may be overwritten with
            ' "GUEST" below and is what CreateTransaction stores as the fee level.
            wStuType = StuType
            ' host confirmed via cboHost_KeyDown()
            If btnID = True Or tbHostName.Text > " " Then
                wHostName = tbHostName.Text
                StuType = "GUEST"
                barcode = cboBarcode.Text
                Dim s As Object = cboBarcode.Text.Substring(0, 1)
                ' A barcode starting with Y or Z gets a new tblStudent row through writeGuestID;
                ' any other barcode keeps its row and only has the host name stored by
                ' updateStudent.
                If cboBarcode.Text.Substring(0, 1) = "Y" Or cboBarcode.Text.Substring(0, 1) = "Z" Then
                    writeGuestID()
                Else
                    updateStudent()
                End If
            Else 'student from File invited guest - OK via cboBarcode_Enter()
                updateStudent()
            End If

            ' btnID must still be true during ConfirmSale, because CreateTransaction uses it to
            ' reload the key of the guest row just written; only then is no-ID mode turned off.
            ConfirmSale()
            If btnID = True Then toggleGuestBtn() 'adjust display when admitting 'no id' guest
            btnID = False
        End If
    End Sub
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        closeBtn = True
        ' In the check-in flow the form returns to the check-in screen and clears the flag;
        ' otherwise it returns to the menu.
        If wTandGo = True Then
            wTandGo = False
            frmCheckIn.Show()
        Else
            frmMenu.Show()
        End If
        Me.Close()
    End Sub
    Private Sub btnClose_MouseLeave(sender As Object, e As System.EventArgs) Handles btnClose.MouseLeave
    End Sub
    Private Sub btnAttendees_Click(sender As System.Object, e As System.EventArgs) Handles btnAttendees.Click
        closeBtn = True
        prevPgm = "frmTicketing"
        frmAttendees.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The no-ID button supplies its own barcode, so the barcode confirmation is treated as done
    ''' before guest mode is toggled.
    ''' </summary>
    Private Sub btnGuest_Click(sender As System.Object, e As System.EventArgs) Handles btnNoID.Click
        cboBarcodeOK = True
        toggleGuestBtn()

    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        ShowTopicID(1, 24)
    End Sub
    ''' <summary>
    ''' Inserts the ticket row for the current student and event, then resets the screen and both
    ''' confirmation flags so the next sale must be confirmed again.
    ''' </summary>
    Private Sub CreateTransaction()
        If AlreadyPaid = "True" Then
            txtPaymentSts.Text = "Sale Void"
            messages("Scan next barcode", "S", "0")
            cboBarcode.Focus()
        Else
            ' For a no-ID guest the student key is read from the row writeGuestID just inserted,
            ' using the generated barcode.
            If btnID = True Then
                getStudentSQL(cboBarcode.Text, "cbobarcode")
            End If
            ' These locals shadow the form fields of the same names, so the stored record status
            ' is always "ACTIVE" whatever the student's own status was.
            Dim EventKey As Integer = wEventID
            Dim ticketItem As String = "Ticket"
            Dim RecStatus As String = "ACTIVE"
            txtPaymentSts.Text = "PAID"
            Dim dbConnString As String = My.Settings.TicketDBConnectionString1
            Dim strSQL As String
            ' In the check-in flow the row is also marked as checked in, with the current time.
            If wTandGo = True Then
                Dim checkedIn As Boolean = True
                Dim DT As DateTime = Now
                strSQL = "INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, " _
                & "curAmountPaid, chrPaymentStatus, dtmTxCreated, chrTxRecSts, chrCheckedIn, dteCheckInTime) " _
                & "VALUES (" & StudentKey & ", " & EventKey & ", ?" _
                & ",  ?, '" & txtPayable.Text & "', ?" _
                & ",  '" & Now & "', ?" _
                & ", " & checkedIn & ", '" & DT & "')"
            Else
                strSQL = "INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, " _
                & "curAmountPaid, chrPaymentStatus, dtmTxCreated, chrTxRecSts) " _
                & "VALUES (" & StudentKey & ", " & EventKey & ", ?" _
                & ",  ?, '" & txtPayable.Text & "', ?" _
                & ",  '" & Now & "', ?)"
            End If
            Dim myConnection As Object = New OleDbConnection(dbConnString)
            myConnection.open()
            Try
            Dim comm As New OleDb.OleDbCommand(strSQL, myConnection)
            ' OleDb placeholders are positional, so these four values must be added in the same
            ' order as the ? marks: item, fee level, payment status, record status.
            comm.Parameters.AddWithValue("?", ticketItem)
            comm.Parameters.AddWithValue("?", If(StuType, ""))
            comm.Parameters.AddWithValue("?", txtPaymentSts.Text)
            comm.Parameters.AddWithValue("?", RecStatus)
            comm.ExecuteNonQuery()
            comm.CommandText = strSQL
            Finally
            ' The connection is closed even when the insert throws.
            myConnection.close()
            End Try
        End If
        btnNoID.Enabled = True
        If wTandGo = True Then
            messages("ENTER! Scan next ...", "I", "0")
        Else
            messages("Scan next barcode ...", "I", "0")
        End If

        EnableButtons(False, "")
        cboBarcodeOK = False
        cboHostOK = False
        cboBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Loads one student by barcode and the event's school year. In "cbobarcode" mode it fills the
    ''' name, type, grade, permission and status fields; in "cboHost" mode it sets only hostStuKey
    ''' and fullName.
    ''' </summary>
    Private Sub getStudentSQL(ByVal bcode As String, ByVal whichSQL As String)
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1

        Dim validSQL As String = "SELECT * FROM tblStudent WHERE nbrBarcode = ?" _
            & " and chrSchoolYear = ? "
        Dim myConnection As Object = New OleDbConnection(dbConnString)
        myConnection.open()
        Dim myCommand As OleDbCommand
        myCommand = myConnection.CreateCommand()
        myCommand.CommandText = validSQL
        myCommand.Parameters.AddWithValue("?", If(bcode, ""))
        myCommand.Parameters.AddWithValue("?", If(wEventYear, ""))
        Dim myReader As OleDbDataReader
        myReader = myCommand.ExecuteReader()
        Try
        While (myReader.Read())
            ' Setting whichSQL to "null" after the first row means any later rows match neither
            ' branch, so only the first match is used.
            If whichSQL = "cbobarcode" Then
                StudentKey = myReader("lngzStuKey") '    Get record key
                txtLastName.Text = myReader("chrLastName")
                txtFirstName.Text = myReader("chrFirstName")
                txtStudentType.Text = myReader("chrStudentType")
                StuType = UCase(txtStudentType.Text)
                wStuType = StuType
                ' An empty grade shows as "0" and an empty permission as "YES", so a missing value
                ' never blocks entry.
                If myReader("chrGrade") = "" Then
                    txtGrade.Text = "0"
                Else
                    txtGrade.Text = myReader("chrGrade")
                End If
                If myReader("chrPermission") = "" Then
                    txtPermission.Text = "YES"
                Else
                    txtPermission.Text = myReader("chrPermission")
                End If
                RecStatus = myReader("chrRecStatus")
                fullName = Trim(myReader("chrFirstName")) & " " & Trim(myReader("chrLastName"))
                whichSQL = "null"
            End If
            If whichSQL = "cboHost" Then
                hostStuKey = myReader("lngzStuKey") '    Get record key
                fullName = Trim(myReader("chrFirstName")) & " " & Trim(myReader("chrLastName"))
                whichSQL = "null"
            End If

        End While
        Finally
        myReader.Close()
        myConnection.close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a guest student row for the event year under the barcode in cboBarcode. It uses the
    ''' typed names upper-cased, fixed type, grade, permission and status values, and the host name
    ''' in chrSpare.
    ''' </summary>
    Private Sub writeGuestID()
        Dim sYear As String = wEventYear
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1
        Dim myConnection As Object = New OleDbConnection(dbConnString)
        myConnection.open()
        Try

        Dim strSQL As String = "INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName," _
      & "chrLastName, chrStudentType, chrGrade, chrPermission, chrSpare, dtmStuCreated, " _
      & " dtmStuUpdated, chrRecStatus)" _
      & "VALUES ( ?, ?, ?, ?, 'GUEST', '99', 'YES', ?, '" _
      & Now & "', '" & Now & "', 'ACTIVE')"

        Dim comm As New OleDbCommand(strSQL, myConnection)
        ' Parameters follow the order of the five ? marks: year, barcode, first name, last name,
        ' host name.
        comm.Parameters.AddWithValue("?", If(sYear, ""))
        comm.Parameters.AddWithValue("?", cboBarcode.Text)
        comm.Parameters.AddWithValue("?", UCase(txtFirstName.Text))
        comm.Parameters.AddWithValue("?", UCase(txtLastName.Text))
        comm.Parameters.AddWithValue("?", tbHostName.Text)
        comm.ExecuteNonQuery()
        comm.CommandText = strSQL

        Finally
        myConnection.close()
        End Try

    End Sub
    ''' <summary>
    ''' Decides whether the student already has a ticket for the current event. Columns are read by
    ''' position, and with several matching rows only the last row's values remain.
    ''' </summary>
    Private Sub HasPaid()
        EventKey = wEventID
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1

        Dim validSQL As String = "SELECT * from tblTransaction WHERE nbrStudentKey = " & StudentKey _
            & " AND nbrEventID = " & EventKey
        Dim Amt As Decimal
        Dim Refund As Decimal
        Dim paidType As String
        Dim myConnection As Object = New OleDbConnection(dbConnString)
        myConnection.open()
        Dim refundDt As String = ""
        Dim myCommand As OleDbCommand
        myCommand = New OleDbCommand(validSQL, myConnection)
        myCommand.CommandText = validSQL
        Dim myReader As OleDbDataReader
        myReader = myCommand.ExecuteReader()
        ' Reset before the read so that no matching row means "False".
        AlreadyPaid = "False"
        While (myReader.Read())

            AlreadyPaid = "True"
            TicketId = myReader.Item(0)
            paidType = myReader.Item(7)
            Amt = myReader.Item(5)
            If IsDBNull(myReader.Item(10)) Then
                Refund = 0
            Else
                Refund = myReader.Item(10)
            End If
            If IsDBNull(myReader.Item(11)) Then
                refundDt = ""
            Else
                refundDt = CStr(myReader.Item(11))
            End If
        End While
        myReader.Close()
        myConnection.close()
        ' Example: paid 10 and refunded 4 leaves 6, so the sale stands; paid 10, refunded 10 with
        ' a refund date gives "Refunded" and allows a new sale.
        If AlreadyPaid = "True" Then
            If Amt - Refund > 0 Then 'refund was partial
                messages("Student already paid", "E", "5")
                txtPaymentSts.Text = "Invalid"
                Exit Sub
            End If
            If Amt = 0 And refundDt = "" Then 'sale was voided and record was deleted
                messages("Student already paid", "E", "5")
                txtPaymentSts.Text = "Invalid"
                Exit Sub
            End If
            AlreadyPaid = "Refunded"
            txtPaymentSts.Text = "Unpaid"
        Else
        End If
    End Sub
    ''' <summary>
    ''' Reactivates the refunded transaction found by HasPaid (row TicketId): it clears the refund
    ''' amount and code, stores the new payable amount, and marks it paid.
    ''' </summary>
    Private Sub UpdateRefund()
        Dim ekey As Integer = wEventID
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1

        ' The payable text is parsed back with CDec, so it must be the currency string produced by
        ' the fee labels.
        Dim strSQL As String = "UPDATE tblTransaction SET chrRefundCode = ' ', " _
        & "curRefundAmount = " & CDec(0) & ", dtmTxUpdated = '" & Now _
        & "', curAmountPaid = " & CDec(txtPayable.Text) _
        & ", chrPaymentStatus = 'PAID' WHERE (lngzTicketId = " & TicketId & ")"
        Dim myConnection As Object = New OleDbConnection(dbConnString)
        myConnection.open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(strSQL, myConnection)
        cmd.CommandText = strSQL
        cmd.ExecuteReader()
        myConnection.close()
        messages("Scan next barcode ...", "S", "1")
        txtPaymentSts.Text = "PAID"
        cboBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Stores the host name against the student row for this barcode and event year; when no host
    ''' was confirmed the name is empty and the column is cleared.
    ''' </summary>
    Private Sub updateStudent()
        'Update the record with Host Name and updated date 
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1
        Dim strSQL As String = "UPDATE tblStudent SET chrSpare = ?" _
            & ", dtmStuUpdated = '" _
            & Now & "' WHERE (nbrBarcode = ? AND chrSchoolYear = ? )"
        Dim myConnection As Object = New OleDbConnection(dbConnString)
        myConnection.open()
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(strSQL, myConnection)
        cmd.CommandText = strSQL
        ' Parameter order must match the ? marks: host name, barcode, school year.
        cmd.Parameters.AddWithValue("?", tbHostName.Text)
        cmd.Parameters.AddWithValue("?", cboBarcode.Text)
        cmd.Parameters.AddWithValue("?", If(wEventYear, ""))
        cmd.ExecuteReader()

        myConnection.close()
    End Sub
    ''' <summary>
    ''' Asks clsStudent for the next guest barcode and puts it in both the combo and the shared
    ''' wBarcode.
    ''' </summary>
    Private Sub getNewID()
        Dim newBarcode As New clsStudent
        newBarcode.GetNextGuestID()
        cboBarcode.Text = newBarcode.GuestID
        wBarcode = cboBarcode.Text

    End Sub

    ''' <summary>
    ''' Shows a status message, plays the given sound, and colours the panel by type. "S" is blue,
    ''' "E" is red and also disables the fee buttons, "I" is white; any other type keeps the current
    ''' colours.
    ''' </summary>
    Private Sub messages(ByVal msg As String, ByVal type As String, ByVal song As String)
        Me.msg.Text = msg
        PlaySound(song)
        Select Case type
            Case "S"
                Panel2.BackColor = Color.Blue
                Me.msg.BackColor = Color.Blue
                Me.msg.ForeColor = Color.Yellow
            Case "E"
                Panel2.BackColor = Color.Red
                Me.msg.BackColor = Color.Red
                Me.msg.ForeColor = Color.White
                EnableButtons(False, "")
            Case "I"
                Panel2.BackColor = Color.White
                Me.msg.BackColor = Color.White
                Me.msg.ForeColor = Color.Blue
        End Select
    End Sub
    ''' <summary>
    ''' Fills both combos from the same ordered barcode list for the event year. The host combo is
    ''' filled only when guests are allowed, so without guests every host lookup fails.
    ''' </summary>
    Private Sub loadComboValues()
        cboBarcode.Items.Clear()
        cboHost.Items.Clear()
        'Build connection string
        Dim dbConnString As String = My.Settings.TicketDBConnectionString1
        Dim mySQLString As String = "SELECT nbrBarcode FROM tblStudent WHERE chrSchoolYear = ?" _
            & " ORDER BY nbrBarcode"
        Dim myConnection As New OleDbConnection(dbConnString)
        Dim myCommand As New OleDbCommand(mySQLString, myConnection)
        myCommand.Parameters.AddWithValue("?", If(wEventYear, ""))

        myConnection.Open()
        Dim myReader As OleDbDataReader = myCommand.ExecuteReader()
        Do While myReader.Read
            cboBarcode.Items.Add(myReader.Item(0))
            If wAllowGuests = True Then cboHost.Items.Add(myReader.Item(0))
        Loop
        myConnection.Close()
    End Sub
    ''' <summary>
    ''' When on, all three fee buttons are first disabled and then only those for the given type are
    ''' enabled. "all" enables every button, ASB maps to button 1, STUDENT to 2, and OTHER or GUEST
    ''' to 3. An empty or unknown type leaves all of them shown but disabled. The parameter hides
    ''' the field of the same name.
    ''' </summary>
    Private Sub EnableButtons(ByVal switch As Boolean, ByVal sType As String)
        If switch = True Then
            btnSel1.Enabled = False
            btnSel2.Enabled = False
            btnSel3.Enabled = False
            Select Case sType
                Case ""
                Case "all"
                    btnSel1.Enabled = True
                    btnSel2.Enabled = True
                    btnSel3.Enabled = True
                Case "ASB"
                    btnSel1.Enabled = True
                Case "STUDENT"
                    btnSel2.Enabled = True
                Case "OTHER"
                    btnSel3.Enabled = True
                Case "GUEST"
                    btnSel3.Enabled = True
            End Select
            lblSelect.Visible = True
            btnSel1.ForeColor = Color.White
            btnSel2.ForeColor = Color.White
            btnSel3.ForeColor = Color.White
            btnSel1.Visible = True
            btnSel2.Visible = True
            btnSel3.Visible = True
            ' The fee buttons and the fee caption labels occupy the same display, so one set is
            ' hidden whenever the other is shown.
            txtFees1Label.Visible = False
            txtFees2Label.Visible = False
            txtFees3Label.Visible = False
        Else
            lblSelect.Visible = False
            btnSel1.ForeColor = Color.DarkRed
            btnSel2.ForeColor = Color.DarkRed
            btnSel3.ForeColor = Color.DarkRed
            btnSel1.Enabled = False
            btnSel2.Enabled = False
            btnSel3.Enabled = False
            btnSel1.Visible = False
            btnSel2.Visible = False
            btnSel3.Visible = False

            txtFees1Label.Visible = True
            txtFees2Label.Visible = True
            txtFees3Label.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Switches no-ID guest mode on or off. Turning it on makes the name fields editable with
    ''' default guest text, generates a barcode and opens the host fields; turning it off restores
    ''' the read-only, empty scan screen.
    ''' </summary>
    Private Sub toggleGuestBtn()
        If btnID = False Then
            btnID = True
            toggleHostFields(True)
            txtFirstName.ReadOnly = False
            txtFirstName.TabStop = True
            txtFirstName.BackColor = Color.White
            txtFirstName.Text = "GUEST"
            txtLastName.ReadOnly = False
            txtLastName.TabStop = True
            txtLastName.BackColor = Color.White
            txtLastName.Text = "No ID"
            txtStudentType.Text = "GUEST"
            StuType = txtStudentType.Text
            If wEnforceStuType = False Then
                EnableButtons(True, "all")
            Else
                EnableButtons(True, StuType)
            End If
            ' The new barcode is set before ProcessEnter, which then stops early because btnID is
            ' true and the barcode is not in the list.
            getNewID()
            wStuName = txtFirstName.Text & " " & txtLastName.Text
            messages("Edit name. Select payment amount", "S", "0")
            txtFirstName.Focus()
            ProcessEnter()
        Else
            btnID = False
            toggleHostFields(False)
            txtFirstName.ReadOnly = True
            txtFirstName.TabStop = False
            txtFirstName.BackColor = Color.PowderBlue
            txtFirstName.Text = ""
            txtLastName.ReadOnly = True
            txtLastName.TabStop = False
            txtLastName.BackColor = Color.PowderBlue
            txtLastName.Text = ""
            cboBarcode.Text = ""
            txtStudentType.Text = ""

            btnNoID.Enabled = True
            EnableButtons(False, "")
            messages("Scan next barcode ...", "S", "0")
            cboBarcode.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Enabling clears the host name to an empty string, so buttonAction sees no host until one is
    ''' scanned. Disabling clears the host combo and shows grey placeholder text.
    ''' </summary>
    Private Sub toggleHostFields(ByVal enabled As Boolean)
        If enabled = True Then
            cboHost.Enabled = True
            tbHostName.BackColor = Color.PowderBlue
            tbHostName.BorderStyle = BorderStyle.FixedSingle
            tbHostName.Text = ""
            tbHostName.ForeColor = Color.Black
            lblHost.ForeColor = Color.Black
        Else
            cboHost.Enabled = False
            cboHost.Text = ""
            tbHostName.BackColor = Color.Gainsboro
            tbHostName.BorderStyle = BorderStyle.Fixed3D
            tbHostName.Text = "Only used when guests are invited"
            tbHostName.ForeColor = Color.Gray
            lblHost.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Validates a host barcode on Enter. It must be in the host list and differ from the guest's
    ''' barcode; on success the host name is shown and the sale is limited to the GUEST fee button.
    ''' </summary>
    Private Sub cboHost_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHost.KeyDown
        If e.KeyValue = Keys.Enter Then
            ' The flag is set on every Enter; the failing branches disable the fee buttons, so no
            ' sale can start until a valid host is entered.
            cboHostOK = True
            Dim ItemInList As String = cboHost.FindStringExact(cboHost.Text)
            If ItemInList = -1 Then 'host barcode not found on File
                MsgBox("Student ID not found on File")
                EnableButtons(False, "")
            ElseIf cboHost.Text = cboBarcode.Text Then
                MsgBox("Guest and 'Guest of:' Student cannot be the same person." & vbCrLf _
                       & "Enter a new host Student ID.")
                EnableButtons(False, "")
            Else
                getStudentSQL(cboHost.Text, "cboHost")
                tbHostName.Text = fullName
                wHostName = tbHostName.Text
                txtStudentType.Text = "GUEST"
                StuType = txtStudentType.Text
                EnableButtons(True, StuType)
            End If
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' While a host is being entered the barcode combo is locked and the host confirmation is
    ''' reset; buttonAction re-enables the barcode combo.
    ''' </summary>
    Private Sub cboHost_Enter(sender As Object, e As System.EventArgs) Handles cboHost.Enter
        cboBarcode.Enabled = False
        messages("Scan 'host' Student, or Select Amount", "S", "0")
        cboHostOK = False
    End Sub

    ''' <summary>
    ''' When types are enforced and guests are allowed, it ends with host fields on and buttons
    ''' limited to StuType, whatever the two flags are; in every other case it leaves host fields on
    ''' and all three buttons enabled.
    ''' </summary>
    Private Sub setDisplays(ByVal buttonsOn As Boolean, ByVal hostFieldsOn As Boolean)
        toggleHostFields(True)
        EnableButtons(True, "all")

        If wEnforceStuType = True Then
            If wAllowGuests = True Then
                If buttonsOn = True Then
                    toggleHostFields(True)
                    EnableButtons(True, StuType)
                Else
                    toggleHostFields(True)
                    EnableButtons(True, StuType)
                End If
                If hostFieldsOn = True Then
                    toggleHostFields(True)
                    EnableButtons(True, StuType)
                Else
                    toggleHostFields(True)
                    EnableButtons(True, StuType)
                End If
            Else

            End If
        Else
            If wAllowGuests = True Then

            Else

            End If
        End If
    End Sub
End Class
