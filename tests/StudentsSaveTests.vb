''' <summary>
''' Tests frmStudents end to end against a fresh TestDb database. Each test seeds tblStudent through
''' TestDb.Sql, opens the form, passes it to writeOnChange, then works its controls as a user would.
''' It then checks the grid, the bound boxes, the picture box, the typed dataset or rows read back
''' from the database. The picture test changes three settings and the synchronization context, then
''' puts them back afterwards. PicturesFolder builds the image folder that FilesPathName is pointed
''' at.
''' </summary>
Public Class StudentsSaveTests

    <Fact>
    Public Sub SaveAndExitWritesAGradeTypedBeforeAFindAndANewStudent()
        Using TestDb.Fresh()
            Dim year As String = Tickets.SchoolYear()
            For Each name As String In {"ADAMS", "EVANS"}
                ' Barcodes are the name's length followed by the name, giving two distinct
                ' barcodes. Both students start in grade 12, so only the edited one can end up as
                ' 9.
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrGrade, chrRecStatus, dtmStuCreated) VALUES (?, ?, 'ANN', ?, '12', 'ACTIVE', ?)", year, name.Length & name, name, Now)
            Next
            Using f As New Tickets.frmStudents
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                ' 12 overtyped with 9 in the last row's grade and Enter, then a Find that leaves that row out.
                Dim g As DataGridView = f.TblStudentDataGridView
                ' Row 1 is EVANS, the student expected to read 9 after saving.
                g.CurrentCell = g.Rows(1).Cells("chrGrade")
                g.BeginEdit(True)
                g.EditingControl.Text = "9"
                ' EndEdit commits the 9 to the bound row only in memory. The Find that follows
                ' drops EVANS from the view, so the save must still write a row the user can no
                ' longer see.
                g.EndEdit()
                f.cboFilter.Text = "Last Name"
                f.tbFindVal.Text = "ADAMS"
                TicketingTests.PressEnter(f.tbFindVal)
                ' The row is added straight to the typed table, not through the grid, so Save must
                ' also pick up rows that never went through editing. Its barcode is 200 and its
                ' grade is 10.
                f.TicketDBDataSet.tblStudent.AddtblStudentRow(year, "200", "BOB", "RAY", "STUDENT", "10", "NO", "", Now, Now, "ACTIVE", Nothing)
                f.btnSave.PerformClick()
            End Using
            ' Single fails the test unless exactly one frmMenu is open after frmStudents closes
            ' through Save.
            Application.OpenForms.OfType(Of Tickets.frmMenu)().Single().Close()
            ' Ordering by last name lines the rows up with ADAMS, EVANS, RAY. ADAMS still at 12
            ' shows that only the edited row changed.
            Dim r As Object = TestDb.Sql("SELECT chrLastName, chrGrade FROM tblStudent ORDER BY chrLastName")
            For Each student As String In {"ADAMS 12", "EVANS 9", "RAY 10"}
                Assert.True(r.Read())
                Assert.Equal(student, r(0) & " " & r(1))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShowingAStudentKeepsItsDatesAndShowsItsPictureOrNone()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        ' These three settings are saved here and written back at the end of the test.
        Dim saved As Object() = {s.UsePictures, s.PictureMatch, s.FilesPathName}
        Using TestDb.Fresh()
            ' Pictures exist only for 100 and 300, so student 200 has none.
            s.FilesPathName = PicturesFolder("100", "300")
            s.UsePictures = True
            s.PictureMatch = True
            Dim created As Date = #12/1/2026 11:13:01 AM#
            For Each id As String In {"100", "200", "300"}
                ' Each student is created the number of days after the base date given by its
                ' barcode. This makes every stamp distinct, so a mixed-up date would show.
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrRecStatus, dtmStuCreated) VALUES (?, ?, 'ANN', ?, 'ACTIVE', ?)", Tickets.SchoolYear(), id, "LEE" & id, created.AddDays(CInt(id)))
            Next
            ' As under the program's message loop, a picture loaded in the background is only taken in between events.
            Dim context As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
            Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            Using f As New Tickets.frmStudents
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                ' 300's picture is asked for while 100's is still loading.
                For Each row As Integer In {1, 0, 2}
                    f.bsStudents.Position = row
                    ' The expected path is FilesPathName, then Pictures plus the school year, then
                    ' the barcode with .jpg. PicturesFolder returns a root ending in a separator,
                    ' so plain concatenation works.
                    Dim picture As String = IO.Path.Combine(s.FilesPathName & "Pictures" & Tickets.SchoolYear(), f.NbrBarcodeTextBox.Text & ".jpg")
                    ' With no file, ImageLocation is expected to be empty and no image loaded. The
                    ' other rows expect the full path and an image.
                    Assert.Equal(If(row = 1, "", picture), f.PictureBox1.ImageLocation)
                    Assert.Equal(row <> 1, f.PictureBox1.Image IsNot Nothing)
                Next
                ' Find leaves fewer students than the row shown; Show all brings them back.
                f.cboFilter.Text = "Last Name"
                f.tbFindVal.Text = "LEE1"
                TicketingTests.PressEnter(f.tbFindVal)
                ' Only LEE100 contains LEE1, so one row is left, although row 2 was the one shown.
                Assert.Equal(1, f.TblStudentDataGridView.Rows.Count)
                Assert.EndsWith("100.jpg", f.PictureBox1.ImageLocation)
                ' A Find that finds no one shows no student.
                f.tbFindVal.Text = "NOBODY"
                TicketingTests.PressEnter(f.tbFindVal)
                Assert.Equal({"", ""}, {f.NbrBarcodeTextBox.Text, f.PictureBox1.ImageLocation})
                f.cboFilter.Text = "Show all"
                ' Choosing Show all brings back all three rows without pressing Enter.
                Assert.Equal(3, f.TblStudentDataGridView.Rows.Count)
                For Each student As Tickets.TicketDBDataSet.tblStudentRow In f.TicketDBDataSet.tblStudent
                    ' Moving between rows and filtering must leave the created stamps exactly as
                    ' inserted and must not set an update stamp.
                    Assert.Equal(created.AddDays(CInt(student.nbrBarcode)), student.dtmStuCreated)
                    Assert.True(student.IsdtmStuUpdatedNull())
                Next
                f.CloseBtn = True
            End Using
            ' The context captured before the form opened is put back.
            Threading.SynchronizationContext.SetSynchronizationContext(context)
        End Using
        ' The folder is deleted while FilesPathName still names it. The settings are restored only
        ' afterwards.
        IO.Directory.Delete(s.FilesPathName, True)
        s.UsePictures = saved(0) : s.PictureMatch = saved(1) : s.FilesPathName = saved(2)
    End Sub

    <Fact>
    Public Sub MakeInactiveStampsThatStudentAndTheGridAndBoxesShowTheNextOne()
        Using TestDb.Fresh()
            Dim before As Date = #12/1/2026 9:00:00 AM#
            Dim names As String() = {"ADAMS", "BAKER", "FOX", "GARCIA", "HILL"}
            For i As Integer = 0 To 4
                ' All five start with permission NO and with created and updated stamps equal to
                ' before. Any stamp that moves shows which row was written.
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrPermission, chrRecStatus, dtmStuCreated, dtmStuUpdated) VALUES (?, ?, 'ANN', ?, 'NO', 'ACTIVE', ?, ?)", Tickets.SchoolYear(), CStr(i + 1), names(i), before, before)
            Next
            Using f As New Tickets.frmStudents
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                ' Row 2 of the active list is FOX.
                f.TblStudentDataGridView.CurrentCell = f.TblStudentDataGridView.Rows(2).Cells(0)
                f.btnStatus.PerformClick()
                Dim t As Tickets.TicketDBDataSet.tblStudentDataTable = f.TicketDBDataSet.tblStudent
                Assert.Equal("INACTIVE", t(2).chrRecStatus)
                ' t(4) is HILL; its unchanged stamp shows that only FOX was updated.
                Assert.Equal(before, t(4).dtmStuUpdated)
                ' GARCIA took FOX's place: the grid, the boxes and the next click are all on her.
                Assert.Equal(2, f.TblStudentDataGridView.CurrentRow.Index)
                Assert.Equal("GARCIA", f.TblStudentDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn5").Value)
                Assert.Equal("GARCIA", f.ChrLastNameTextBox.Text)
                ' The click must reach GARCIA (t(3)) and leave HILL (t(4)) untouched.
                f.btnPermission.PerformClick()
                Assert.Equal("YES", t(3).chrPermission)
                Assert.Equal("NO", t(4).chrPermission)
                ' When the last row leaves, the row before it is current, and the name at the top shows it too.
                f.TblStudentDataGridView.CurrentCell = f.TblStudentDataGridView.Rows(3).Cells(0)
                f.btnStatus.PerformClick()
                Assert.Equal("GARCIA", f.ChrLastNameTextBox.Text)
                ' txtName is the first name, a space, then the last name of the current row.
                Assert.Equal("ANN GARCIA", f.txtName.Text)
                ' Make Active on the first of two: HILL takes FOX's place without the position moving. It then empties
                ' the inactive list; the active list then shows all five again.
                f.btnActive.PerformClick()
                f.TblStudentDataGridView.CurrentCell = f.TblStudentDataGridView.Rows(0).Cells(0)
                f.btnStatus.PerformClick()
                Assert.Equal("ANN HILL", f.txtName.Text)
                f.btnStatus.PerformClick()
                Assert.Equal("ACTIVE", t(4).chrRecStatus)
                f.btnActive.PerformClick()
                Assert.Equal(5, f.TblStudentDataGridView.Rows.Count)
                ' The grid's current row and the bound box must agree after switching lists.
                Assert.Equal(f.TblStudentDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn5").Value, f.ChrLastNameTextBox.Text)
                f.CloseBtn = True
            End Using
        End Using
    End Sub

    ''' <summary>A new FilesPathName folder whose Pictures folder for this school year holds a picture named by each ID.</summary>
    Friend Shared Function PicturesFolder(ByVal ParamArray ids() As String) As String
        ' The random folder name keeps runs apart. The trailing separator lets callers append
        ' Pictures directly.
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & IO.Path.DirectorySeparatorChar
        ' CreateDirectory also creates the root, so one call makes both levels.
        Dim folder As String = IO.Directory.CreateDirectory(root & "Pictures" & Tickets.SchoolYear()).FullName
        For Each id As String In ids
            ' A blank 8 by 8 bitmap saved as JPEG is enough for the picture box to load.
            Using picture As New Drawing.Bitmap(8, 8)
                picture.Save(IO.Path.Combine(folder, id & ".jpg"), Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        Next
        ' The root is returned, not the Pictures folder, because FilesPathName is set to the root.
        Return root
    End Function

End Class
