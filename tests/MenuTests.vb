''' <summary>
''' Drives the menu form against fresh test databases. Choosing an event in its grid loads that
''' event's fields into Module1's globals, and exit stamps a logout time and ends the session. The
''' event list is re-read each time the form is shown again. The grid's New Event and Save buttons
''' write to whichever database is current. Each test sets Mode to FULL and restores it at the end,
''' along with the admin flag where a test changes it.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub ChosenEventIsLoadedAndExitLogsOut()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim mode As String = s.Mode
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Prom', 'TA', 5)")
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Library', 'IO', 0)")
            ' This open login row for the user set below is the one exit must stamp with a logout
            ' time.
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ('jane', ?)", Now)
            s.Mode = "FULL"
            s.Session = True
            Tickets.Module1.wUser = "jane"
            Using f As New Tickets.frmMenu
                f.Show()
                ' Showing the form chooses the first event at once. Moving the binding source to
                ' the second row loads that event's ID of 2 and its type.
                Assert.Equal("Prom", Tickets.Module1.wEventName)
                f.bsEvents.Position = 1
                Assert.Equal(2, Tickets.Module1.wEventID)
                Assert.Equal("IO", Tickets.Module1.wEventType)
                f.btnExit.PerformClick()
            End Using
            Assert.False(s.Session)
            Dim r As Object = TestDb.Sql("SELECT dtmLogout FROM tblUserLog")
            Assert.True(r.Read())
            Assert.IsType(Of Date)(r(0))
        End Using
        s.Mode = mode
    End Sub

    <Fact>
    Public Sub MenuRereadsItsEventsWhenItComesBackAndKeepsTheChosenOne()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim mode As String = s.Mode
        Using TestDb.Fresh()
            ' In a fresh table these get IDs 1, 2 and 3 in this order.
            For Each name As String In New String() {"Prom", "Dance", "Library"}
                TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES (?, 'TA')", name)
            Next
            s.Mode = "FULL"
            Using f As New Tickets.frmMenu
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                ' The first event, chosen when the menu is shown, is highlighted.
                Assert.Equal(0, f.dgvEvents.CurrentRow.Index)
                ' A click on Library's row header (the grey cell at its left) chooses it.
                Dim header As Drawing.Rectangle = f.dgvEvents.GetCellDisplayRectangle(-1, 2, False)
                ' The click lands five pixels inside the header cell. The grid's protected mouse
                ' handlers are invoked by reflection in the order a real click raises them.
                Dim click As New MouseEventArgs(MouseButtons.Left, 1, header.X + 5, header.Y + 5, 0)
                For Each handler As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                    GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.dgvEvents, {click})
                Next
                Assert.Equal("Library", Tickets.Module1.wEventName)
                f.Hide()
                TestDb.Sql("DELETE FROM tblEvent WHERE chrEventName = 'Prom'")
                f.Show()
                ' With Prom deleted, showing the form re-reads the table, leaving two rows.
                ' Library, now at index 1, stays chosen with its ID of 3.
                Assert.Equal(2, f.bsEvents.Count)
                Assert.Equal(1, f.dgvEvents.CurrentRow.Index)
                Assert.Equal(3, Tickets.Module1.wEventID)
                ' Once the chosen event is gone, the first one is chosen.
                f.Hide()
                TestDb.Sql("DELETE FROM tblEvent WHERE chrEventName = 'Library'")
                f.Show()
                Assert.Equal("Dance", f.bsEvents.Current("chrEventName"))
                Assert.Equal("Dance", Tickets.Module1.wEventName)
                Assert.Equal(0, f.dgvEvents.CurrentRow.Index)
            End Using
        End Using
        s.Mode = mode
    End Sub

    <Fact>
    Public Sub MenuListsAndSavesTheDatabaseChosenInAdmin()
        Dim mode As String = Tickets.My.MySettings.Default.Mode, admin As Boolean = Tickets.Module1.wChkAdmin
        Tickets.My.MySettings.Default.Mode = "FULL"
        Tickets.Module1.wChkAdmin = True
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES ('Prom', 'TA')")
            Using f As New Tickets.frmMenu
                f.Show()
                Tickets.My.MyApplication.writeOnChange(f)
                f.Hide()
                ' Admin's Database button points the setting at another file.
                Using TestDb.Fresh()
                    TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES ('Library', 'IO')")
                    f.Show()
                    Assert.Equal("Library", f.bsEvents.Current("chrEventName"))
                    ' Two events typed into the grid, each after its own New Event.
                    For Each name As String In {"Dance", "Fair"}
                        ' Each name goes into the cell made current after New Event. The row count
                        ' below shows that each click added one row.
                        f.btnNewEvent.PerformClick()
                        f.dgvEvents.BeginEdit(True)
                        f.dgvEvents.EditingControl.Text = name
                    Next
                    Assert.Equal(3, f.dgvEvents.Rows.Count)
                    f.btnSaveEvents.PerformClick()
                    ' Rows come back in ID order, so the existing event must be followed by
                    ' exactly the two new ones, in the order they were typed.
                    Dim r As Object = TestDb.Sql("SELECT chrEventName FROM tblEvent ORDER BY lngzEventID")
                    For Each name As String In {"Library", "Dance", "Fair"}
                        Assert.True(r.Read())
                        Assert.Equal(name, r(0))
                    Next
                    Assert.False(r.Read())
                End Using
            End Using
        End Using
        Tickets.My.MySettings.Default.Mode = mode
        Tickets.Module1.wChkAdmin = admin
    End Sub

    <Fact>
    Public Sub EmptiedFeeAndDateCellsAreSavedAsZeroAndNoDateAndTextThatIsNoFeeWaits()
        Dim mode As String = Tickets.My.MySettings.Default.Mode, admin As Boolean = Tickets.Module1.wChkAdmin
        Tickets.My.MySettings.Default.Mode = "FULL"
        Tickets.Module1.wChkAdmin = True
        Using TestDb.Fresh()
            ' One event with two fees and a date. The loop then blanks the third fee and the date,
            ' and types text into the first fee, leaving that last edit open.
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, dtmEventDate, curFees1, curFees3) VALUES ('Prom', 'TA', ?, 5, 3)", #12/18/2026#)
            Using f As New Tickets.frmMenu
                f.Show()
                For Each cell As String In {"colFees3", "colEventDate", "colFees1"}
                    f.dgvEvents.CurrentCell = f.dgvEvents.Rows(0).Cells(cell)
                    f.dgvEvents.BeginEdit(True)
                    f.dgvEvents.EditingControl.Text = If(cell = "colFees1", "abc", "")
                Next
                ' "abc" is no fee: neither button goes on while it is in the cell.
                f.btnNewEvent.PerformClick()
                f.btnSaveEvents.PerformClick()
                Assert.True(f.dgvEvents.IsCurrentCellInEditMode)
                Assert.Equal(1, f.dgvEvents.Rows.Count)
                ' Cancelling the open edit restores the first fee's old value of 5. The next save
                ' then writes it along with the two emptied cells: the fee as 0 and the date as a
                ' database null.
                f.dgvEvents.CancelEdit()
                f.btnSaveEvents.PerformClick()
                Dim r As Object = TestDb.Sql("SELECT curFees1, curFees3, dtmEventDate FROM tblEvent")
                Assert.True(r.Read())
                Assert.Equal(5D, CDec(r(0)))
                Assert.Equal(0D, CDec(r(1)))
                Assert.True(IsDBNull(r(2)))
            End Using
        End Using
        Tickets.My.MySettings.Default.Mode = mode
        Tickets.Module1.wChkAdmin = admin
    End Sub

End Class
