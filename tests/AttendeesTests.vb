''' <summary>
''' Works frmAttendees (refund and reprint) and frmAttendees2 (check-out) against a fresh TestDb.
''' Before opening a list, each test sets the shared Tickets.Module1.wEventID, and here also
''' wChkAdmin; it copies the old values at the start and restores them at the end. Each list is
''' joined to its binding shim by writeOnChange, and Modals answers the dialogs and records message
''' texts so they can be checked in order.
''' </summary>
Public Class AttendeesTests

    <Fact>
    Public Sub RefundIsWrittenAndANonAdminNeedsTheAdminPassword()
        Dim admin As Boolean = Tickets.Module1.wChkAdmin, eventID As Integer = Tickets.Module1.wEventID
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Prom', 'TA', 5)")
            For Each name As String In {"LEE", "RAY"}
                ' Each name is used as both barcode and last name; the school year is a fixed
                ' '2026'.
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrRecStatus) VALUES ('2026', ?, 'ANN', ?, 'ACTIVE')", name, name)
                ' MAX(lngzStuKey) is the student just inserted, so each student gets one paid
                ' ticket of 5 for event 1.
                TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, curAmountPaid, dtmTxCreated) VALUES ((SELECT MAX(lngzStuKey) FROM tblStudent), 1, 5, ?)", Now)
            Next
            Tickets.Module1.wEventID = 1
            ' An administrator saved in Users with no password.
            TestDb.Sql("INSERT INTO tblUsers (chrUserName, blnAdmin, chrStatus) VALUES ('nopw', 1, 'ACTIVE')")
            ' The callback receives the frmRefundPwd that a refund by a non-administrator opens.
            Using m As New Modals(Sub(f)
                                      Dim pwd As Tickets.frmRefundPwd = f
                                      ' Clicked from the message loop, where Modals can answer the message box a wrong password opens.
                                      pwd.BeginInvoke(Sub()
                                                          ' The wrong password comes first, which gives the
                                                          ' "Invalid password" message, then "admin" is
                                                          ' accepted.
                                                          For Each password As String In {"guess", "admin"}
                                                              pwd.tbPassword.Text = password
                                                              pwd.btnOK.PerformClick()
                                                          Next
                                                      End Sub)
                                  End Sub)
                For row As Integer = 0 To 1
                    ' Row 0 is refunded as an administrator with no password prompt; row 1 is
                    ' refunded as a non-administrator.
                    Tickets.Module1.wChkAdmin = (row = 0)
                    Dim list As New Tickets.frmAttendees
                    list.Show()
                    ' The program joins each open form to its binding shim (ApplicationEvents.vb).
                    Tickets.My.MyApplication.writeOnChange(list)
                    ' The position picks the ticket to refund: 0 is LEE and 1 is RAY.
                    list.bsQryAttendees.Position = row
                    Assert.Equal(If(row = 0, "ANN LEE", "ANN RAY"), list.txtFullName.Text)
                    list.btnRefund.PerformClick()
                    Dim refund As Tickets.frmRefund = Application.OpenForms.OfType(Of Tickets.frmRefund)().Single()
                    Tickets.My.MyApplication.writeOnChange(refund)
                    ' Going back to index 0 after choosing a reason puts the prompt back and
                    ' disables OK.
                    refund.cboRefund.SelectedIndex = 1
                    refund.cboRefund.SelectedIndex = 0
                    Assert.Equal("Select refund reason", refund.tbMsg.Text)
                    Assert.False(refund.btnOkay.Enabled)
                    ' Index 1 is the reason "Unable to attend", which is checked in the table
                    ' below.
                    refund.cboRefund.SelectedIndex = 1
                    refund.btnOkay.PerformClick()
                Next
                ' With no one on the list, Reprint says so.
                Tickets.Module1.wEventID = 2
                Dim empty As New Tickets.frmAttendees
                empty.Show()
                Tickets.My.MyApplication.writeOnChange(empty)
                empty.btnReprint.PerformClick()
                ' Only the wrong password and the empty Reprint produced message boxes.
                Assert.Equal({"Invalid password", "No students to select"}, m.Messages)
            End Using
            For Each list As Tickets.frmAttendees In Application.OpenForms.OfType(Of Tickets.frmAttendees)().ToList()
                ' closeBtn is set before each Close, as the tests here do whenever they close
                ' these forms.
                list.closeBtn = True
                list.Close()
            Next
            Dim r As Object = TestDb.Sql("SELECT chrRefundCode, curRefundAmount, dtmTxUpdated FROM tblTransaction")
            ' Both tickets carry the reason, the full 5 as the refund amount and an update time.
            For row As Integer = 0 To 1
                Assert.True(r.Read())
                Assert.Equal("Unable to attend", r(0))
                Assert.Equal(5D, CDec(r(1)))
                Assert.IsType(Of Date)(r(2))
            Next
        End Using
        Tickets.Module1.wChkAdmin = admin
        Tickets.Module1.wEventID = eventID
    End Sub

    <Fact>
    Public Sub InOutListChecksOutTheSelectedStudentWhoHasNotLeft()
        Dim eventID As Integer = Tickets.Module1.wEventID
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES ('Library', 'IO')")
            ' LEE gets student key 1 and RAY gets key 2; the transactions below use these keys.
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName) VALUES ('2026', '1', 'ANN', 'LEE'), ('2026', '2', 'BOB', 'RAY')")
            ' LEE has left; RAY, with no check-out time, is still in.
            TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, chrCheckedIn, dtmTxCreated, dtmTxUpdated, curRefundAmount, chrTxRecSts) VALUES (1, 1, True, ?, ?, 40, 'INACTIVE'), (2, 1, True, ?, NULL, NULL, 'ACTIVE')", Now.AddMinutes(-50), Now.AddMinutes(-10), Now.AddMinutes(-20))
            Tickets.Module1.wEventID = 1
            Using list As New Tickets.frmAttendees2
                list.Show()
                Tickets.My.MyApplication.writeOnChange(list)
                ' Row 1 is RAY, the student still in, so Check Out is enabled.
                list.QryAttendeesDataGridView.CurrentCell = list.QryAttendeesDataGridView.Rows(1).Cells(0)
                Assert.True(list.btnCheckout.Enabled)
                list.btnCheckout.PerformClick()
                list.closeBtn = True
            End Using
            ' With no one on the list, Check Out says so.
            Tickets.Module1.wEventID = 2
            Using m As New Modals, empty As New Tickets.frmAttendees2
                empty.Show()
                Tickets.My.MyApplication.writeOnChange(empty)
                empty.btnCheckout.PerformClick()
                Assert.Equal({"No students to select"}, m.Messages)
                empty.closeBtn = True
            End Using
            Dim r As Object = TestDb.Sql("SELECT chrTxRecSts, curRefundAmount FROM tblTransaction WHERE nbrStudentKey = 2")
            Assert.True(r.Read())
            Assert.Equal("INACTIVE", r(0))
            Assert.InRange(CDec(r(1)), 20D, 21D) ' minutes since the check-in, shown to the minute
        End Using
        Tickets.Module1.wEventID = eventID
    End Sub

End Class
