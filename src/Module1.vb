Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
Imports System.Net

Module Module1

    ' Results of dialogs and helpers
    Public OK As Boolean
    Public msg As String
    Public wAppMessage As String
    Public wReturnCode As String

    ' The logged-in user
    Public wUser As String
    Public wChkAdmin As Boolean

    ' The current event, set by putEventIntoMemory
    Public wEventID As Integer
    Public wEventName As String
    Public wEventDate As String
    Public wEventYear As String
    Public wEventType As String
    Public wEventSts As String
    Public wFees1 As String
    Public wFees2 As String
    Public wFees3 As String
    Public wFLabel1 As String
    Public wFLabel2 As String
    Public wFLabel3 As String
    Public wPermsApply As Boolean
    Public wEnforceStuType As Boolean
    Public wPreRegister As Boolean
    Public wAllowGuests As Boolean

    ' A sale and its receipt
    Public wTandGo As Boolean
    Public wBarcode As String
    Public wStuName As String
    Public wStuType As String
    Public wHostName As String
    Public wAmountDue As String
    Public wConfirmed As Boolean
    Public printReceipt As Boolean
    Public wReprintTicket As Long
    Public wTicket As Long
    Public wStudentKey As String = ""
    Public wAddStuBarcode As String = ""
    Public wAddStuReturn As String

    ' Navigation between forms
    Public prevPgm As String = ""
    Public TabPage As Integer
    Public _position As Integer
    Public wHelpKey As Integer

    ' Reports
    Public wReportName As String = ""
    Public wDtFrom As String
    Public wDtTo As String
    Public wDesc As String

    ' Registration
    Public regNo As String = ""
    Public RegDlgResponse As String
    Public cheat As Boolean

    Private Const RegistryKey As String = "Software\Tickets"

    ''' <summary>
    ''' The database chosen in Admin or at start is kept in the registry as well (connString), so settings reset
    ''' by an upgraded .config are pointed back at it. The table adapters start from the same setting.
    ''' Returns 0, or 1 when the swap fails.
    ''' </summary>
    Public Function UpdateDBConnections() As Integer
        Try
            Dim cString As String = My.Settings.TicketDBConnectionString1
            ReadRegistry("connString", cString)
            If cString <> My.Settings.TicketDBConnectionString1 Then
                My.Settings.TicketDBConnectionString1 = cString
                My.Settings.Save()
            End If
            Return 0
        Catch
            Return 1
        End Try
    End Function

    Public Sub WriteRegistry(ByVal key As String, ByVal value As String)
        Dim rk As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistryKey)
        rk.SetValue(key, value)
        rk.Close()
    End Sub

    ''' <summary>
    ''' Leaves value as it was when the registry holds no such name.
    ''' </summary>
    Public Sub ReadRegistry(ByVal key As String, ByRef value As String)
        Dim rk As RegistryKey = Registry.CurrentUser.OpenSubKey(RegistryKey)
        If rk Is Nothing Then Exit Sub
        Dim v As Object = rk.GetValue(key)
        rk.Close()
        If v IsNot Nothing Then value = CStr(v)
    End Sub

    ''' <summary>
    ''' Writes an information line to the program's log (standard output) without stopping the user.
    ''' </summary>
    Public Function SendMessage(ByVal text As String, ByVal kind As String) As String
        Dim line As String = Now & " " & kind & " " & text
        Console.WriteLine(line)
        Return line
    End Function

    ''' <summary>
    ''' A short beep whose pitch tells the code apart: 1 sold or admitted, 6 logged in, 9 checked
    ''' out, 3, 4 and 5 errors; 0 is silent. Nothing plays when Sounds is "Off", nor on a Linux
    ''' machine with no sound device (no /dev/snd), where Mono's player would spin for ever.
    ''' </summary>
    Public Sub PlaySound(ByVal code As String)
        If My.Settings.Sounds <> "On" Or code = "0" Then Exit Sub
        If Environment.OSVersion.Platform = PlatformID.Unix And Not Directory.Exists("/dev/snd") Then Exit Sub
        Dim hz As Integer = 440 + 110 * Val(code)
        Dim rate As Integer = 8000, n As Integer = rate \ 5
        Dim ms As New MemoryStream
        Dim w As New BinaryWriter(ms)
        w.Write("RIFF".ToCharArray) : w.Write(36 + n) : w.Write("WAVEfmt ".ToCharArray)
        w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(rate) : w.Write(rate)
        w.Write(CShort(1)) : w.Write(CShort(8)) : w.Write("data".ToCharArray) : w.Write(n)
        For i As Integer = 0 To n - 1
            w.Write(CByte(128 + 60 * Math.Sin(2 * Math.PI * hz * i / rate)))
        Next
        ms.Position = 0
        Try
            Dim player As New System.Media.SoundPlayer(ms)
            player.Play()
        Catch
            ' A sound the player cannot play stays silent.
        End Try
    End Sub

    ''' <summary>
    ''' The school year is named by the calendar year in which it starts: a date in or after
    ''' AY_StartMonth belongs to that year's school year, an earlier date to the year before.
    ''' An event with no date belongs to the current school year.
    ''' </summary>
    Public Function EventYear(ByVal eventDate As String) As String
        Dim d As Date = If(eventDate = "", Today, CDate(eventDate))
        If d.Month >= My.Settings.AY_StartMonth Then
            Return CStr(d.Year)
        Else
            Return CStr(d.Year - 1)
        End If
    End Function

    Public Function SchoolYear() As String
        Return EventYear(CStr(Today))
    End Function

    ''' <summary>
    ''' The picture shown for a student: barcode.jpg in FilesPathName\Pictures(year) when the
    ''' pictures are named by ID (PictureMatch), else the first .jpg whose name holds the barcode.
    ''' With sample, any picture of that folder. "" when pictures are off or none is found.
    ''' </summary>
    Public Function picLocation(ByVal barcode As String, ByVal sample As Boolean, ByVal year As String) As String
        If My.Settings.UsePictures = False Then Return ""
        Dim folder As String = My.Settings.FilesPathName & "Pictures" & year
        If Not Directory.Exists(folder) Then Return ""
        If sample = False And barcode = "" Then Return ""
        ' Names are matched whatever their case, as on Windows.
        For Each found As String In Directory.GetFiles(folder)
            Dim name As String = LCase(Path.GetFileNameWithoutExtension(found))
            If LCase(Path.GetExtension(found)) <> ".jpg" Then Continue For
            If sample Or name = LCase(barcode) Or (name.Contains(LCase(barcode)) And Not My.Settings.PictureMatch) Then Return found
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Ends the cell and row being typed in a grid; Mono's grid adds a second row for a new row
    ''' that is ended, so the grid is drawn again from the list. False, with nothing ended, when
    ''' the cell holds no value.
    ''' </summary>
    Public Function endGridEdit(ByVal grid As DataGridView, ByVal list As BindingSource) As Boolean
        If grid.EndEdit() = False Then Return False
        list.EndEdit()
        list.ResetBindings(False)
        Return True
    End Function

    ''' <summary>
    ''' Adds a row at the end of a grid's list, once the row being typed is ended; AddNew makes it
    ''' current, and what is typed next goes into its first cell. Nothing is added when the cell
    ''' holds no value.
    ''' </summary>
    Public Sub addGridRow(ByVal grid As DataGridView, ByVal list As BindingSource)
        If endGridEdit(grid, list) = False Then Exit Sub
        list.AddNew()
        grid.CurrentCell = grid.Rows(list.Position).Cells(0)
        grid.Focus()
    End Sub

    ''' <summary>
    ''' Shows a grid's password column as *, as every password box of the program does; the cell
    ''' being edited holds the password itself, masked.
    ''' </summary>
    Public Sub maskPasswords(ByVal grid As DataGridView, ByVal column As DataGridViewColumn)
        AddHandler grid.CellFormatting, Sub(sender As Object, e As DataGridViewCellFormattingEventArgs)
                                            If e.ColumnIndex = column.Index Then e.Value = New String("*"c, Len(e.Value & ""))
                                        End Sub
        AddHandler grid.EditingControlShowing, Sub(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
                                                   Dim tb As TextBox = TryCast(e.Control, TextBox)
                                                   If tb Is Nothing Then Return
                                                   tb.UseSystemPasswordChar = grid.CurrentCell.ColumnIndex = column.Index
                                                   If tb.UseSystemPasswordChar Then tb.Text = grid.CurrentCell.Value & ""
                                               End Sub
    End Sub

    ''' <summary>
    ''' Loads the tblEvent row into the event globals. False, with the globals untouched, when the
    ''' event is not on file.
    ''' </summary>
    Public Function putEventIntoMemory(ByVal eventID As Integer) As Boolean
        Dim conn As New OleDbConnection(My.Settings.TicketDBConnectionString1)
        conn.Open()
        Dim cmd As New OleDbCommand("SELECT * FROM tblEvent WHERE lngzEventID = ?", conn)
        cmd.Parameters.AddWithValue("?", eventID)
        Dim rdr As OleDbDataReader = cmd.ExecuteReader()
        Dim found As Boolean = rdr.Read()
        If found Then
            wEventID = rdr("lngzEventID")
            wEventName = rdr("chrEventName") & ""
            wEventDate = If(IsDBNull(rdr("dtmEventDate")), "", CStr(rdr("dtmEventDate")))
            wEventYear = EventYear(wEventDate)
            wEventType = rdr("chrEventType") & ""
            wEventSts = rdr("chrEventSts") & ""
            wFees1 = If(IsDBNull(rdr("curFees1")), "0.0000", CStr(rdr("curFees1")))
            wFees2 = If(IsDBNull(rdr("curFees2")), "0.0000", CStr(rdr("curFees2")))
            wFees3 = If(IsDBNull(rdr("curFees3")), "0.0000", CStr(rdr("curFees3")))
            wFLabel1 = rdr("chrFeel1Label") & ""
            wFLabel2 = rdr("chrFees2Label") & ""
            wFLabel3 = rdr("chrFees3Label") & ""
            wPermsApply = rdr("stsPermissions")
            wEnforceStuType = rdr("stsAsStuType")
            wPreRegister = rdr("blnSpare1")
            wAllowGuests = rdr("blnSpare2")
        End If
        rdr.Close()
        conn.Close()
        Return found
    End Function

    ''' <summary>
    ''' Sets cheat when a DEMO copy already holds more than the 25 students it allows. With no
    ''' database file it leaves cheat as it is, for frmLogin's CheckDatabase to ask for the file.
    ''' </summary>
    Public Sub checkSts()
        If Not File.Exists(My.Settings.TicketDBConnectionString1.Split("="c)(2).Replace("""", "")) Then Exit Sub
        cheat = False
        If My.Settings.Mode <> "DEMO" Then Exit Sub
        Dim conn As New OleDbConnection(My.Settings.TicketDBConnectionString1)
        conn.Open()
        Dim cmd As New OleDbCommand("SELECT COUNT(lngzStuKey) FROM tblStudent", conn)
        cheat = CInt(cmd.ExecuteScalar()) > 25
        conn.Close()
    End Sub

    ''' <summary>
    ''' Sends the registration (number, computer, school) to the registration address. Only an
    ''' accepting answer, HTTP 200, makes the copy FULL; any other answer, or none, changes nothing.
    ''' </summary>
    Public Sub Register(ByVal showMessages As Boolean)
        Dim accepted As Boolean = False
        Dim url As String = My.Settings.RegistrationAddress & "?install_regcode=" & Uri.EscapeDataString(Trim(regNo)) _
            & "&install_computer=" & Uri.EscapeDataString(My.Settings.MACAddress) _
            & "&install_school=" & Uri.EscapeDataString(Trim(My.Settings.SchoolName))
        Try
            Dim req As HttpWebRequest = WebRequest.Create(url)
            req.Timeout = 15000
            Dim resp As HttpWebResponse = req.GetResponse()
            accepted = (resp.StatusCode = HttpStatusCode.OK)
            resp.Close()
        Catch ex As Exception
            accepted = False
        End Try
        If accepted Then
            My.Settings.RegNumber = UCase(regNo)
            My.Settings.Registered = True
            My.Settings.Mode = "FULL"
            My.Settings.Save()
            WriteRegistry("RegNo", UCase(regNo))
            WriteRegistry("Mode", "FULL")
            If showMessages Then MsgBox("Registration successful.")
        ElseIf showMessages Then
            MsgBox("Registration refused. Check the registration number, or call the vendor.")
        End If
    End Sub

    ''' <summary>
    ''' Shows the attendee list again, read afresh, after a delete has closed it.
    ''' </summary>
    Public Sub reload()
        frmAttendees.Show()
    End Sub

End Module
