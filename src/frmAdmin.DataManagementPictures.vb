' Handles the admin screen's data and picture tasks: it switches the database connection, backs up
' and then deletes or resets an event's records, stores the picture options, copies a folder of
' pictures on a background worker, and preloads student IDs from a text file into the selected
' event. The handlers share class-level state rather than passing arguments. EvID carries the
' chosen event into the dump routines and the SQL, strSQL is reused for each statement, and
' pathName holds whatever file or folder the last browse step chose. The order matters: the
' Deletions folder is checked first, backups are written before rows are removed, and the
' background copy reports back only through bkWrkerSuccess.
Option Explicit On

Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Management
Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Partial Public Class frmAdmin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The browse step runs with purpose set to "Connect", and its result is read back from
    ''' pathName, where an empty string means the user chose nothing.
    ''' </summary>
    Private Sub btnDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDB.Click
        purpose = "Connect"
        OpenWinExplorer()
        If True Then
            If pathName = "" Then
                MsgBox("Database - no change", MsgBoxStyle.Information)
                Exit Sub
            Else
                Dim cString As String
                Dim sProvider As String = My.Settings.Provider
                ' Each """" adds one double-quote character, so the path is appended to the
                ' Provider setting in quotes and a path containing spaces stays one value.
                cString = sProvider & """" & pathName & """"
                Try
                    ' Saving the setting and writing the registry share one Try, so if the
                    ' registry write throws, the setting has already been saved but the user still
                    ' sees the failure message.
                    My.Settings.TicketDBConnectionString1 = cString
                    My.Settings.Save()
                    Module1.WriteRegistry("connString", cString)
                    tbCString.Text = """" & pathName & """"
                    MsgBox("Database change successful", MsgBoxStyle.Information)
                Catch
                    MsgBox("Database change failed", MsgBoxStyle.Exclamation)
                End Try
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Ensures the backup folder exists, requires a delete option and an event, and asks for
    ''' confirmation through dlgDataMan. It then removes the event and its transactions (rb1),
    ''' removes only the transactions (rb2), or clears check-ins (rb3), and finally reloads the
    ''' grid.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        checkDelFolder()
        If rb1.Checked = False And rb2.Checked = False And rb3.Checked = False Then
            MsgBox("Please select a Delete Option", MsgBoxStyle.Information)
            Exit Sub
        End If
        If LngzEventIDTextBox.Text = "" Then
            MsgBox("Please select an event")
            dgTblEvent.Focus()
            Exit Sub
        End If
        dlgDataMan.ShowDialog()
        If dlgDataMan.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The event is stored in the shared EvID field because dumpTXData and dumpEvData read it
        ' for their queries and file names.
        EvID = CInt(LngzEventIDTextBox.Text)
        If rb1.Checked = True Then
            ' Both backups are written while the rows still exist. Transactions are deleted before
            ' the event row, so no transaction is left pointing to a missing event.
            dumpTXData()
            dumpEvData()
            Dim cnnDel As New OleDbConnection(strConn)
            cnnDel.Open()
            ' Each statement has its own Try, so the event delete is still attempted after a
            ' failed transaction delete, and each failure gets its own message.
            Try
                strSQL = "DELETE FROM tblTransaction WHERE nbrEventID = " & EvID
                Dim cmdTksDel As New OleDbCommand(strSQL, cnnDel)
                cmdTksDel.ExecuteNonQuery()
                cmdTksDel.CommandText = strSQL
            Catch ex As Exception
                MsgBox("Delete of Transactions failed")
            End Try
            Try
                strSQL = "DELETE FROM tblEvent WHERE lngzEventID = " & EvID
                Dim cmdEvDel As New OleDbCommand(strSQL, cnnDel)
                cmdEvDel.ExecuteNonQuery()
                cmdEvDel.CommandText = strSQL
                MsgBox("Deletes successful")
            Catch ex As Exception
                MsgBox("Delete of Event failed")
            End Try
            cnnDel.Close()
        End If
        If rb2.Checked = True Then
            dumpTXData()
            Dim cnnDel As New OleDbConnection(strConn)
            cnnDel.Open()
            Try
                strSQL = "DELETE FROM tblTransaction WHERE nbrEventID = " & EvID
                Dim cmdTksDel As New OleDbCommand(strSQL, cnnDel)
                cmdTksDel.ExecuteNonQuery()
                cmdTksDel.CommandText = strSQL
                MsgBox("Delete successful")
            Catch ex As Exception
                MsgBox("Delete of Transactions failed")
            End Try
            cnnDel.Close()
        End If
        If rb3.Checked = True Then
            Dim cnnDel As New OleDbConnection(strConn)
            cnnDel.Open()
            Try
                ' Leaves the transaction rows in place and only resets their check-in flag and
                ' time. This option is shown only when checkEventZeroDollars allows it.
                strSQL = "UPDATE tblTransaction SET chrCheckedIn = False, dteCheckInTime = NULL WHERE (nbrEventID = " & EvID & ")"
                Dim cmdTXUpd As New OleDbCommand(strSQL, cnnDel)
                cmdTXUpd.CommandText = strSQL
                cmdTXUpd.ExecuteReader()
                MsgBox("Updates successful")
            Catch ex As Exception
                MsgBox("Update of Transactions failed")
            End Try
            cnnDel.Close()
        End If
        ' EndEdit commits any pending grid edit before the refill, so the grid shows the table as
        ' it is after the changes.
        dgTblEvent.EndEdit()
        loadEventsTable()
    End Sub
    Private Sub loadEventsTable()
        ' The connection string is read again from settings on each load, so a database chosen
        ' through btnDB is used without restarting.
        TblEventTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        Me.TblEventTableAdapter.Fill(Me.TicketDBDataSet.tblEvent)

    End Sub

    Private Sub rb3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged
        ' CheckedChanged also fires when a button is cleared, so the caption changes only for the
        ' button that became checked.
        If rb3.Checked = True Then btnDelete.Text = "Update"
    End Sub

    Private Sub rb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb2.CheckedChanged
        If rb2.Checked = True Then btnDelete.Text = "Delete"
    End Sub

    Private Sub rb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged
        If rb1.Checked = True Then btnDelete.Text = "Delete"
    End Sub

    ''' <summary>
    ''' Any open help window is closed first, and errors are ignored when none is open. wHelpKey is
    ''' set before Show so the new help window opens with key 9.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            frmHelp.Close()
        Catch ex As Exception
        End Try
        wHelpKey = 9
        frmHelp.Show()
    End Sub
    ''' <summary>
    ''' Shows the reset option only for events whose type column (2) is "TA" and whose three fee
    ''' columns (12–14) add up to zero. For example, TA with fees 0, 0, 0 shows rb3, while TA with
    ''' 5, 0, 0 hides and unchecks it. If the text box is empty, EvID stays 0. If no row matches,
    ''' scType stays "" and rb3 is hidden.
    ''' </summary>
    Private Sub checkEventZeroDollars()
        Dim scType As String = ""
        Dim nbrFees1, nbrFees2, nbrFees3 As Decimal
        Dim EvID As Integer
        If LngzEventIDTextBox.Text = "" Then
        Else
            EvID = CInt(LngzEventIDTextBox.Text)
        End If
        Dim connString As String = My.Settings.TicketDBConnectionString1
        Dim strSQL As String = "SELECT * from tblEvent WHERE lngzEventId = " & EvID
        Dim connECZD = New OleDbConnection(connString)
        connECZD.open()
        Dim cmndECZD As New OleDbCommand(strSQL, connECZD)
        cmndECZD.CommandText = strSQL
        Dim rdrECZD As OleDbDataReader = cmndECZD.ExecuteReader()
        ' If several rows match, the values from the last row read are the ones used.
        Do While rdrECZD.Read()
            Dim idECZD As String = rdrECZD.Item(0)
            scType = rdrECZD.Item(2)
            nbrFees1 = rdrECZD.Item(12)
            nbrFees2 = rdrECZD.Item(13)
            nbrFees3 = rdrECZD.Item(14)
        Loop
        connECZD.close()
        rdrECZD.Close()
        ' Hiding rb3 also unchecks it, so a hidden option can never stay selected and drive
        ' btnDelete into the update branch.
        If scType = "TA" Then
            If (nbrFees1 + nbrFees2 + nbrFees3) = 0D Then
                Me.rb3.Visible = True
            Else
                Me.rb3.Visible = False
                Me.rb3.Checked = False
            End If
        Else
            Me.rb3.Visible = False
            Me.rb3.Checked = False
        End If

    End Sub

    Private Sub LngzEventIDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LngzEventIDTextBox.TextChanged
        ' Runs on every text change, including changes made by data binding as the grid moves, so
        ' rb3 always reflects the current event.
        checkEventZeroDollars()
    End Sub
    ''' <summary>
    ''' Writes every qryAttendees row for EvID to
    ''' Deletions\DeletedTX_Event&lt;id&gt;_&lt;date&gt;.txt under FilesPathName. FileMode.Create
    ''' overwrites a backup made earlier the same day for the same event. The file has a header
    ''' line, one ", "-joined line per row, and a footer that gives the row count and wUser.
    ''' </summary>
    Private Sub dumpTXData()
        Dim fs As FileStream
        Dim wfDelim As String = ", "
        Dim count As Integer = 0
        Dim records As String
        Dim separators(0) As [Char]
        separators(0) = ","c
        Dim path As String = My.Settings.FilesPathName & "Deletions\"
        ' Up to two "/" characters in the current culture's short date are removed; other
        ' separators stay. With month/day/year, both slashes are dropped and only
        ' digits remain.
        Dim filedate As String = Now.ToString("d")
        Dim index As Integer = filedate.IndexOf("/")
        If index >= 0 Then filedate = filedate.Remove(index, 1)
        index = filedate.IndexOf("/")
        If index >= 0 Then filedate = filedate.Remove(index, 1)
        path = path & "DeletedTX_Event" & CStr(EvID) & "_" & filedate & ".txt"
        fs = New FileStream(path, FileMode.Create, FileAccess.Write)
        Dim sw As StreamWriter = New StreamWriter(fs)
        Dim cnnDelEvTX = New OleDbConnection(strConn)
        cnnDelEvTX.Open()
        strSQL = "SELECT * FROM qryAttendees WHERE nbrEventID = " & EvID
        Dim cmdDelEvTX As New OleDbCommand(strSQL, cnnDelEvTX)
        cmdDelEvTX.CommandText = strSQL
        Dim rdrDelEvTX As OleDbDataReader = cmdDelEvTX.ExecuteReader
        sw.WriteLine("Ticketing 4 Schools")
        sw.WriteLine("TRANSACTIONS DELETED: DATE " & Now)
        sw.WriteLine()
        sw.WriteLine("FIELD NAMES")
        sw.WriteLine("Event, EventDate, EventID, StudentID, LastName, FirstName, AmtPaid, PaySts, Date, CheckedIn, FeesLvl, ChkInTime, Refunded, RefundCode, TicketID, StudentKey, Permission")
        sw.WriteLine()
        sw.WriteLine("RECORDS")
        Do While rdrDelEvTX.Read
            ' Columns 16, 17 and 9 come first so the line starts with event, event date and event
            ' ID as in the header. After them come columns 0–8, then 10–15.
            records = CStr(rdrDelEvTX.Item(16) & wfDelim)
            records = records & rdrDelEvTX.Item(17) & wfDelim
            records = records & rdrDelEvTX.Item(9) & wfDelim
            records = records & rdrDelEvTX.Item(0) & wfDelim
            records = records & rdrDelEvTX.Item(1) & wfDelim
            records = records & rdrDelEvTX.Item(2) & wfDelim
            records = records & rdrDelEvTX.Item(3) & wfDelim
            records = records & rdrDelEvTX.Item(4) & wfDelim
            records = records & rdrDelEvTX.Item(5) & wfDelim
            records = records & rdrDelEvTX.Item(6) & wfDelim
            records = records & rdrDelEvTX.Item(7) & wfDelim
            records = records & rdrDelEvTX.Item(8) & wfDelim
            records = records & rdrDelEvTX.Item(10) & wfDelim
            records = records & rdrDelEvTX.Item(11) & wfDelim
            records = records & rdrDelEvTX.Item(12) & wfDelim
            records = records & rdrDelEvTX.Item(13) & wfDelim
            records = records & rdrDelEvTX.Item(14) & wfDelim
            records = records & rdrDelEvTX.Item(15)
            sw.WriteLine(records)
            ' count includes only the rows actually written, so the footer matches the number of
            ' record lines in the file.
            count = count + 1
        Loop
        sw.WriteLine("END OF FILE")
        sw.WriteLine()
        sw.WriteLine(CStr(count) & " Records deleted by " & wUser)
        rdrDelEvTX.Close()
        sw.Close()
        fs.Close()
        cnnDelEvTX.Close()
    End Sub
    ''' <summary>
    ''' Uses the same folder and date rule as dumpTXData but the Deleted_Event prefix. Each field of
    ''' the event row goes on its own labelled line, in the order the labels give rather than the
    ''' column order.
    ''' </summary>
    Private Sub dumpEvData()
        Dim fs As FileStream
        Dim wfDelim As String = ", "
        Dim separators(0) As [Char]
        separators(0) = ","c
        Dim path As String = My.Settings.FilesPathName & "Deletions\"
        Dim filedate As String = Now.ToString("d")
        Dim index As Integer = filedate.IndexOf("/")
        If index >= 0 Then filedate = filedate.Remove(index, 1)
        index = filedate.IndexOf("/")
        If index >= 0 Then filedate = filedate.Remove(index, 1)
        path = path & "Deleted_Event" & CStr(EvID) & "_" & filedate & ".txt"
        fs = New FileStream(path, FileMode.Create, FileAccess.Write)
        Dim sw As StreamWriter = New StreamWriter(fs)

        Dim cnnDelEv = New OleDbConnection(strConn)
        cnnDelEv.Open()
        strSQL = "SELECT * FROM tblEvent WHERE lngzEventID = " & EvID
        Dim cmdDelEv As New OleDbCommand(strSQL, cnnDelEv)
        cmdDelEv.CommandText = strSQL
        Dim rdrDelEv As OleDbDataReader = cmdDelEv.ExecuteReader
        sw.WriteLine("Ticketing 4 Schools")
        sw.WriteLine("EVENT DELETED: DATE " & Now)
        sw.WriteLine()
        Do While rdrDelEv.Read
            sw.WriteLine("EventName:   " & rdrDelEv.Item(1))
            sw.WriteLine("EventType:   " & rdrDelEv.Item(2))
            sw.WriteLine("Location:    " & rdrDelEv.Item(4))
            sw.WriteLine("EventDate:   " & rdrDelEv.Item(5))
            sw.WriteLine("StartTime:   " & rdrDelEv.Item(6))
            sw.WriteLine("EndTime:     " & rdrDelEv.Item(7))
            sw.WriteLine("Description: " & rdrDelEv.Item(10))
            sw.WriteLine("Fees1:       " & rdrDelEv.Item(12))
            sw.WriteLine("Fees2:       " & rdrDelEv.Item(13))
            sw.WriteLine("Fees3:       " & rdrDelEv.Item(14))
            sw.WriteLine("Fees1Label:  " & rdrDelEv.Item(15))
            sw.WriteLine("Fees2Label:  " & rdrDelEv.Item(16))
            sw.WriteLine("Fees3Label:  " & rdrDelEv.Item(17))
            sw.WriteLine("DateCreated: " & rdrDelEv.Item(19))
            sw.WriteLine("PermissReqd: " & rdrDelEv.Item(3))
            sw.WriteLine("PreRegister: " & rdrDelEv.Item(22))
            sw.WriteLine("AllowGuests: " & rdrDelEv.Item(23))
            sw.WriteLine("EvStatus:    " & rdrDelEv.Item(21))
            sw.WriteLine("EventID:     " & rdrDelEv.Item(0))
        Loop
        sw.WriteLine("END OF FILE")
        sw.WriteLine()
        sw.WriteLine("1 Records deleted by " & wUser)

        rdrDelEv.Close()
        sw.Close()
        fs.Close()
        cnnDelEv.Close()
    End Sub
    ''' <summary>
    ''' FilesPathName is joined to "Deletions" with no separator added, so the setting must already
    ''' end in a path separator. The dump routines rely on the same rule when they append
    ''' "Deletions\".
    ''' </summary>
    Private Sub checkDelFolder()
        Dim FilesPathName As String = My.Settings.FilesPathName
        Dim path As New DirectoryInfo(FilesPathName & "Deletions")
        If path.Exists Then
            Exit Sub
        Else
            path.Create()
        End If
    End Sub
    Private Sub cbPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPictures.Click
        ' Saved first, so the run goes on with it and picLocation offers a sample at once.
        My.Settings.UsePictures = cbPictures.Checked
        My.Settings.Save()
        ' The Browse button is usable only while pictures are on, and the preview is refreshed
        ' through picLocation with a flag that matches the checkbox.
        If cbPictures.Checked = False Then
            btnPics.Enabled = False
            PictureBox1.ImageLocation = Module1.picLocation("", False, sYear)
        End If
        If cbPictures.Checked = True Then
            btnPics.Enabled = True
            PictureBox1.ImageLocation = Module1.picLocation("", True, sYear)
        End If

    End Sub

    Private Sub cbFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFormat.Click
        ' The checkbox state is copied into PictureMatch and saved at once, so it survives a
        ' restart without any further save.
        If cbFormat.Checked = True Then
            My.Settings.PictureMatch = True
        Else
            My.Settings.PictureMatch = False
        End If
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' The chosen folder goes into pathName, which bkWorker_DoWork uses as the copy source. The
    ''' bar's value is reset to 0 after Increment(5), so it starts empty. Timer1 and the bar stay on
    ''' until RunWorkerCompleted turns them off.
    ''' </summary>
    Private Sub btnPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPics.Click
        Dim strRTitle As String = "Select folder with student pictures"
        Dim RFolderBrowse As New FolderBrowserDialog
        If RFolderBrowse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pathName = RFolderBrowse.SelectedPath
            Me.Timer1.Interval = 1000
            Me.Timer1.Enabled = True
            Me.pb1.Enabled = True
            Me.pb1.Increment(5)
            Me.pb1.Visible = True
            Me.pb1.Value = 0
            Me.bkWorker.RunWorkerAsync()
        Else
            MsgBox("No folder selected.", MsgBoxStyle.Information)
            ' Clearing pathName on cancel keeps a stale folder from being used by a later step
            ' that reads it.
            pathName = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and copies pathName into FilesPathName &amp; "Pictures" &amp;
    ''' SchoolYear(). The text box is updated through Invoke because controls must be changed on the
    ''' UI thread. The PictureFolder setting is saved before the copy, so it points to the new
    ''' folder even if the copy fails. Overwrite is True, so files with the same name are replaced.
    ''' </summary>
    Private Sub bkWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bkWorker.DoWork
        Dim schYear As String = SchoolYear()
        Dim isY As String = "Pictures" & schYear
        Dim cSY As String = My.Settings.FilesPathName & isY
        Me.Invoke(New Action(Of String)(AddressOf setPicLocation), cSY)
        My.Settings.PictureFolder = cSY
        My.Settings.Save()
        Try
            ' The flag is set to True before the copy and to False only if the copy throws.
            ' RunWorkerCompleted reads it to choose its message.
            bkWrkerSuccess = True
            My.Computer.FileSystem.CopyDirectory(pathName, cSY, True)
        Catch
            bkWrkerSuccess = False
        End Try

    End Sub

    Private Sub setPicLocation(ByVal loc As String)
        Me.tbPicLocation.Text = loc
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread after DoWork ends. It turns off the bar and timer started by
    ''' btnPics_Click, then reports the outcome and refreshes the preview only on success.
    ''' </summary>
    Private Sub bkWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bkWorker.RunWorkerCompleted
        Me.pb1.Visible = False
        Me.Timer1.Enabled = False
        If bkWrkerSuccess Then
            MsgBox("Copy complete. See new pictures location, below.")
            PictureBox1.ImageLocation = Module1.picLocation("", True, sYear)
        Else
            MsgBox("Copy failed")
        End If
    End Sub

    Private Sub btnGetStu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStu.Click
        If LngzEventIDTextBox1.Text = "" Then
            MsgBox("No event selected")
            Exit Sub
        End If
        EvID = CInt(LngzEventIDTextBox1.Text)
        ' The event is loaded into memory before the file is picked, so it stays loaded even if
        ' the user then cancels the selection.
        Dim bResult As Boolean = putEventIntoMemory(EvID)
        ' purpose tells the shared browse step that a student file is wanted, and the chosen file
        ' path comes back in pathName.
        purpose = "LoadEvent"
        OpenWinExplorer()
        If pathName = "" Then
            MsgBox("No selection")
            Exit Sub
        End If
        GetFirstEventRecord()
    End Sub

    Private Sub bsTblEvent_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bsTblEvent.PositionChanged
        ' Keeps EvID and the loaded event in step with the grid. When the ID box is empty, the
        ' previous EvID is loaded again.
        If LngzEventIDTextBox1.Text = "" Then
        Else
            EvID = CInt(LngzEventIDTextBox1.Text)
        End If
        Dim bResult As Boolean = putEventIntoMemory(EvID)
    End Sub

    ''' <summary>
    ''' Reads the file in pathName one line at a time and treats the text before the first comma as
    ''' a student ID. Each ID is passed through barcode to LoadEvent and then progressBar. The loop
    ''' ends when the file runs out, when QuitLoad is set, or when a line fails.
    ''' FileMode.OpenOrCreate turns a missing file into an empty one, so the loop reports completion
    ''' at once.
    ''' </summary>
    Private Sub btnPreLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreLoad.Click
        pb1.Visible = True
        pb1.Value = 0
        Me.tbCountPreLoad.Text = CStr(0)
        totRecs = 0
        Dim separators(0) As [Char]
        separators(0) = ","c
        Dim cnnPreLoad As New OleDbConnection(strConn)
        sYear = SchoolYear()
        ' When cheat is set, the handler stops before the file or the connection is opened.
        If cheat = True Then
            MsgBox("Unregistered program. Number of students already exceeds 25.")
            Exit Sub
        End If
        Me.pb1.Enabled = True
        Me.pb1.Increment(5)
        Me.pb1.Visible = True
        totRecs = 0
        FirstTime = True
        duplicates = CStr(0)
        Dim fs As FileStream = New FileStream(pathName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
        Dim sR As StreamReader = New StreamReader(fs)
        cnnPreLoad.Open()
        Dim record As String
        Dim list() As String
        While True
            If QuitLoad = True Then
                Exit While
            End If
            ' With CheckBox2 checked, the first line is read and discarded as a header. For the
            ' lines "ID,Name" and "123,Smith", only 123 is processed.
            If FirstTime = True And CheckBox2.Checked = True Then
                FirstTime = False
                record = sR.ReadLine
            Else
                record = sR.ReadLine
                If record Is Nothing Then
                    Me.pb1.Visible = False
                    MessageBox.Show("Update Completed. Please check Attendance")
                    btnAttendance.Focus()
                    Exit While
                End If
                Try
                    ' The line " 123 ,Smith" splits to " 123 " first, and Trim gives the barcode
                    ' "123". A line with no comma is used whole.
                    list = record.Split(separators)
                    Me.tbStuId.Text = list(0)
                    barcode = VB.Trim(tbStuId.Text)

                    Call LoadEvent()
                    Call Me.progressBar()
                Catch ex As Exception
                    ' An exception from LoadEvent or progressBar also lands here, so this message
                    ' covers more than a bad first column, and the load stops at that line.
                    wAppMessage = "DATA PROBLEM." & Chr(13) & Chr(10) & _
                    "Is Student ID in the first column of your spreadsheet?"
                    Call dlgGenMsg.ShowDialog()
                    Exit While
                End Try
            End If
        End While
        cnnPreLoad.Close()
        sR.Close()
    End Sub


End Class
