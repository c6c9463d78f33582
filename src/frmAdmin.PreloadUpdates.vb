' Handles two admin jobs on the student ticket database: preloading an event's tickets by student
' barcode, and setting permission or student-type values either for every student in the current
' school year or for the barcodes listed in a comma-separated file. For a preload, LoadEvent finds
' or creates the student for the shared barcode and sYear. Then calcAmountDue turns the student
' type into a fee string, and createTransaction records one paid ticket per student and event.
' StudentKey, pStuType and wAmountDue carry the data between these steps as form fields. For
' updates, cboAction fixes sqlType, which the submit and upload buttons read to choose their
' UPDATE; the file readers share pathName and first show one record so the user can confirm the
' layout before uploading.
Imports System.IO
Imports System.Data.OleDb
Imports System.Math
Partial Public Class frmAdmin
    Inherits System.Windows.Forms.Form

    Private Sub GetFirstEventRecord()
        ' Comma splitter; only the first field, the student ID, is used.
        Dim strValues() As Char = New Char(0) {","}

        ' OpenOrCreate creates an empty file if pathName does not exist; an empty file yields a
        ' Nothing line, so Split throws and the DATA PROBLEM dialog appears.
        Dim fStream As New System.IO.FileStream(pathName, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite)
        Dim sReader As New System.IO.StreamReader(fStream)
        Dim sLine As String
        Dim sVals() As String

        FirstTime = True
        duplicates = 0


        ' The loop runs at most twice. With CheckBox2 ticked, the first pass consumes a header
        ' line and the second reads the first data line; otherwise the first pass reads it. Either
        ' way the first data row's first field lands in tbStuId, e.g. "12345,Smith" shows 12345.
        Do While (True)
            If FirstTime And CheckBox2.Checked Then
                FirstTime = False
                sLine = sReader.ReadLine()

            Else
                sLine = sReader.ReadLine()
                Try
                    sVals = sLine.Split(strValues)
                    tbStuId.Text = sVals(0)
                Catch ex As Exception
                    wAppMessage = "DATA PROBLEM"
                    dlgGenMsg.ShowDialog()
                End Try
                Exit Do
            End If

        Loop

        ' Closing the reader also closes fStream.
        sReader.Close()
    End Sub

    Private Sub LoadEvent()
        ' Any error, including one raised inside calcAmountDue or createTransaction, jumps to
        ' errHandler, which closes what is open and reports a failed upload.
        On Error GoTo errHandler
        strSQL = "SELECT * FROM tblStudent WHERE nbrBarcode = ? and chrSchoolYear = ?"
        Dim sConn
        sConn = New OleDb.OleDbConnection(strConn)
        sConn.open()
        Dim selectCmd As OleDbCommand = sConn.CreateCommand
        found = False
        selectCmd.CommandText = strSQL
        ' OleDb matches ? placeholders by position, not name, so the barcode must be added before
        ' the year; a Nothing barcode or year is sent as an empty string.
        selectCmd.Parameters.AddWithValue("@barcode", If(barcode, ""))
        selectCmd.Parameters.AddWithValue("@year", If(sYear, ""))
        Dim rows1 As OleDbDataReader = selectCmd.ExecuteReader
        ' If several rows match, the last one read supplies StudentKey from column 0 and pStuType
        ' from column 5, so those column positions in tblStudent matter.
        While rows1.Read
            found = True
            StudentKey = rows1(0)
            pStuType = rows1(5)
        End While

        rows1.Close()

        ' An unknown barcode gets a placeholder student named PLEASE EDIT, typed STUDENT, with
        ' grade '?' as a quoted literal. The only parameters are therefore year then barcode, in
        ' the order of their columns.
        If Not found Then
            fName = "PLEASE"
            lName = "EDIT"
            strSQL = "INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName,chrLastName, chrStudentType, chrGrade, chrPermission," & _
             "dtmStuCreated,  dtmStuUpdated, chrRecStatus)" & _
             "VALUES ( ?, ?, '" & UCase(fName) & "', '" & UCase(lName) & "', '" & _
             "STUDENT','?','YES', '" & Now() & "', '" & Now() & "', '" & "ACTIVE" & "')"
            Dim Cmd2 As New OleDbCommand(strSQL, sConn)
            Cmd2.Parameters.AddWithValue("@year", If(sYear, ""))
            Cmd2.Parameters.AddWithValue("@barcode", If(barcode, ""))
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = strSQL
            pStuType = "STUDENT"
            ' The new student's key is read as the largest lngzStuKey in the table, which relies
            ' on the row just inserted holding the highest key.
            strSQL = "SELECT MAX(lngzStuKey) from tblStudent"
            Dim Cmd3 As New OleDbCommand(strSQL, sConn)
            Dim StudentKey2 As Long = Cmd3.ExecuteScalar

            StudentKey = StudentKey2
            ' Records the barcode in the desktop missing-IDs file.
            writeOutfile(barcode)

        End If
        ' createTransaction opens its own connection, so this one can be closed first.
        ' calcAmountDue must run before it so that wAmountDue matches pStuType.
        sConn.close()
        calcAmountDue()
        createTransaction()

        Exit Sub
errHandler:
        ' rows1 may already be closed if the failure came later; closing a closed reader or
        ' connection again has no effect.
        If rows1 IsNot Nothing Then rows1.Close()
        If sConn IsNot Nothing Then sConn.close()
        MsgBox("Upload unexpectedly failed. Possible corrupt data.")
    End Sub

    Private Sub btnAttendance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendance.Click
        prevPgm = "frmAdmin"
        frmAttendees.ShowDialog()
    End Sub

    Private Sub calcAmountDue()
        ' Uppercasing makes the match case-insensitive, so "asb" prices as ASB. Anything other
        ' than ASB or STUDENT, including an empty type, pays wFees3. ToString("C") uses the
        ' current culture, e.g. 5 becomes "$5.00" under en-US, and that string is what
        ' createTransaction stores as the amount paid.
        pStuType = UCase(pStuType)

        Select Case pStuType
            Case "ASB"
                wAmountDue = CDec(wFees1).ToString("C")
            Case "STUDENT"
                wAmountDue = CDec(wFees2).ToString("C")
            Case "OTHER"
                wAmountDue = CDec(wFees3).ToString("C")
            Case Else
                wAmountDue = CDec(wFees3).ToString("C")
        End Select
    End Sub

    Private Sub createTransaction()
        ' Uses the settings connection string, not the form-level strConn.
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim conn

        conn = New OleDb.OleDbConnection(strConn)
        conn.open()

        ' StudentKey and wEventID are concatenated into the SQL as numbers.
        Dim findRecord As String = "SELECT * from tblTransaction WHERE nbrStudentKey = " & StudentKey & " AND nbrEventID = " & wEventID
        Dim Cmd2 As New OleDbCommand(findRecord, conn)
        Cmd2.CommandText = findRecord
        Dim rows As OleDbDataReader = Cmd2.ExecuteReader
        Dim itemFound As Boolean = False

        ' Any existing row for this student and event counts as a ticket already held, so this
        ' method adds at most one ticket per student per event.
        While rows.Read
            itemFound = True
        End While
        rows.Close()

        If itemFound Then
            'Let's not add it to transaction. Dupe is not a problem
        Else
            'Okay. Add the ticket for student in current event
            Dim mySQL As String = "INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, curAmountPaid, chrPaymentStatus, dtmTxCreated, chrTxRecSts) " & _
                "VALUES (" & _
                StudentKey & ", " & wEventID & ", '" & _
                "TICKET" & "',  ?, '" & wAmountDue & "', '" & _
                "PAID" & "',  '" & _
                Now() & "', '" & "ACTIVE" & "')"

            ' The single ? is chrFeesLevel, filled from pStuType; the amount is the currency
            ' string from calcAmountDue, and the status is always PAID.
            Dim Cmd As New OleDbCommand(mySQL, conn)
            Cmd.Parameters.AddWithValue("@stuType", If(pStuType, ""))
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = mySQL
            ' With late binding, Text + 1 adds numerically, e.g. "4" becomes 5, so the box must
            ' already hold a number.
            tbCountPreLoad.text = tbCountPreLoad.Text + 1   ' add 1 more rec processed to Admin form

        End If

        conn.close()
    End Sub

    Private Sub progressBar()
        ' Steps pb1 once per 50 calls and wraps it to zero once the value reaches 100. For
        ' example, 120 records give two steps, with 20 calls carried toward the next one.
        totRecs = totRecs + 1
        If totRecs = 50 Then
            totRecs = 0
            pb1.PerformStep()
            If pb1.Value >= 100 Then pb1.Value = 0
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Steps on every tick and wraps at 100, so the bar shows activity rather than a fraction
        ' done.
        pb1.PerformStep()
        If pb1.Value < 100 Then
        Else
            pb1.Value = 0
        End If
    End Sub

    Private Sub cboAction_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAction.SelectedValueChanged
        ' sqlType codes read by the submit and upload handlers: 0 means nothing; 1 and 2 set
        ' permission or student type for the whole school year; 3 and 4 set them for barcodes read
        ' from a file.
        cboValues.Focus()
        Select Case cboAction.Text

            Case "None"
                pnlValues.Visible = False
                pnlUpdate.Visible = False
                cboValues.Items.Clear()
                cboValues.Text = ""
                cboAction.Focus()
                sqlType = 0

            Case "Reset ALL Permissions"
                pnlValues.Visible = True
                pnlUpdate.Visible = False
                cboValues.Items.Clear()
                cboValues.Text = ""
                cboValues.Items.Add("YES")
                cboValues.Items.Add("NO")
                sqlType = 1

            Case "Reset ALL Student Types"
                pnlValues.Visible = True
                pnlUpdate.Visible = False
                cboValues.Items.Clear()
                cboValues.Text = ""
                cboValues.Items.Add("ASB")
                cboValues.Items.Add("STUDENT")
                cboValues.Items.Add("OTHER")
                sqlType = 2

            ' Any other choice shows the file upload panel; sqlType stays 0 unless the text is one
            ' of the two upload actions.
            Case Else
                pnlUpdate.Visible = True
                pnlValues.Visible = False
                cboValues.Items.Clear()
                cboValues.Text = ""
                sqlType = 0     ' Nothing done yet. 
                Select Case cboAction.Text
                    Case "Upload Permissions from a file"
                        cboValues.Items.Clear()
                        cboValues.Text = ""
                        cboValues.Items.Add("YES")
                        cboValues.Items.Add("NO")
                        sqlType = 3

                    Case "Upload Student Types from a file"
                        cboValues.Items.Clear()
                        cboValues.Text = ""
                        cboValues.Items.Add("ASB")
                        cboValues.Items.Add("STUDENT")
                        cboValues.Items.Add("OTHER")
                        sqlType = 4

                End Select

        End Select

    End Sub

    Private Sub btnSubmitUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmitUpdates.Click
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim sConn
        Dim sSQL As String
        Dim sYear As String
        ' A value is required before any connection opens.
        If cboValues.Text = "" Then
            MsgBox("Value must be selected")
            cboValues.Focus()
            Return
        End If
        sConn = New OleDb.OleDbConnection(strConn)
        sYear = SchoolYear()
        sConn.open()
        ' Types 1 and 2 each change every tblStudent row for the current school year.
        Select Case sqlType
            Case 1
                sSQL = "UPDATE tblStudent SET chrPermission = ? WHERE (chrSchoolYear = ? )"
            Case 2
                sSQL = "UPDATE tblStudent SET chrStudentType = ? WHERE (chrSchoolYear = ? )"
            Case Else
                sSQL = ""
        End Select
        Dim Cmd1 As New OleDbCommand(sSQL, sConn)
        Cmd1.CommandText = sSQL
        ' Value then year, matching the order of the ? marks.
        Cmd1.Parameters.AddWithValue("@value", cboValues.Text)
        Cmd1.Parameters.AddWithValue("@year", If(sYear, ""))
        Cmd1.ExecuteNonQuery()
        sConn.close()

        MsgBox("Update complete")

    End Sub

    Private Sub btnLocateUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocateUpdates.Click

        ' This button calls the button to search for 1st record in file to be uploaded

        purpose = "UploadChanges"
        ' An empty pathName after the file dialog means nothing was chosen; otherwise the first
        ' record is shown for checking.
        OpenWinExplorer()
        If pathName <> "" Then
            getFirstUpdateRecord()
        Else
            MsgBox("No selection made")
        End If


    End Sub

    Private Sub btnHelpUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Closing the help form first, ignoring any error, means Show opens it after wHelpKey
            ' is set.
            frmHelp.Close()
        Catch ex As Exception

        End Try
        wHelpKey = 11
        frmHelp.Show()
    End Sub

    Private Sub btnUploadUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadUpdates.Click
        pb1.Visible = True
        pb1.Value = 0
        totRecs = 0
        Dim strValues() As Char = New Char(0) {","}
        Dim conn As OleDbConnection
        ' Uses the form-level strConn, unlike btnSubmitUpdates.
        conn = New OleDb.OleDbConnection(strConn)

        Dim cmd1 As OleDbCommand
        Dim fStream As System.IO.FileStream
        Dim sReader As System.IO.StreamReader

        Dim sLine As String
        Dim sVals() As String
        Dim sYear As String

        sYear = SchoolYear()
        ' The cheat flag and the cbUpdOK confirmation both stop the upload before the file is
        ' opened.
        If cheat = True Then
            MsgBox("Unregistered program. Number of students already exceeds 25.")
            Return
        End If
        If cbUpdOK.Checked Then
        Else
            MsgBox("Please check box if your data looks OK")
            cbUpdOK.Focus()
            Return
        End If
        pb1.Enabled = True

        pb1.Increment(5)
        pb1.Visible = True
        totRecs = 0

        sYear = SchoolYear()
        FirstTime = True
        duplicates = 0

        fStream = New System.IO.FileStream(pathName, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite)
        sReader = New System.IO.StreamReader(fStream)
        conn.Open()
        ' Reads to end of file. Each line's first field, trimmed and uppercased, is the barcode
        ' whose row for this school year receives cboValues.Text, e.g. " ab12 ,x" updates AB12. A
        ' barcode with no row updates nothing and is not reported.
        While (True)
            sLine = sReader.ReadLine()
            If sLine Is Nothing Then
                pb1.Visible = False
                System.Windows.Forms.MessageBox.Show("Update Completed. Please check your Student Table")
                Exit While
            Else

                Try
                    sVals = sLine.Split(strValues)
                    tbUpdCol1.text = Trim(UCase(sVals(0)))
                    barcode = Trim(tbUpdCol1.text)

                    ' Type 3 sets chrPermission and type 4 sets chrStudentType; parameters go
                    ' value, barcode, year to match the ? order.
                    Select Case sqlType
                        Case 3
                            strSQL = "UPDATE tblStudent SET chrPermission = " & _
                                     "? WHERE (nbrBarcode = ? AND chrSchoolYear = ? )"
                        Case 4

                            strSQL = "UPDATE tblStudent SET chrStudentType = " & _
                            "? WHERE (nbrBarcode = ? AND chrSchoolYear = ? )"

                    End Select

                    cmd1 = New OleDb.OleDbCommand(strSQL, conn)
                    cmd1.CommandText = strSQL
                    cmd1.Parameters.AddWithValue("@value", cboValues.Text)
                    cmd1.Parameters.AddWithValue("@barcode", tbUpdCol1.Text)
                    cmd1.Parameters.AddWithValue("@year", If(sYear, ""))

                    cmd1.ExecuteNonQuery()
                    progressBar()
                Catch ex As Exception
                    wAppMessage = "DATA PROBLEM."
                    dlgGenMsg.ShowDialog()
                    Exit While
                End Try
            End If

        End While
        conn.close()
        sReader.Close()


    End Sub

    Private Sub getFirstUpdateRecord()
        Dim strValues() As Char = New Char(0) {","}

        Dim fStream As New System.IO.FileStream(pathName, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite)
        Dim sReader As New System.IO.StreamReader(fStream)
        Dim sLine As String
        Dim sVals() As String

        FirstTime = True
        duplicates = 0


        ' Loops twice: the first pass reads line one and shows its first field in tbUpdCol1 for
        ' the user to check before ticking cbUpdOK; the second pass exits. No header is skipped,
        ' matching btnUploadUpdates, which treats every line as data.
        Do While (True)
            If FirstTime Then
                FirstTime = False
                sLine = sReader.ReadLine()
                Try
                    sVals = sLine.Split(strValues)
                    tbUpdCol1.text = sVals(0)
                Catch ex As Exception
                    wAppMessage = "DATA PROBLEM"
                    dlgGenMsg.ShowDialog()

                End Try

            Else
                Exit Do
            End If

        Loop

        sReader.Close()
    End Sub


    Private Sub UpdateStudentFile()

    End Sub

    Private Sub writeOutfile(ByVal bCode As String)

        Dim codeName As String = bCode

        '---------------------------------------------------------BEGIN DATE PROCESSING-----------------------------------
        Dim strValues() As Char = New Char(0) {","}

        Dim slashPosition As Integer

        Dim tDate As String
        '---------------------------------------------------------END DATE PROCESSING-----------------------------------

        Dim path As String = Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)).FullName

        ' Up to two slashes of the short date are removed; other separators stay. A M/d/yyyy
        ' date loses both slashes.
        tDate = Now.ToString("d")
        slashPosition = tDate.IndexOf("/")
        If slashPosition >= 0 Then tDate = tDate.Remove(slashPosition, 1)
        slashPosition = tDate.IndexOf("/")
        If slashPosition >= 0 Then tDate = tDate.Remove(slashPosition, 1)
        ' The file name changes only with the day, and FileMode.Append adds to it, so IDs from
        ' several runs on the same day collect in one file.
        path = path & "\Missing Student IDs_" & tDate & ".txt"

        Dim fStream As New System.IO.FileStream(path, System.IO.FileMode.Append, System.IO.FileAccess.Write)
        Dim sWriter As New System.IO.StreamWriter(fStream)

        ' The header block and notice box appear only while firstWrite is True; clearing it here
        ' means later IDs add just one line each.
        If firstWrite Then

            sWriter.WriteLine()
            sWriter.WriteLine("Ticketing 4 Schools")
            sWriter.WriteLine("PRE-LOAD EVENT FROM STUDENT IDS: DATE " & Now)
            sWriter.WriteLine()
            sWriter.WriteLine("The following IDs did not exist in the Student file.")
            sWriter.WriteLine("They have been added with First Name = 'PLEASE', Last Name = 'EDIT' and Grade = '?'")
            sWriter.WriteLine("Go to the Manage Student window and edit the names and grade levels accordingly.")
            sWriter.WriteLine()
            sWriter.WriteLine("Student IDs")
            sWriter.WriteLine("-----------")
            MsgBox("Some students in your upload did not exist in the Student file." & vbCrLf & _
                    "Please check Missing Students text file on your Desktop")
            firstWrite = False
        End If

        sWriter.WriteLine(codeName)

        sWriter.Close()
        fStream.Close()
    End Sub

    Private Sub cboStartMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartMonth.Leave
        Dim iItem
        ' FindStringExact ignores case and returns -1 only when no item matches the whole text;
        ' the text is then cleared and focus pulled back, so only list items are accepted.
        iItem = cboStartMonth.FindStringExact(cboStartMonth.Text)
        If iItem = -1 Then
            MsgBox("Please choose value from drop down box")
            cboStartMonth.Text = ""
            cboStartMonth.Focus()
        End If

    End Sub

    Private Sub cboSounds_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSounds.Leave
        Dim iItem
        ' Same list-only rule as cboStartMonth.
        iItem = cboSounds.FindStringExact(cboSounds.Text)
        If iItem = -1 Then
            MsgBox("Please choose value from drop down box")
            cboSounds.Text = ""
            cboSounds.Focus()
        End If

    End Sub

    Private Sub btnHelp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' helpVal holds the topic number set by whichever tab was last entered.
        ShowTopicID(1, helpVal)
    End Sub


    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        ' Tab numbers and topic numbers differ; each Enter handler sets the value that ShowTopicID
        ' receives.
        helpVal = 7
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        helpVal = 1
    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        helpVal = 2
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        helpVal = 4
    End Sub

    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        helpVal = 3
    End Sub

    Private Sub TabPage6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        helpVal = 5
    End Sub

    Private Sub TabPage7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        helpVal = 8
    End Sub

    Private Sub TabPage8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        helpVal = 6
    End Sub
End Class
