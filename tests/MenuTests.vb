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
                Application.DoEvents() ' takes the quit message Exit posts, which would end the next test's dialog
            End Using
            Assert.False(s.Session)
            Dim r As Object = TestDb.Sql("SELECT dtmLogout FROM tblUserLog")
            Assert.True(r.Read())
            Assert.IsType(Of Date)(r(0))
        End Using
        s.Mode = mode
    End Sub

End Class
