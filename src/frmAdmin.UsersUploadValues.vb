' Holds the admin form's logic: loading its bound tables and stored settings, saving user accounts
' and settings, deleting a school year's students, and importing students from a comma-separated
' file. The import works in steps. btnExplorer sets purpose and calls OpenWinExplorer, which sets
' the shared pathName, and GetFirstRecord then shows the first data row in tb0-tb3 so each column
' can be mapped with cbo0-cbo4. btnContinue reads each line into the same boxes, Mapping copies
' them into the shared fName, lName, barcode and Grade, and CheckStudent inserts the student only
' when no row exists for that barcode in sYear. Closing the form saves settings and shows the form
' named in prevPgm.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
Imports System.Management


Partial Public Class frmAdmin

    Inherits System.Windows.Forms.Form

    Private Sub frmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter's connection is pointed at the settings connection string before its Fill,
        ' so every table is read from the database named in settings.
        Me.TblEventTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.TblEventTableAdapter.Fill(Me.TicketDBDataSet.tblEvent)
        Me.taTblUsers.Connection.ConnectionString = My.Settings.TicketDBConnectionString1

        Me.TblUsersDataGridView.AllowUserToAddRows = False ' Mono's grid corrupts rows it adds itself to a bound table
        maskPasswords(Me.TblUsersDataGridView, Me.DataGridViewTextBoxColumn2)
        Me.taTblUsers.Fill(Me.TicketDBDataSet.tblUsers)


        Me.taTblValues.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.taTblValues.Fill(Me.TicketDBDataSet.tblValues)

        Me.taTblUserLog.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.taTblUserLog.FillBy1(Me.TicketDBDataSet.tblUserLog)

        ' sYear is set once here. It is shown in tb4 and is the school year used by CheckStudent's
        ' lookup and insert and by btnDelStu's delete.
        sYear = SchoolYear()
        LoadMonths()
        Me.Text = My.Settings.SchoolName
        tbSchoolName.Text = My.Settings.SchoolName
        tbRegNo.Text = My.Settings.RegNumber
        tbLicUser.Text = My.Settings.UserName
        cboSounds.Text = My.Settings.Sounds
        tbMac.Text = My.Settings.MACAddress
        pb1.Visible = False


        ' Shows the database path by splitting the connection string on '=' and keeping the third
        ' piece without double quotes. For example, "Provider=P;Data Source=C:\T.mdb" splits into
        ' "Provider", "P;Data Source" and "C:\T.mdb". The string needs at least two '=' signs, and
        ' a later '=' would cut the piece short.
        Dim cString As String
        Dim db As String = My.Settings.TicketDBConnectionString1
        Dim words As String()
        Dim separators As Char() = New Char(0) {ChrW(61)}
        words = db.Split(separators)

        cString = words(2)
        cString = cString.Replace(Chr(34), "")
        tbCString.Text = cString
        oldConnStr = tbCString.Text
        ' mode is shared with CheckStudent, which limits uploads only when it is "DEMO". Any value
        ' other than DEMO or PO leaves lblMode as designed.
        mode = My.Settings.Mode
        Select Case mode
            Case "DEMO"
                lblMode.Text = "**** DEMO MODE ****"
                lblMode.Visible = True
                lblMode.ForeColor = Color.Red
            Case "PO"
                lblMode.Text = "**** PURCHASE ORDER MODE ****"
                lblMode.Visible = True
                lblMode.ForeColor = Color.Red
        End Select
        loadEventsTable()
        tb4.Text = sYear
        TabControl1.SelectTab(TabPage)
        cbPictures.Checked = My.Settings.UsePictures
        ' The pictures button and the preview image are both driven by UsePictures; the image
        ' location is set only when pictures are in use.
        If My.Settings.UsePictures = True Then
            btnPics.Enabled = True
        Else
            btnPics.Enabled = False
        End If
        tbPicLocation.Text = My.Settings.PictureFolder
        If My.Settings.UsePictures = True Then
            PictureBox1.ImageLocation = picLocation("", True, sYear)
        End If
        rb1.Checked = True
        cbFormat.Checked = My.Settings.PictureMatch
        tbPicMatch.Text = "Do your Student ID numbers EXACTLY match your Student Pictures?" & vbCrLf _
        & "Example: ID '123456' matches Picture '123456.jpg'"

    End Sub

    ''' <summary>
    ''' Shown is raised after Load has filled the dataset, so checkEventZeroDollars runs against
    ''' loaded tables.
    ''' </summary>
    Private Sub frmAdmin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        checkEventZeroDollars()
        TabPage1.BackColor = Color.Gainsboro
        TabPage2.BackColor = Color.Gainsboro
        TabPage3.BackColor = Color.Gainsboro
        TabPage4.BackColor = Color.Gainsboro
        TabPage5.BackColor = Color.Gainsboro
        TabPage6.BackColor = Color.Gainsboro
        TabPage7.BackColor = Color.Gainsboro
        TabPage8.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which saves settings and already shows the form named in prevPgm
    ''' before this handler shows it again.
    ''' </summary>
    Private Sub btnOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkay.Click

        Me.Close()
        If prevPgm = "frmStudents" Then
            frmStudents.Show()

        Else
            frmMenu.Show()
        End If
    End Sub
    ''' <summary>
    ''' The order matters. Validate commits pending control edits, EndEdit pushes the current row
    ''' into the dataset, and only then does Update write the table's added, changed and deleted
    ''' rows to the database. Apostrophes are removed from the user name first. Settings are saved
    ''' next, and Close then raises FormClosing, which saves again and returns to the caller.
    ''' </summary>
    Private Sub btnSaveUsAc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveUsAc.Click

        ' This procedure needs to get either the values from the form or a completed status from another procedure before
        ' the record is written
        Me.ChrUserNameTextBox.Text = ChrUserNameTextBox.Text.Replace("'", "")
        Me.Validate()

        Me.BsTblUsers.EndEdit()
        Me.taTblUsers.Update(Me.TicketDBDataSet.tblUsers)

        SaveMonths()
        My.Settings.SchoolName = tbSchoolName.Text
        WriteRegistry("School", tbSchoolName.Text)
        My.Settings.Sounds = cboSounds.Text

        My.Settings.Save()
        Close()
    End Sub
    ''' <summary>
    ''' The Admin account, judged by the bound name box, can only have its password changed. The
    ''' toggle is decided by the button caption: only "Make Inactive" leads to INACTIVE, and any
    ''' other caption ("Enable" or "Make Active") leads to ACTIVE. EndEdit puts the change in the
    ''' dataset only; it reaches the database when btnSaveUsAc runs Update.
    ''' </summary>
    Private Sub btnStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatus.Click
        If ChrUserNameTextBox.Text = "Admin" Then
            MsgBox("Cannot make this account inactive. Change the password instead.", )
            Exit Sub
        End If
        If btnStatus.Text = "Make Inactive" Then

            Me.ChrStatusTextBox.Text = "INACTIVE"
            Me.btnStatus.Text = "Enable"
        Else
            Me.ChrStatusTextBox.Text = "ACTIVE"
            btnStatus.Text = "Make Inactive"

        End If
        Me.BsTblUsers.EndEdit() 'gets the user status changed in the dataset
        Me.TblUsersDataGridView.Refresh()
        Me.TblUsersDataGridView.Focus()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenWinExplorer()
    End Sub

    ''' <summary>
    ''' purpose picks the dialog's title and filter. When pathName is filled, GetFirstRecord
    ''' previews the first data row so the columns can be mapped before btnContinue loads the file.
    ''' </summary>
    Private Sub btnExplorer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExplorer.Click

        purpose = "StudentData"
        OpenWinExplorer()
        If pathName = "" Then
            MsgBox("No selection")
            Exit Sub
        End If
        GetFirstRecord()
    End Sub

    ''' <summary>
    ''' Looks up the shared barcode in sYear. Each matching row adds one to duplicates, and a
    ''' student is inserted only when none match. Any runtime error jumps to ErrHand, which shows a
    ''' message and closes the connection, and the caller's loop goes on with the next line.
    ''' </summary>
    Private Sub CheckStudent()

        Dim Conn As Object
        Conn = New OleDb.OleDbConnection(strConn)

        On Error GoTo ErrHand
        strSQL = "SELECT * FROM tblStudent WHERE nbrBarcode = ?" & _
        " and chrSchoolYear = ?"
        Conn.open()
        Dim cmd As OleDbCommand = Conn.CreateCommand

        found = False
        cmd.CommandText = strSQL
        ' If(x, "") sends an empty string whenever the shared field is Nothing.
        cmd.Parameters.AddWithValue("?", If(barcode, ""))
        cmd.Parameters.AddWithValue("?", If(sYear, ""))
        Dim changes As OleDbDataReader = cmd.ExecuteReader()


        While (changes.Read())

            found = True
            duplicates = duplicates + 1

        End While
        changes.Close()
        If found = False Then

            ' tbCount counts only new students; duplicates do not advance it. The text is
            ' converted to a number for the add and the compares. In DEMO mode the 26th new
            ' student is not inserted and QuitLoad ends btnContinue's loop. For example, the count
            ' goes 24 to 25 and that student is inserted, then 25 to 26 and the load stops.
            ' SendMessage fires only at exactly 26.
            tbCount.Text = tbCount.Text + 1
            If tbCount.Text >= 26 And mode = "DEMO" Then
                MsgBox("Unregistered program loads a maximum of 25 students.")
                QuitLoad = True
                If tbCount.Text = 26 Then
                    SendMessage("Demo upload limit of 25 students reached.", "I")
                End If
                Conn.close()
                Return
            End If


            ' The ? placeholders are positional, so the AddWithValue calls below must follow this
            ' order: year, barcode, first name, last name, grade. Student type, permission and
            ' status are fixed literals, and both timestamps are Now() written in as text.
            strSQL = "INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName,chrLastName, chrStudentType, chrGrade, chrPermission,dtmStuCreated, " & _
               " dtmStuUpdated, chrRecStatus)" & _
               "VALUES ( ?, ?, ?, ?, 'STUDENT', " & _
               "?, 'YES', '" & Now() & "', '" & Now() & "', 'ACTIVE')"

            Dim cm As New System.Data.OleDb.OleDbCommand(strSQL, Conn)
            cm.Parameters.AddWithValue("?", If(sYear, ""))
            cm.Parameters.AddWithValue("?", If(barcode, ""))
            ' Names are stored upper-cased.
            cm.Parameters.AddWithValue("?", UCase(fName))
            cm.Parameters.AddWithValue("?", UCase(lName))
            cm.Parameters.AddWithValue("?", If(Grade, ""))
            cm.ExecuteNonQuery()
            cmd.CommandText = strSQL

        Else

        End If
        Conn.close()


        Exit Sub

ErrHand:
        MsgBox("Upload unexpectedly failed. Possible corrupt data.")
        Conn.close()
    End Sub
    ''' <summary>
    ''' Each chooser cbo0-cbo4 says which field its text box feeds, and a later box overwrites an
    ''' earlier one mapped to the same field. The fields are shared and never cleared here, so a
    ''' field that no column maps keeps its value from the previous row. tb4 is not filled from the
    ''' file; it keeps the school year set on load.
    ''' </summary>
    Private Sub Mapping()
        Dim schlYear As String = ""


        'Mapping
        Select Case cbo0.Text

            Case "Last Name"
                lName = tb0.Text
            Case "First Name"
                fName = tb0.Text

            Case "Student ID"
                barcode = tb0.Text
            Case "Grade"
                Grade = tb0.Text
            Case "School Year"
                schlYear = tb0.Text
        End Select

        Select Case cbo1.Text

            Case "Last Name"
                lName = tb1.Text
            Case "First Name"
                fName = tb1.Text

            Case "Student ID"
                barcode = tb1.Text
            Case "Grade"
                Grade = tb1.Text
            Case "School Year"
                schlYear = tb1.Text
        End Select

        Select Case cbo2.Text

            Case "Last Name"
                lName = tb2.Text
            Case "First Name"
                fName = tb2.Text

            Case "Student ID"
                barcode = tb2.Text
            Case "Grade"
                Grade = tb2.Text
            Case "School Year"
                schlYear = tb2.Text
        End Select

        Select Case cbo3.Text

            Case "Last Name"
                lName = tb3.Text
            Case "First Name"
                fName = tb3.Text

            Case "Student ID"
                barcode = tb3.Text
            Case "Grade"
                Grade = tb3.Text
            Case "School Year"
                schlYear = tb3.Text
        End Select

        Select Case cbo4.Text

            Case "Last Name"
                lName = tb4.Text
            Case "First Name"
                fName = tb4.Text

            Case "Student ID"
                barcode = tb4.Text
            Case "Grade"
                Grade = tb4.Text
            Case "School Year"
                schlYear = tb4.Text
        End Select

        ' Apostrophes are stripped from both names, as btnSaveUsAc does for the user name.
        apos = fName.Replace("'", "")
        fName = apos

        apos = lName.Replace("'", "")
        lName = apos

    End Sub

    ''' <summary>
    ''' Resets the counters, then reads the file line by line until end of file or until
    ''' CheckStudent sets QuitLoad. When QuitLoad ends the loop, no completion message is shown.
    ''' cheat blocks the load entirely.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        pb1.Visible = True
        pb1.Value = 0
        tbCount.Text = 0
        totRecs = 0

        Dim objConnection As New OleDb.OleDbConnection(strConn)
        Dim separators As Char() = New Char(0) {ChrW(44)}
        Dim barcodes As String

        If cheat = True Then
            MsgBox("Unregistered program. Number of students already exceeds 25.")
            Exit Sub
        End If
        pb1.Enabled = True
        pb1.Increment(5)
        pb1.Visible = True
        totRecs = 0
        FirstTime = True
        duplicates = 0
        Dim fs As New FileStream(pathName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        Dim sr As New StreamReader(fs)


        ' opens the table and writes the records from the selected file. A bit tricky because the file name
        ' could be different from the table name

        objConnection.Open()

        While QuitLoad = False

            ' When the header box is checked, the first line read is discarded.
            If FirstTime = True And CheckBox1.Checked = True Then '   when checkbox checked, skip loading headers

                FirstTime = False
                barcodes = sr.ReadLine 'reading from stream of characters(file)
            Else
                barcodes = sr.ReadLine 'reading from stream of characters(file)


                If barcodes Is Nothing Then
                    pb1.Visible = False
                    MessageBox.Show("Update Completed. Please check your Student Table")
                    MsgBox("Number of duplicates = " & duplicates)
                    Exit While
                End If

                Try

                    Dim words As String()
                    ' Fields are split on commas, and the first three go to tb0-tb2. A fourth
                    ' field goes to tb3, otherwise tb3 becomes "0". For example,
                    ' "123456,SMITH,JOHN" gives tb0 "123456", tb1 "SMITH", tb2 "JOHN" and tb3 "0".
                    ' A line with fewer than three fields is caught by the outer Try and skipped
                    ' without a mapping or insert.
                    words = barcodes.Split(separators)
                    tb0.Text = words(0)
                    tb1.Text = words(1)
                    tb2.Text = words(2)
                    Try
                        tb3.Text = words(3)

                    Catch ex As Exception
                        tb3.Text = "0"

                    End Try
                    Mapping()

                    CheckStudent()
                    progressBar()


                Catch ex As Exception


                    tb3.Text = "0"

                End Try

            End If
        End While


        objConnection.Close()
        sr.Close()
    End Sub
    ''' <summary>
    ''' Sets pathName only when the user presses OK; a cancel leaves it as it was. "Pictures" leaves
    ''' the prompt and filter empty, and any purpose not listed, such as StudentData, gets the
    ''' student CSV prompt.
    ''' </summary>
    Private Sub OpenWinExplorer()
        Dim prompt As String = ""
        Dim fileType As String = ""
        Dim fe As New OpenFileDialog()
        Select Case purpose
            Case "Connect"
                prompt = "Select Tickets database"
                fileType = "Access database|*.MDB;*.mdb"
            Case "Pictures"

            Case "LoadEvent"
                prompt = "Select Event Student Data"
                fileType = "Excel .csv files|*.CSV;*.csv"
            Case "UploadChanges"
                prompt = "Select Student Permissions or Student Type Data"
                fileType = "Excel .csv files|*.CSV;*.csv"
            Case Else
                prompt = "Select Student Data"
                fileType = "Excel .csv files|*.CSV;*.csv"
        End Select
        fe.Filter = fileType 'csv is the extension for the flat file.
        's sets the filter. In our case, the extension
        fe.Title = prompt ' sets the title on the window.
        If fe.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pathName = fe.FileName
        Else : Exit Sub
        End If
        '                            So you get full path in pathname. This includes the name of file you want to load.
    End Sub
    ''' <summary>
    ''' Uses the same header skip and comma split as btnContinue, but stops at the first line with
    ''' at least three fields. Shorter lines are passed over with Continue Do, and end of file
    ''' leaves the boxes unchanged. Finally closes the reader even if a read throws. FirstTime and
    ''' duplicates are reset here as well.
    ''' </summary>
    Private Sub GetFirstRecord()
        ' Opens the student file and extracts the first student record name and ID. Puts these into tb0, tb1, and tb2

        Dim separators As Char() = New Char(0) {ChrW(44)}
        Dim fs As New FileStream(pathName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        Dim sr As New StreamReader(fs)
        Dim barcodes As String
        ' opens the table and writes the records from the selected file. A bit tricky because the file name
        ' could be different from the table name

        FirstTime = True
        duplicates = 0
        Try
        Do
            If FirstTime = True And CheckBox1.Checked = True Then '   when checkbox checked, skip loading headers

                FirstTime = False
                barcodes = sr.ReadLine 'reading from stream of characters(file)
            Else
                barcodes = sr.ReadLine 'reading from stream of characters(file)
                If barcodes Is Nothing Then Exit Do
                Dim words As String()
                words = barcodes.Split(separators)
                Try
                    tb0.Text = words(0)
                    tb1.Text = words(1)
                    tb2.Text = words(2)
                    Try
                        tb3.Text = words(3)

                    Catch ex As Exception
                        tb3.Text = "0"
                    End Try
                Catch ex As Exception
                    tb3.Text = "0"
                    Continue Do
                End Try
                Exit Do
            End If
        Loop
        Finally
            sr.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Maps the three-letter abbreviation to a month number, for example "SEP" to 9. Any other text
    ''' leaves AY_StartMonth unchanged.
    ''' </summary>
    Private Sub SaveMonths()
        'Write out the start of the academic year month to the settings folder

        Select Case cboStartMonth.Text

            Case "JAN"
                My.Settings.AY_StartMonth = 1
            Case "FEB"
                My.Settings.AY_StartMonth = 2
            Case "MAR"
                My.Settings.AY_StartMonth = 3
            Case "APR"
                My.Settings.AY_StartMonth = 4
            Case "MAY"
                My.Settings.AY_StartMonth = 5
            Case "JUN"
                My.Settings.AY_StartMonth = 6
            Case "JUL"
                My.Settings.AY_StartMonth = 7
            Case "AUG"
                My.Settings.AY_StartMonth = 8
            Case "SEP"
                My.Settings.AY_StartMonth = 9
            Case "OCT"
                My.Settings.AY_StartMonth = 10
            Case "NOV"
                My.Settings.AY_StartMonth = 11
            Case "DEC"
                My.Settings.AY_StartMonth = 12

        End Select
    End Sub
    ''' <summary>
    ''' Inverse of SaveMonths, for example 9 to "SEP". A stored value outside 1-12 leaves the combo
    ''' text as designed.
    ''' </summary>
    Private Sub LoadMonths()
        Select Case My.Settings.AY_StartMonth

            Case 1
                cboStartMonth.Text = "JAN"
            Case 2
                cboStartMonth.Text = "FEB"
            Case 3
                cboStartMonth.Text = "MAR"
            Case 4
                cboStartMonth.Text = "APR"
            Case 5
                cboStartMonth.Text = "MAY"
            Case 6
                cboStartMonth.Text = "JUN"
            Case 7
                cboStartMonth.Text = "JUL"
            Case 8
                cboStartMonth.Text = "AUG"
            Case 9
                cboStartMonth.Text = "SEP"
            Case 10
                cboStartMonth.Text = "OCT"
            Case 11
                cboStartMonth.Text = "NOV"
            Case 12
                cboStartMonth.Text = "DEC"

        End Select
    End Sub

    Private Sub btnSaveValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SaveMonths()
        My.Settings.SchoolName = tbSchoolName.Text


        My.Settings.Sounds = cboSounds.Text


    End Sub

    ''' <summary>
    ''' Sets the status button caption from the bound status box: ACTIVE gives "Make Inactive", and
    ''' anything else gives "Make Active". btnStatus_Click reads this caption to decide the toggle.
    ''' </summary>
    Private Sub TblUsersDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblUsersDataGridView.SelectionChanged
        If Me.ChrStatusTextBox.Text = "ACTIVE" Then
            Me.btnStatus.Text = "Make Inactive"
        Else
            btnStatus.Text = "Make Active"
        End If

    End Sub

    ''' <summary>
    ''' Settings are saved on every close, whichever button or path closed the form.
    ''' </summary>
    Private Sub frmAdmin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        If prevPgm = "frmStudents" Then
            frmStudents.Show()

        Else
            frmMenu.Show()
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, deletes every student whose school year is sYear. strConn is reloaded
    ''' from settings first. Any exception from the delete is reported with the related-transactions
    ''' message.
    ''' </summary>
    Private Sub btnDelStu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelStu.Click
        dlgConfirmDel.ShowDialog()
        If dlgConfirmDel.DialogResult = DialogResult.OK Then
            strConn = My.Settings.TicketDBConnectionString1

            strSQL = "DELETE FROM tblStudent WHERE chrSchoolYear = ?"
            Dim objConnection As Object = New OleDb.OleDbConnection(strConn)
            objConnection.Open()
            Dim cmd As New System.Data.OleDb.OleDbCommand(strSQL, objConnection)
            cmd.Parameters.AddWithValue("?", If(sYear, ""))
            Try
                cmd.ExecuteNonQuery()
                cmd.CommandText = strSQL
            Catch ex As Exception
                MsgBox("Cannot delete all records because some Students have related Transactions")
            End Try
            objConnection.Close()


        End If
    End Sub

    Private Sub btnEditHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' F7 in the sounds box opens frmZZZ; other keys do nothing.
    ''' </summary>
    Private Sub cboSounds_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSounds.KeyUp
        Select Case e.KeyCode

            Case Keys.F7
                frmZZZ.Show()
                Exit Sub
        End Select
    End Sub
End Class
