Imports System.IO
Imports Tickets

Public Class Module1Tests

    <Fact>
    Public Sub SchoolYearTurnsAtTheStartMonth()
        Dim saved As Integer = Tickets.My.Settings.AY_StartMonth
        Try
            Tickets.My.Settings.AY_StartMonth = 8
            Assert.Equal("2025", Module1.EventYear(#7/31/2026#))
            Assert.Equal("2026", Module1.EventYear(#8/1/2026#))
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
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Dim folder As String = root & "Pictures2026"
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "smith_123456.jpg"), "")
        Dim saved() As Object = {Tickets.My.Settings.UsePictures, Tickets.My.Settings.PictureMatch, Tickets.My.Settings.FilesPathName}
        Try
            Tickets.My.Settings.FilesPathName = root
            Tickets.My.Settings.UsePictures = False
            Assert.Equal("", Module1.picLocation("123456", False, "2026"))
            Tickets.My.Settings.UsePictures = True
            Tickets.My.Settings.PictureMatch = True
            Assert.Equal(Path.Combine(folder, "123456.jpg"), Module1.picLocation("123456", False, "2026"))
            Tickets.My.Settings.PictureMatch = False
            Assert.Equal(Path.Combine(folder, "smith_123456.jpg"), Module1.picLocation("123456", False, "2026"))
            Assert.Equal("", Module1.picLocation("999", False, "2026"))
        Finally
            Tickets.My.Settings.UsePictures = saved(0)
            Tickets.My.Settings.PictureMatch = saved(1)
            Tickets.My.Settings.FilesPathName = saved(2)
            Directory.Delete(root, True)
        End Try
    End Sub

End Class
