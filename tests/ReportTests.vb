''' <summary>
''' Builds the attendees report for one event over a one-day range and checks its grid rows. Of the
''' four tickets, only the two for event 1 created today count, and they come sorted by last name.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub ReportListsTheEventsTicketsOfTheChosenDays()
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName) VALUES ('Prom'), ('Game')")
            TestDb.Sql("INSERT INTO tblStudent (nbrBarcode, chrFirstName, chrLastName) VALUES ('1', 'ANN', 'MOSS'), ('2', 'BEN', 'LEE'), ('3', 'CY', 'ORR')")
            ' Two tickets for Prom today, one for Game today, one for Prom a week ago.
            TestDb.Sql("INSERT INTO tblTransaction (nbrStudentKey, nbrEventID, dtmTxCreated) VALUES (1, 1, ?), (2, 1, ?), (3, 2, ?), (3, 1, ?)", Now, Now, Now, Now.AddDays(-7))
            Tickets.wEventID = 1
            ' The range globals take text in year, month, day form, and from and to are the same
            ' day.
            Tickets.wDtFrom = Today.ToString("yyyy,M,d")
            Tickets.wDtTo = Tickets.wDtFrom
            Using f As New Tickets.frmReport
                f.ShowReport("Attendees by Last Name")
                Dim rows As DataGridViewRowCollection = f.crvReport.Grid.Rows
                Assert.Equal(2, rows.Count)
                Assert.Equal("LEE", rows(0).Cells("chrLastName").Value)
                Assert.Equal("MOSS", rows(1).Cells("chrLastName").Value)
            End Using
            Tickets.wEventID = 0 : Tickets.wDtFrom = Nothing : Tickets.wDtTo = Nothing
        End Using
    End Sub

End Class
