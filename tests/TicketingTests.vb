''' <summary>
''' Tests sales on frmTicketing against a fresh TestDb. Each test snapshots Module1's fields with
''' Globals, adds an event and students, and loads event 1 with putEventIntoMemory. It then enters
''' barcodes with PressEnter and clicks price buttons, while the handler given to Modals answers the
''' dialogs that open. Results are read back from tblTransaction or collected in that handler. The
''' restore action runs after the database is disposed.
''' </summary>
Public Class TicketingTests

    <Fact>
    Public Sub StudentTicketIsSoldOnce()
        Dim restore As Action = Globals()
        Using TestDb.Fresh()
            AddEvent("TA", False)
            AddStudent("1001", "ANN", "LEE")
            ' In a fresh database the event just added gets ID 1.
            Tickets.putEventIntoMemory(1)
            Using m As New Modals(AddressOf Confirm), f As New Tickets.frmTicketing
                f.Show()
                f.cboBarcode.Text = "1001"
                PressEnter(f.cboBarcode)
                ' The second price is 12 with the label Student, which is what the transaction row
                ' must hold.
                f.btnSel2.PerformClick()
                f.cboBarcode.Text = "1001"
                PressEnter(f.cboBarcode)
                ' Scanning the same student again must be refused, and no second row written.
                Assert.Equal("Student already paid", f.msg.Text)
                f.closeBtn = True
            End Using
            ' Exactly one transaction must exist, for event 1 and student key 1, the first student
            ' in a fresh database.
            Dim r As Object = TestDb.Sql("SELECT nbrEventID, nbrStudentKey, curAmountPaid, chrFeesLevel, dtmTxCreated FROM tblTransaction")
            Assert.True(r.Read())
            Assert.Equal(1, CInt(r(0)))
            Assert.Equal(1, CInt(r(1)))
            Assert.Equal(12D, CDec(r(2)))
            Assert.Equal("STUDENT", r(3))
            ' Only the date part is compared, since the time of the sale varies.
            Assert.Equal(Today, CDate(r(4)).Date)
            Assert.False(r.Read())
        End Using
        restore()
    End Sub

    <Fact>
    Public Sub GuestGetsTheNextGuestIdOrKeepsItsHost()
        Dim restore As Action = Globals()
        Using TestDb.Fresh()
            AddEvent("TA", True)
            AddStudent("1001", "ANN", "LEE")
            AddStudent("1002", "BOB", "RAY")
            ' An existing guest ID Y10004 means the next guest must get Y10005.
            AddStudent("Y10004", "OLD", "GUEST")
            ' The event falls in next school year, and so do its students.
            TestDb.Sql("UPDATE tblEvent SET dtmEventDate = ?", Today.AddYears(1))
            ' The students' school year is set to the event's year so they are found for an event
            ' in the next year.
            TestDb.Sql("UPDATE tblStudent SET chrSchoolYear = ?", Tickets.EventYear(CStr(Today.AddYears(1))))
            Tickets.putEventIntoMemory(1)
            Using m As New Modals(AddressOf Confirm), f As New Tickets.frmTicketing
                f.Show()
                ' A guest with no ID.
                f.btnNoID.PerformClick()
                f.txtFirstName.Text = "Cal"
                f.txtLastName.Text = "Fox"
                f.btnSel3.PerformClick()
                ' A listed student as the guest of another.
                f.cboBarcode.Text = "1002"
                PressEnter(f.cboBarcode)
                f.cboHost.Text = "1001"
                PressEnter(f.cboHost)
                f.btnSel3.PerformClick()
                f.closeBtn = True
            End Using
            Dim r As Object = TestDb.Sql("SELECT s.nbrBarcode, s.chrFirstName, s.chrLastName, s.chrSpare, t.chrFeesLevel FROM tblTransaction t JOIN tblStudent s ON s.lngzStuKey = t.nbrStudentKey ORDER BY t.lngzTicketId")
            Assert.True(r.Read())
            ' The guest's typed names are stored in upper case, with no host and fees level GUEST.
            Assert.Equal({"Y10005", "CAL", "FOX", "", "GUEST"}, {r(0), r(1), r(2), r(3), r(4)})
            Assert.True(r.Read())
            ' The host's name, ANN LEE, is stored in the guest's chrSpare.
            Assert.Equal({"1002", "BOB", "RAY", "ANN LEE", "GUEST"}, {r(0), r(1), r(2), r(3), r(4)})
            Assert.False(r.Read())
        End Using
        restore()
    End Sub

    <Fact>
    Public Sub StudentAddedAtTheCounterIsPrintedWithItsOwnId()
        Dim restore As Action = Globals()
        Using TestDb.Fresh()
            AddEvent("TA", False)
            AddStudent("1001", "ANN", "LEE")
            Tickets.putEventIntoMemory(1)
            Dim printed As New List(Of String)
            Using m As New Modals(Sub(d)
                                      ' frmAddStu is filled in and accepted. Every other dialog
                                      ' first records the barcode ID the receipt prints, then is
                                      ' confirmed.
                                      If TypeOf d Is Tickets.frmAddStu Then
                                          Dim add As Tickets.frmAddStu = d
                                          add.tbFirstName.Text = "Dee"
                                          add.tbLastName.Text = "Moe"
                                          add.cboGrade.Text = "9"
                                          add.btnOkay.PerformClick()
                                      Else
                                          ' The ID that the receipt's barcode prints.
                                          printed.Add(Tickets.Module1.wBarcode)
                                          Confirm(d)
                                      End If
                                  End Sub), f As New Tickets.frmTicketing
                f.Show()
                ' 1005 is not in tblStudent, so scanning it opens frmAddStu. The new student must
                ' be printed under the scanned ID.
                For Each id As String In {"1001", "1005"}
                    f.cboBarcode.Text = id
                    PressEnter(f.cboBarcode)
                    f.btnSel2.PerformClick()
                Next
                f.closeBtn = True
            End Using
            Assert.Equal({"1001", "1005"}, printed)
        End Using
        restore()
    End Sub

    ''' <summary>An event with the prices 10, 12 and 15, dated today.</summary>
    Friend Shared Sub AddEvent(ByVal type As String, ByVal guests As Boolean)
        TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, dtmEventDate, curFees1, curFees2, curFees3, chrFeel1Label, chrFees2Label, chrFees3Label, chrEventSts, blnSpare2) VALUES ('Dance', ?, ?, 10, 12, 15, 'Asb', 'Student', 'Other', 'ACTIVE', ?)", type, Today, guests)
    End Sub

    Friend Shared Sub AddStudent(ByVal barcode As String, ByVal first As String, ByVal last As String)
        ' Every student added here is a grade 10 STUDENT with permission YES in the current school
        ' year.
        TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrStudentType, chrGrade, chrPermission, chrSpare, dtmStuCreated, chrRecStatus) VALUES (?, ?, ?, ?, 'STUDENT', '10', 'YES', '', ?, 'ACTIVE')", Tickets.SchoolYear(), barcode, first, last, Now)
    End Sub

    ''' <summary>The Enter key on a box, as a scanner sends it.</summary>
    Friend Shared Sub PressEnter(ByVal box As Control)
        ' OnKeyDown is protected, so reflection calls it to run the box's KeyDown handlers as a
        ' real key press would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>Answers frmConfirmSale with OK.</summary>
    Friend Shared Sub Confirm(ByVal f As Form)
        ' The cast throws if some other dialog opens, which fails the test.
        CType(f, Tickets.frmConfirmSale).btnOK.PerformClick()
    End Sub

    ''' <summary>Takes Module1's globals as they are; the action puts them back.</summary>
    Friend Shared Function Globals() As Action
        ' Constants and ReadOnly fields are left out because SetValue cannot write them. GetFields
        ' without flags returns only public fields.
        Dim fields As Reflection.FieldInfo() = GetType(Tickets.Module1).GetFields().Where(Function(x) Not x.IsLiteral And Not x.IsInitOnly).ToArray()
        Dim saved As Object() = fields.Select(Function(x) x.GetValue(Nothing)).ToArray()
        Return Sub()
                   For i As Integer = 0 To fields.Length - 1
                       ' A Nothing target writes the shared field.
                       fields(i).SetValue(Nothing, saved(i))
                   Next
               End Sub
    End Function

End Class
