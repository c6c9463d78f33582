Public Class MenuTests

    <Fact>
    Public Sub ChosenEventIsLoadedAndExitLogsOut()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim mode As String = s.Mode
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Prom', 'TA', 5)")
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Library', 'IO', 0)")
            TestDb.Sql("INSERT INTO tblUserLog (chrLogUser, dtmLogin) VALUES ('jane', ?)", Now)
            s.Mode = "FULL"
            s.Session = True
            Tickets.Module1.wUser = "jane"
            Using f As New Tickets.frmMenu
                f.Show()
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
    Public Sub MenuRereadsItsEventsWhenItComesBack()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim mode As String = s.Mode
        Using TestDb.Fresh()
            For Each name As String In New String() {"Prom", "Dance", "Library"}
                TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES (?, 'TA')", name)
            Next
            s.Mode = "FULL"
            Using f As New Tickets.frmMenu
                f.Show()
                f.Hide()
                TestDb.Sql("DELETE FROM tblEvent WHERE chrEventName = 'Prom'")
                Tickets.Module1.putEventIntoMemory(3)
                f.Show()
                Assert.Equal(2, f.bsEvents.Count)
                Assert.Equal("Dance", f.bsEvents.Current("chrEventName"))
                Assert.Equal("Dance", Tickets.Module1.wEventName)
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
                f.Hide()
                ' Admin's Database button points the setting at another file.
                Using TestDb.Fresh()
                    TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType) VALUES ('Library', 'IO')")
                    f.Show()
                    Assert.Equal("Library", f.bsEvents.Current("chrEventName"))
                    ' Two events typed into the grid, each after its own New Event.
                    For Each name As String In {"Dance", "Fair"}
                        f.btnNewEvent.PerformClick()
                        f.dgvEvents.BeginEdit(True)
                        f.dgvEvents.EditingControl.Text = name
                    Next
                    Assert.Equal(3, f.dgvEvents.Rows.Count)
                    f.btnSaveEvents.PerformClick()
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

End Class
