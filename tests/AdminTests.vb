''' <summary>
''' Drives frmAdmin's tabs against a fresh TestDb for each test, then checks the result with direct
''' SQL on the tables the form wrote. Modals answers the dialogs the form opens: queued paths go to
''' its file prompts, and Last and Messages keep the message-box texts in order. Tests that change
''' My.Settings, the registry value "School" or XDG_DESKTOP_DIR copy the old value first and put it
''' back after the database is disposed. A few tests call Tickets.My.MyApplication.writeOnChange on
''' the form before working it, as the program does for each open form.
''' </summary>
Public Class AdminTests

    <Fact>
    Public Sub UploadStudentNamesStoresRowsAndCountsADuplicate()
        Using db As TestDb = TestDb.Fresh()
            ' Barcode 100 is already in this year's students, so the upload's "Lee,Ann,100,10" row
            ' becomes the one duplicate and only 200 is added.
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName) VALUES (?, '100', 'ANN', 'LEE')", Tickets.SchoolYear())
            Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(db.Path), "names.csv")
            ' The header row is followed by two data rows; the apostrophe in O'Neil is dropped on
            ' import, as the ONEIL check below shows.
            IO.File.WriteAllLines(file, {"Last,First,ID,Grade", "Lee,Ann,100,10", "O'Neil,Bob,200,9"})
            Using m As New Modals, f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage4)
                f.CheckBox1.Checked = True
                ' A file that holds the header alone shows no student; the next file is read.
                Dim header As String = IO.Path.Combine(IO.Path.GetDirectoryName(db.Path), "header.csv")
                IO.File.WriteAllLines(header, {"Last,First,ID,Grade"})
                m.Files.Enqueue(header)
                f.btnExplorer.PerformClick()
                ' An empty tb0 means no data row was shown from the header-only file.
                Assert.Equal("", f.tb0.Text)
                m.Files.Enqueue(file)
                f.btnExplorer.PerformClick()
                ' tb0 shows the first field of the first data row, so the header line was skipped.
                Assert.Equal("Lee", f.tb0.Text)
                ' Each combo maps one file column to a field, in the file's own order: Last,
                ' First, ID, Grade.
                f.cbo0.Text = "Last Name"
                f.cbo1.Text = "First Name"
                f.cbo2.Text = "Student ID"
                f.cbo3.Text = "Grade"
                f.btnContinue.PerformClick()
                ' Only barcode 100 was already present, so the count is 1.
                Assert.Equal("Number of duplicates = 1", m.Last)
            End Using
            ' The subquery counts every student: 100 from before plus the new 200 makes 2, which
            ' shows the duplicate was not inserted a second time.
            Dim r As Object = TestDb.Sql("SELECT chrLastName, chrFirstName, chrGrade, chrStudentType, chrPermission, (SELECT COUNT(*) FROM tblStudent) FROM tblStudent WHERE nbrBarcode = '200'")
            Assert.True(r.Read())
            ' Names are stored in upper case, and the type STUDENT and permission YES come from
            ' the import, not from the file.
            Assert.Equal({"ONEIL", "BOB", "9", "STUDENT", "YES", "2"}, {r(0), r(1), r(2), r(3), r(4), CStr(r(5))})
        End Using
    End Sub

    <Fact>
    Public Sub UpdateStudentsSetsPermissionsByValueAndTypesFromAFile()
        Using db As TestDb = TestDb.Fresh()
            For Each barcode As String In {"100", "200"}
                ' Both students start as STUDENT with permission YES, so each change below shows
                ' up against a known value.
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrStudentType, chrPermission) VALUES (?, ?, 'STUDENT', 'YES')", Tickets.SchoolYear(), barcode)
            Next
            Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(db.Path), "types.csv")
            ' The file names barcode 100 only, so only that student's type should change.
            IO.File.WriteAllLines(file, {"100,Lee"})
            Using m As New Modals, f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage8)
                ' Resetting permissions to NO acts on every student, not only those in a file.
                f.cboAction.SelectedItem = "Reset ALL Permissions"
                f.cboValues.SelectedItem = "NO"
                f.btnSubmitUpdates.PerformClick()
                f.cboAction.SelectedItem = "Upload Student Types from a file"
                f.cboValues.SelectedItem = "ASB"
                m.Files.Enqueue(file)
                f.btnLocateUpdates.PerformClick()
                ' The upload is clicked only after cbUpdOK has been ticked.
                f.cbUpdOK.Checked = True
                f.btnUploadUpdates.PerformClick()
                ' One message comes from each of the two actions, in the order they ran.
                Assert.Equal({"Update complete", "Update Completed. Please check your Student Table"}, m.Messages)
            End Using
            ' With ORDER BY nbrBarcode, 100 is read first: NOASB is the reset permission plus the
            ' type from the file, and 200 keeps STUDENT.
            Dim r As Object = TestDb.Sql("SELECT chrPermission || chrStudentType FROM tblStudent ORDER BY nbrBarcode")
            Assert.True(r.Read())
            Assert.Equal("NOASB", r(0))
            Assert.True(r.Read())
            Assert.Equal("NOSTUDENT", r(0))
        End Using
    End Sub

    <Fact>
    Public Sub SystemValuesSaveAndExitKeepsSchoolStartMonthAndSounds()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        ' The settings and the registry value are copied here so that they can be put back once
        ' the form has saved its own values.
        Dim saved As Object() = {s.SchoolName, s.AY_StartMonth, s.Sounds, s.Mode}
        Dim registered As String = ""
        Tickets.Module1.ReadRegistry("School", registered)
        Using TestDb.Fresh()
            s.Mode = "FULL"
            Using f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage5)
                f.tbSchoolName.Text = "Hill High"
                ' "SEP" is stored as the number 9 in AY_StartMonth, as the check below shows.
                f.cboStartMonth.Text = "SEP"
                f.cboSounds.Text = "Off"
                f.btnSaveUsAc.PerformClick()
                ' Save and exit hides frmAdmin.
                Assert.False(f.Visible)
            End Using
            ' The save leaves exactly one frmMenu open, and the test closes it.
            Application.OpenForms.OfType(Of Tickets.frmMenu)().Single().Close()
            Assert.Equal({"Hill High", 9, "Off"}, {s.SchoolName, s.AY_StartMonth, s.Sounds})
        End Using
        ' The settings are put back, saved, and the registry value rewritten, so later tests see
        ' the values from before this one.
        s.SchoolName = saved(0) : s.AY_StartMonth = saved(1) : s.Sounds = saved(2) : s.Mode = saved(3)
        s.Save()
        Tickets.Module1.WriteRegistry("School", registered)
    End Sub

    <Fact>
    Public Sub TickingUsePicturesShowsASampleAtOnce()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim saved As Object() = {s.UsePictures, s.FilesPathName, s.Mode}
        Using TestDb.Fresh()
            s.Mode = "FULL"
            s.UsePictures = False
            ' The folder comes from StudentsSaveTests.PicturesFolder("100"), and the sample
            ' picture shown below is its 100.jpg.
            s.FilesPathName = StudentsSaveTests.PicturesFolder("100")
            Using f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage6)
                ' A click on the box, which ticks it.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.cbPictures, {EventArgs.Empty})
                ' The setting changes as soon as the box is clicked, before OK is pressed.
                Assert.True(s.UsePictures)
                Assert.EndsWith("100.jpg", f.PictureBox1.ImageLocation)
                f.btnOkay.PerformClick()
            End Using
            Application.OpenForms.OfType(Of Tickets.frmMenu)().Single().Close()
        End Using
        ' The pictures folder is deleted while FilesPathName still points at it; restoring the
        ' setting first would make this delete the wrong path.
        IO.Directory.Delete(s.FilesPathName, True)
        s.UsePictures = saved(0) : s.FilesPathName = saved(1) : s.Mode = saved(2)
        s.Save()
    End Sub

    <Fact>
    Public Sub UsersShowPasswordsAsStarsAndUserLogListsTheNewestLoginFirst()
        Using TestDb.Fresh()
            ' The three logins are out of order: cy (2 PM on 1/5/2024) is newest, then ann (9 AM
            ' the same day), then bob in the previous year.
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ('ann', ?)", #1/5/2024 9:00:00 AM#)
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ('bob', ?)", #12/20/2023 4:00:00 PM#)
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ('cy', ?)", #1/5/2024 2:00:00 PM#)
            Using f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage2)
                ' The password cell shows one star per character, just as frmUsers shows six stars
                ' for "secret" in DataTests.
                Assert.Equal("*****", f.TblUsersDataGridView.Rows(0).Cells(1).FormattedValue)
                f.TabControl1.SelectTab(f.TabPage3)
                Assert.Equal({"cy", "ann", "bob"}, f.TblUserLogDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(0).Value))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DataManagementDumpsThenClearsCheckInsDeletesTicketsAndAnEvent()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim filesPath As String = s.FilesPathName
        Using db As TestDb = TestDb.Fresh()
            ' FilesPathName needs the trailing slash because the Deletions folder path is made by
            ' plain concatenation.
            s.FilesPathName = IO.Path.GetDirectoryName(db.Path) & "/"
            ' Event 1 (Study) has a checked-in ticket and event 2 (Prom) has a ticket that is not
            ' checked in; both belong to student 100, LEE.
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1, curFees2, curFees3) VALUES ('Study', 'TA', 0, 0, 0)")
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1, curFees2, curFees3) VALUES ('Prom', 'TA', 5, 5, 5)")
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrLastName) VALUES (?, '100', 'LEE')", Tickets.SchoolYear())
            TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrCheckedIn, dteCheckInTime) VALUES (1, 1, 1, ?)", Now)
            TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID) VALUES (1, 2)")
            ' The first administrator in the table was saved with no password.
            TestDb.Sql("UPDATE tblUsers SET chrPassword = NULL WHERE chrUserName = 'Admin'")
            ' With Admin's password now Null, the "admin" typed into dlgDataMan matches this user
            ' only.
            TestDb.Sql("INSERT INTO tblUsers (chrUserName, chrPassword, blnAdmin, chrStatus) VALUES ('boss', 'admin', 1, 'ACTIVE')")
            Dim deletions As String = s.FilesPathName & "Deletions"
            ' The callback answers each dlgDataMan the form opens, so every Delete below gets past
            ' the password prompt.
            Using m As New Modals(Sub(d)
                                      CType(d, Tickets.dlgDataMan).tbPassword.Text = "admin"
                                      CType(d, Tickets.dlgDataMan).OK_Button.PerformClick()
                                  End Sub), f As New Tickets.frmAdmin
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                f.TabControl1.SelectTab(f.TabPage1)
                ' rb3 clears check-ins, shown by chrCheckedIn False and a Null check-in time, and
                ' writes no file to Deletions.
                f.rb3.Checked = True
                f.btnDelete.PerformClick()
                Assert.Equal("Updates successful", m.Last)
                ' Both event lists, filled again, highlight the event the next Delete acts on.
                Assert.True(f.dgTblEvent.Rows(f.bsTblEvent.Position).Selected And f.dgTblEvents2.Rows(f.bsTblEvent.Position).Selected)
                Dim r As Object = TestDb.Sql("SELECT chrCheckedIn, dteCheckInTime FROM tblTransaction WHERE nbrEventID = 1")
                Assert.True(r.Read())
                Assert.Equal({False, True}, {r(0), IsDBNull(r(1))})
                Assert.Empty(IO.Directory.GetFiles(deletions))
                ' rb2 deletes the current event's tickets (position 0, event 1) and dumps them to
                ' a DeletedTX_Event1 file first.
                f.rb2.Checked = True
                f.btnDelete.PerformClick()
                Assert.Equal("Delete successful", m.Last)
                Assert.Contains(", 100, LEE, ", IO.File.ReadAllText(IO.Directory.GetFiles(deletions, "DeletedTX_Event1_*.txt").Single()))
                ' Position 1 is Prom; rb1 deletes the event together with its tickets and writes
                ' both a ticket dump and an event dump.
                f.bsTblEvent.Position = 1
                f.rb1.Checked = True
                f.btnDelete.PerformClick()
                Assert.Equal("Deletes successful", m.Last)
                Assert.Contains(", 100, LEE, ", IO.File.ReadAllText(IO.Directory.GetFiles(deletions, "DeletedTX_Event2_*.txt").Single()))
                Assert.Contains("EventName:   Prom", IO.File.ReadAllText(IO.Directory.GetFiles(deletions, "Deleted_Event2_*.txt").Single()))
                ' Only Study is left in the binding source.
                Assert.Equal(1, f.bsTblEvent.Count)
                ' Once the last event is gone, no event is chosen for a Delete or, on the Pre-load tab seen before, an upload.
                f.TabControl1.SelectTab(f.TabPage7)
                f.TabControl1.SelectTab(f.TabPage1)
                ' rb1 is still checked, so this Delete removes Study and leaves no events.
                f.btnDelete.PerformClick()
                Assert.Equal(0, f.bsTblEvent.Count)
                ' With no events left, Delete only asks for an event.
                f.btnDelete.PerformClick()
                Assert.Equal("Please select an event", m.Last)
                ' The Pre-load tab, seen before the last event went, also reports that no event is
                ' chosen.
                f.TabControl1.SelectTab(f.TabPage7)
                f.btnGetStu.PerformClick()
                Assert.Equal("No event selected", m.Last)
            End Using
            ' Both tables end empty.
            Assert.False(TestDb.Sql("SELECT * FROM tblTransaction").Read())
            Assert.False(TestDb.Sql("SELECT * FROM tblEvent").Read())
        End Using
        s.FilesPathName = filesPath
    End Sub

    <Fact>
    Public Sub PreLoadMakesTicketsAndAPlaceholderStudentForAnUnknownID()
        Dim desktop As String = Environment.GetEnvironmentVariable("XDG_DESKTOP_DIR")
        Using db As TestDb = TestDb.Fresh()
            Dim folder As String = IO.Path.GetDirectoryName(db.Path)
            ' The desktop variable points into the test folder so that the file written by the
            ' pre-load can be found and is removed with the folder.
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", IO.Path.Combine(folder, "Desktop"))
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1, curFees2, curFees3) VALUES ('Study', 'IO', 0, 0, 0)")
            ' Prom's three fees, 5, 4 and 3, are all different, so each ticket's amount shows
            ' which fee level it was charged.
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1, curFees2, curFees3) VALUES ('Prom', 'TA', 5, 4, 3)")
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrStudentType) VALUES (?, '100', 'ANN', 'ASB')", Tickets.SchoolYear())
            Dim file As String = IO.Path.Combine(folder, "ids.csv")
            ' ID 100 is a known ASB student; 999 is in no table.
            IO.File.WriteAllLines(file, {"100,Lee", "999,New"})
            Using m As New Modals, f As New Tickets.frmAdmin
                f.Show()
                f.TabControl1.SelectTab(f.TabPage7)
                ' Prom, the second event, is the one pre-loaded.
                f.bsTblEvent.Position = 1
                m.Files.Enqueue(file)
                f.btnGetStu.PerformClick()
                ' tbStuId shows the first ID read from the file.
                Assert.Equal("100", f.tbStuId.Text)
                f.btnPreLoad.PerformClick()
                ' One ticket is made per ID in the file, including the unknown one, so the count
                ' is 2.
                Assert.Equal("2", f.tbCountPreLoad.Text)
            End Using
            Dim r As Object = TestDb.Sql("SELECT s.nbrBarcode || ' ' || s.chrFirstName || ' ' || t.chrFeesLevel, t.curAmountPaid FROM tblTransaction t JOIN tblStudent s ON s.lngzStuKey = t.nbrStudentKey WHERE t.nbrEventID = 2 ORDER BY s.nbrBarcode")
            Assert.True(r.Read())
            ' The ASB student is charged curFees1, which is 5.
            Assert.Equal({"100 ANN ASB", 5D}, {r(0), r(1)})
            Assert.True(r.Read())
            ' The unknown ID 999 gets a student whose first name is PLEASE and type STUDENT,
            ' charged curFees2, which is 4.
            Assert.Equal({"999 PLEASE STUDENT", 4D}, {r(0), r(1)})
            ' The only file on the redirected desktop ends with the unknown ID, 999.
            Assert.EndsWith("999" & Environment.NewLine, IO.File.ReadAllText(IO.Directory.GetFiles(IO.Path.Combine(folder, "Desktop")).Single()))
        End Using
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desktop)
    End Sub

End Class
