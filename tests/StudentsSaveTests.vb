Public Class StudentsSaveTests

    <Fact>
    Public Sub SaveWritesAnEditedNameAndANewStudent()
        Using TestDb.Fresh()
            Dim year As String = Tickets.SchoolYear()
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrRecStatus, dtmStuCreated) VALUES (?, ?, ?, ?, ?, ?)", year, "100", "ANN", "LEE", "ACTIVE", Now)
            Using f As New Tickets.frmStudents
                f.Show()
                Dim t As Tickets.TicketDBDataSet.tblStudentDataTable = f.TicketDBDataSet.tblStudent
                t(0).chrFirstName = "ANNE"
                t.AddtblStudentRow(year, "200", "BOB", "RAY", "STUDENT", "9", "NO", "", Now, Now, "ACTIVE", Nothing)
                f.daStudent.Update(t)
                f.CloseBtn = True
            End Using
            Dim r As Object = TestDb.Sql("SELECT chrFirstName FROM tblStudent ORDER BY nbrBarcode")
            Assert.True(r.Read())
            Assert.Equal("ANNE", r(0))
            Assert.True(r.Read())
            Assert.Equal("BOB", r(0))
        End Using
    End Sub

End Class
