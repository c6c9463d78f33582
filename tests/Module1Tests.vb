Imports System.IO
Imports Tickets

Public Class Module1Tests

    <Fact>
    Public Sub SchoolYearTurnsAtTheStartMonth()
        ' AY_StartMonth is shared application state, so it is saved here and restored in Finally.
        Dim saved As Integer = Tickets.My.Settings.AY_StartMonth
        Try
            ' With the school year starting in month 8, the last day of month 7 still belongs to
            ' the previous year, and the first day of month 8 begins the new one.
            Tickets.My.Settings.AY_StartMonth = 8
            Assert.Equal("2025", Module1.EventYear(#7/31/2026#))
            Assert.Equal("2026", Module1.EventYear(#8/1/2026#))
            ' An empty argument gives the same year as SchoolYear, which works from today.
            Assert.Equal(Module1.SchoolYear(), Module1.EventYear(""))
            ' Setting the start month to the current month, then to the next one, fixes which side
            ' of the turn today falls on, so the expected year follows from Today alone.
            Tickets.My.Settings.AY_StartMonth = Today.Month
            Assert.Equal(CStr(Today.Year), Module1.SchoolYear())
            Tickets.My.Settings.AY_StartMonth = Today.Month + 1
            Assert.Equal(CStr(Today.Year - 1), Module1.SchoolYear())
        Finally
            Tickets.My.Settings.AY_StartMonth = saved
        End Try
    End Sub

    <Fact>
    Public Sub PictureIsFoundByIdOrByNameOrNotAtAll()
        ' A random folder under the temp path keeps the test's picture files apart from any
        ' others; Finally deletes it with everything inside.
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        ' Pictures are looked up in a folder named for the year argument under FilesPathName, as
        ' the expected paths show.
        Dim folder As String = root & "Pictures2026"
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "smith_123456.jpg"), "")
        File.WriteAllText(Path.Combine(folder, "200304.JPG"), "")
        Dim saved() As Object = {Tickets.My.Settings.UsePictures, Tickets.My.Settings.PictureMatch, Tickets.My.Settings.FilesPathName}
        Try
            Tickets.My.Settings.FilesPathName = root
            Tickets.My.Settings.UsePictures = False
            ' With pictures turned off, no file is looked up and an empty path is returned.
            Assert.Equal("", Module1.picLocation("123456", False, "2026"))
            Tickets.My.Settings.UsePictures = True
            ' With PictureMatch on, the text must equal the whole file name without its extension.
            ' A bare ID that is only part of a name finds nothing.
            Tickets.My.Settings.PictureMatch = True
            Assert.Equal(Path.Combine(folder, "smith_123456.jpg"), Module1.picLocation("smith_123456", False, "2026"))
            ' As on Windows, the case of a name does not matter.
            Assert.Equal(Path.Combine(folder, "200304.JPG"), Module1.picLocation("200304", False, "2026"))
            ' Mono's picture box fails on a file that is not there.
            Assert.Equal("", Module1.picLocation("123456", False, "2026"))
            ' With PictureMatch off, any file whose name contains the text is found, so a bare ID
            ' or a middle fragment is enough. Text found in no file name gives an empty path.
            Tickets.My.Settings.PictureMatch = False
            Assert.Equal(Path.Combine(folder, "smith_123456.jpg"), Module1.picLocation("123456", False, "2026"))
            Assert.Equal(Path.Combine(folder, "200304.JPG"), Module1.picLocation("0030", False, "2026"))
            Assert.Equal("", Module1.picLocation("999", False, "2026"))
        Finally
            Tickets.My.Settings.UsePictures = saved(0)
            Tickets.My.Settings.PictureMatch = saved(1)
            Tickets.My.Settings.FilesPathName = saved(2)
            Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub EventIsLoadedIntoMemoryOrLeftAlone()
        Using TestDb.Fresh()
            ' The event date falls after the start month set next, so the event year is the date's
            ' own year. The fees come back as text with four decimals.
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, dtmEventDate, curFees1, curFees2, curFees3, chrFeel1Label, chrFees2Label, chrFees3Label, stsPermissions, stsAsStuType, blnSpare1, blnSpare2, chrEventSts) VALUES ('Prom', 'TA', ?, 5, 10, 0, 'ASB', 'Student', 'Other', True, False, True, False, 'ACTIVE')", #9/20/2026#)
            Tickets.My.Settings.AY_StartMonth = 8
            Assert.True(Module1.putEventIntoMemory(1))
            Assert.Equal("Prom", Module1.wEventName)
            Assert.Equal("2026", Module1.wEventYear)
            Assert.Equal("5.0000", Module1.wFees1)
            Assert.Equal("0.0000", Module1.wFees3)
            Assert.Equal("Student", Module1.wFLabel2)
            Assert.True(Module1.wPermsApply And Module1.wPreRegister)
            Assert.False(Module1.wEnforceStuType Or Module1.wAllowGuests)
            ' An ID missing from the table returns False and leaves the event already in memory
            ' untouched.
            Assert.False(Module1.putEventIntoMemory(2))
            Assert.Equal(1, Module1.wEventID)
            Assert.Equal("Prom", Module1.wEventName)
        End Using
    End Sub

    <Fact>
    Public Sub DemoCopyWithMoreThan25StudentsIsFlagged()
        Dim mode As String = Tickets.My.Settings.Mode
        Using TestDb.Fresh()
            ' Twenty-five students in a DEMO copy do not set cheat, but a twenty-sixth does. FULL
            ' mode clears it again with the same rows.
            For i As Integer = 1 To 25
                TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode) VALUES ('2026', ?)", CStr(i))
            Next
            Tickets.My.Settings.Mode = "DEMO"
            Module1.checkSts()
            Assert.False(Module1.cheat)
            TestDb.Sql("INSERT INTO tblStudent (chrSchoolYear, nbrBarcode) VALUES ('2026', '26')")
            Module1.checkSts()
            Assert.True(Module1.cheat)
            Tickets.My.Settings.Mode = "FULL"
            Module1.checkSts()
            Assert.False(Module1.cheat)
        End Using
        Tickets.My.Settings.Mode = mode
    End Sub

End Class
