''' <summary>
''' Exercises the data classes clsStudent and clsValues, frmUsers and the typed table adapters
''' against a fresh TestDb, and checks rules kept by the database itself. The last three tests write
''' rows through SellTicket the way frmAdmin's pre-load does: dates and amounts go in as text, and
''' the tests check that they read back as Date and Decimal. They also check that a student cannot
''' be deleted while a ticket refers to it and that a deleted ticket number is not used again.
''' </summary>
Public Class DataTests

    <Fact>
    Public Sub CreateStudentThenReadAndCheckIt()
        Using TestDb.Fresh()
            ' Names and permission are given in lower case to show that they are stored in upper
            ' case.
            Dim s As New Tickets.clsStudent With {.SchoolYear = "2010", .Barcode = "00123", .FirstName = "ann", .LastName = "lee", .StudentType = "STUDENT", .Grade = "9", .Permission = "yes"}
            s.CreateStudent()
            ' The student is read back by school year and barcode.
            Dim r As New Tickets.clsStudent With {.SchoolYear = "2010", .Barcode = "00123"}
            r.ReadStudent()
            ' A nonzero returnCode means the student was found.
            Assert.NotEqual(0, r.returnCode)
            Assert.Equal("ANN", r.FirstName)
            Assert.Equal(Today, CDate(r.DateCreated).Date)
            ' RecStatus is ACTIVE on creation even though it was not set.
            Assert.Equal("STUDENT ACTIVE", r.StudentType & " " & r.RecStatus)
            Dim k As New Tickets.clsStudent With {.StudentKey = r.StudentKey}
            k.ReadStudentByKey()
            Assert.Equal("00123 STUDENT ACTIVE", k.Barcode & " " & k.StudentType & " " & k.RecStatus)
            r.CheckStudentExists()
            Assert.NotEqual(0, r.returnCode)
            ' Barcodes are compared as text: "123" does not match the stored "00123", so leading
            ' zeros count.
            r.Barcode = "123"
            r.CheckStudentExists()
            Assert.Equal(0, r.returnCode)
        End Using
    End Sub

    <Fact>
    Public Sub NextGuestIdStartsAtY10001ThenFollowsTheLastGuest()
        Using TestDb.Fresh()
            Dim s As New Tickets.clsStudent
            ' With no guests in the database, the first guest ID is Y10001.
            s.GetNextGuestID()
            Assert.Equal("Y10001", s.GuestID)
            s.SchoolYear = "2010"
            ' The guest is saved under that ID, so the next ID is Y10002.
            s.Barcode = s.GuestID
            s.CreateStudent()
            s.GetNextGuestID()
            Assert.Equal("Y10002", s.GuestID)
        End Using
    End Sub

    <Fact>
    Public Sub WriteValueInsertsThenUpdatesAndDeleteRemovesIt()
        Using TestDb.Fresh()
            Dim v As New Tickets.clsValues With {.key = "School", .data = "North"}
            v.writeValue()
            v.data = "South"
            ' The second write updates the same key rather than adding a row: one row is read back
            ' with the new data.
            v.writeValue()
            Dim r As New Tickets.clsValues With {.key = "School"}
            r.readValue()
            Assert.Equal(1, r.returnCode)
            Assert.Equal("South", r.data)
            r.deleteValue()
            Dim gone As New Tickets.clsValues With {.key = "School"}
            gone.readValue()
            ' After deleteValue, a read by the same key finds nothing and returns 0.
            Assert.Equal(0, gone.returnCode)
        End Using
    End Sub

    <Fact>
    Public Sub UsersDeleteRemovesTheUserHighlightedAndSaveDataSavesANewUserWithTheCellStillInEdit()
        Using TestDb.Fresh()
            For Each name As String In {"pat", "kim", "lee", "max"}
                ' Together with Admin, which comes first in the grid, there are five users: Admin,
                ' pat, kim, lee, max.
                TestDb.Sql("INSERT INTO tblUsers (chrUserName, chrPassword) VALUES (?, 'pw')", name)
            Next
            Using f As New Tickets.frmUsers
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                Dim g As DataGridView = f.TblUsersDataGridView
                ' A middle row, the row that took its place, then the last row.
                g.CurrentCell = g.Rows(1).Cells(0)
                For Each name As String In {"pat", "kim", "max"}
                    If name = "max" Then g.CurrentCell = g.Rows(2).Cells(0)
                    Assert.Equal(name, g.CurrentRow.Cells(0).Value)
                    f.BindingNavigatorDeleteItem.PerformClick()
                    ' After each delete, the binding source's position and current record follow
                    ' the grid's current row.
                    Assert.Equal(g.CurrentRow.Index, f.TblUsersBindingSource.Position)
                    Assert.Equal(g.CurrentRow.Cells(0).Value, f.TblUsersBindingSource.Current("chrUserName"))
                Next
                ' Admin's password is changed to "secret", which shows as six stars and is checked
                ' once saved.
                g.Rows(0).Cells(1).Value = "secret"
                Assert.Equal("******", g.Rows(0).Cells(1).FormattedValue)
                ' The new row is current at once, so what is typed goes into it.
                f.BindingNavigatorAddNewItem.PerformClick()
                ' The rows are now Admin, lee and the new row, so the new row is index 2.
                Assert.Equal(2, g.CurrentRow.Index)
                g.CurrentCell = g.Rows(2).Cells(0)
                g.CurrentCell.Value = "bob"
                ' The password is still being typed when Save Data, which takes no focus, is clicked.
                g.CurrentCell = g.Rows(2).Cells(1)
                g.BeginEdit(True)
                Assert.True(CType(g.EditingControl, TextBox).UseSystemPasswordChar)
                g.EditingControl.Text = "pw"
                f.TblUsersBindingNavigatorSaveItem.PerformClick()
                ' The grid then shows only the table's rows.
                Assert.Equal(3, g.Rows.Count)
            End Using
            Dim saved As Tickets.TicketDBDataSet.tblUsersDataTable = New Tickets.TicketDBDataSetTableAdapters.tblUsersTableAdapter().GetData()
            Assert.Equal(3, saved.Count)
            Assert.NotNull(saved.FindBychrUserName("lee"))
            ' A grid row leaves blnAdmin Null; Yes/No is never Null in the database.
            Assert.False(saved.FindBychrUserName("bob").blnAdmin)
            Assert.Equal("pw", saved.FindBychrUserName("bob").chrPassword)
            Assert.Equal("secret", saved.FindBychrUserName("Admin").chrPassword)
        End Using
    End Sub

    <Fact>
    Public Sub YearWideStudentDeleteIsRefusedWhileATicketExists()
        Using TestDb.Fresh()
            SellTicket()
            ' frmAdmin's "delete this year's students".
            Assert.ThrowsAny(Of Exception)(Sub() TestDb.Sql("DELETE FROM tblStudent WHERE chrSchoolYear = ?", "2010"))
            Assert.True(TestDb.Sql("SELECT * FROM tblStudent").Read())
        End Using
    End Sub

    <Fact>
    Public Sub DateAndAmountWrittenAsTextReadBackAsDateAndDecimal()
        Using TestDb.Fresh()
            SellTicket()
            ' frmLogin.CreateUserLogRec sends the login time as CStr(Now()).
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ( ?, ?)", "Admin", CStr(Now()))
            Dim log As New Tickets.TicketDBDataSet.tblUserLogDataTable
            Call New Tickets.TicketDBDataSetTableAdapters.tblUserLogTableAdapter().FillBy1(log)
            ' The login time written as text reads back as a Date within the last minute.
            Assert.InRange(log(0).dtmLogin, Now.AddMinutes(-1), Now)
            Dim ticket As Object = TestDb.Sql("SELECT * FROM qryAttendees")
            ticket.Read()
            ' '$5.00' reads back as a value whose text is "5.0000", four decimal places.
            Assert.Equal("5.0000", CStr(ticket("curAmountPaid")))
            Assert.IsType(Of Date)(ticket("dtmTxCreated"))
            ' Comparing the text date with a Date parameter works, and the sum is the single 5.
            Dim total As Object = TestDb.Sql("SELECT SUM(curAmountPaid) FROM tblTransaction WHERE dtmTxCreated <= ?", Now)
            total.Read()
            Assert.Equal(5.0, CDbl(total(0)))
        End Using
    End Sub

    <Fact>
    Public Sub ADeletedTicketNumberIsNotGivenAgain()
        Using TestDb.Fresh()
            SellTicket()
            ' frmAttendees' delete; the next sale takes a new number, as with Jet's AutoNumber.
            TestDb.Sql("DELETE FROM tblTransaction WHERE lngzTicketID = 1")
            SellTicket()
            Dim ticket As Object = TestDb.Sql("SELECT lngzTicketId FROM tblTransaction")
            Assert.True(ticket.Read())
            ' The only ticket left has ID 2, not the freed 1.
            Assert.Equal(2, CInt(ticket(0)))
        End Using
    End Sub

    ' A ticket as frmAdmin's pre-load (LoadEvent) records it: the student with a quoted '?' grade, then the amount as
    ' currency text and the time as text inside the SQL.
    Private Shared Sub SellTicket()
        ' Only a name is given for the event.
        TestDb.Sql("INSERT INTO tblEvent (chrEventName) VALUES (?)", "Prom")
        ' Now() is joined into the SQL as text, so the date is stored in its text form.
        TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName,chrLastName, chrStudentType, chrGrade, chrPermission," &
                   "dtmStuCreated,  dtmStuUpdated, chrRecStatus)VALUES ( ?, ?, 'PLEASE', 'EDIT', 'STUDENT','?','YES', '" & Now() & "', '" & Now() & "', 'ACTIVE')", "2010", "00123")
        ' The ticket always points at student 1 and event 1, so a second call adds another event
        ' and another student, but its ticket still points at the first ones.
        TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, curAmountPaid, chrPaymentStatus, dtmTxCreated, chrTxRecSts) " &
                   "VALUES (1, 1, 'TICKET',  ?, '$5.00', 'PAID',  '" & Now() & "', 'ACTIVE')", "STUDENT")
    End Sub

End Class
