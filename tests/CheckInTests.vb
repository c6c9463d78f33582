''' <summary>
''' Checks frmCheckIn scans against a fresh TestDb using helpers from TicketingTests. Globals
''' returns an Action that restores the shared values it saved; each test calls it at the end.
''' AddEvent and AddStudent seed the tables, and putEventIntoMemory(1) is called before the form
''' opens so that event 1 is the current event. Scan types a barcode and presses Enter, which is how
''' every check-in here is driven.
''' </summary>
Public Class CheckInTests

    <Fact>
    Public Sub TicketIsCheckedInOnceAndNoTicketIsRefused()
        Dim restore As Action = TicketingTests.Globals()
        Using TestDb.Fresh()
            TicketingTests.AddEvent("TA", False)
            TicketingTests.AddStudent("1001", "ANN", "LEE")
            TicketingTests.AddStudent("1002", "BOB", "RAY")
            TicketingTests.AddStudent("1003", "CY", "GUEST")
            ' Student 1003 is made a guest.
            TestDb.Sql("UPDATE tblStudent SET chrStudentType = 'GUEST' WHERE nbrBarcode = '1003'")
            ' Only ANN, key 1, has a paid ticket.
            TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrItem, chrFeesLevel, curAmountPaid, chrPaymentStatus, dtmTxCreated, chrTxRecSts) VALUES (1, 1, 'Ticket', 'STUDENT', 12, 'PAID', ?, 'ACTIVE')", Now)
            Tickets.putEventIntoMemory(1)
            Using f As New Tickets.frmCheckIn
                f.Show()
                Scan(f, "1001")
                Assert.Equal("OK - Enter >>", f.lblMessages.Text)
                Scan(f, "1001")
                ' A second scan of the same ticket only warns and changes nothing.
                Assert.Equal("WARNING! Already Checked In", f.lblMessages.Text)
                Scan(f, "1002")
                Assert.Equal("ERROR! No Ticket", f.lblMessages.Text)
                ' A type with no fee of its own, such as a guest's, is refused without a ticket too.
                Scan(f, "1003")
                Assert.Equal("ERROR! No Ticket", f.lblMessages.Text)
                f.closeBtn = True
            End Using
            ' Exactly one row exists, so the refused scans of 1002 and 1003 created none; its
            ' check-in time falls within the last minute.
            Dim r As Object = TestDb.Sql("SELECT chrCheckedIn, dteCheckInTime FROM tblTransaction")
            Assert.True(r.Read())
            Assert.True(r(0))
            Assert.InRange(CDate(r(1)), Now.AddMinutes(-1), Now)
            Assert.False(r.Read())
        End Using
        restore()
    End Sub

    <Fact>
    Public Sub TicketAndGoSellsATicketCheckedIn()
        Dim restore As Action = TicketingTests.Globals()
        Using TestDb.Fresh()
            TicketingTests.AddEvent("TA", False)
            TicketingTests.AddStudent("1002", "BOB", "RAY")
            Tickets.putEventIntoMemory(1)
            ' TicketingTests.Confirm answers the dialogs raised while the ticket is sold.
            Using m As New Modals(AddressOf TicketingTests.Confirm)
                Using f As New Tickets.frmCheckIn
                    f.Show()
                    Scan(f, "1002")
                    ' Ticket-and-go opens frmTicketing, which stays open after frmCheckIn is
                    ' disposed.
                    f.btnTicketAndGo.PerformClick()
                End Using
                Dim t As Tickets.frmTicketing = Application.OpenForms.OfType(Of Tickets.frmTicketing)().Single()
                ' DoEvents lets the new form finish loading before its barcode box gets Enter.
                Application.DoEvents()
                TicketingTests.PressEnter(t.cboBarcode)
                t.btnSel2.PerformClick()
                t.closeBtn = True
                t.Close()
            End Using
            Dim r As Object = TestDb.Sql("SELECT nbrStudentKey, chrCheckedIn, dteCheckInTime FROM tblTransaction")
            Assert.True(r.Read())
            ' The sold ticket belongs to student key 1, the only student, and is checked in at
            ' once with the current time.
            Assert.Equal(1, CInt(r(0)))
            Assert.True(r(1))
            Assert.InRange(CDate(r(2)), Now.AddMinutes(-1), Now)
        End Using
        restore()
    End Sub

    <Fact>
    Public Sub IoEventAdmitsThenChecksOut()
        Dim restore As Action = TicketingTests.Globals()
        Using TestDb.Fresh()
            ' An IO event admits and checks out; it does not sell tickets.
            TicketingTests.AddEvent("IO", False)
            TicketingTests.AddStudent("1001", "ANN", "LEE")
            Tickets.putEventIntoMemory(1)
            Using f As New Tickets.frmCheckIn
                f.Show()
                Scan(f, "1001")
                Assert.Equal("OK - Enter >>", f.lblMessages.Text)
                ' The second scan of the same barcode checks the student out instead of warning.
                Scan(f, "1001")
                Assert.Equal("Checked out", f.lblMessages.Text)
                f.closeBtn = True
            End Using
            Dim r As Object = TestDb.Sql("SELECT chrItem, chrCheckedIn, chrTxRecSts, curRefundAmount FROM tblTransaction")
            Assert.True(r.Read())
            ' A single ADMIT row records both scans and is made INACTIVE at check-out.
            Assert.Equal("ADMIT", r(0))
            Assert.True(r(1))
            Assert.Equal("INACTIVE", r(2))
            ' The check-out stores 1 in curRefundAmount, the column in which frmAttendees2 stores
            ' minutes since check-in.
            Assert.Equal(1D, CDec(r(3)))
            Assert.False(r.Read())
        End Using
        restore()
    End Sub

    Private Shared Sub Scan(ByVal f As Tickets.frmCheckIn, ByVal barcode As String)
        f.cboBarcode.Text = barcode
        TicketingTests.PressEnter(f.cboBarcode)
    End Sub

End Class
