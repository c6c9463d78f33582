' Keeps one student record in memory and moves it to and from tblStudent over OleDb. A caller
' first sets the lookup fields through properties: barcode and school year, or the student key. It
' then calls a Create, Read or Check method and reads returnCode and the other properties for the
' outcome. Each database method opens its own connection from the application's connection-string
' setting, closes it at the end, and writes the shared mReturn flag. GetNextGuestID stands apart:
' it computes the next Y-prefixed guest barcode into GuestID and writes nothing.
Option Explicit On
Imports System.Data.OleDb


Public Class clsStudent
    Private mGuestID As String
    ''' <summary>
    ''' This success flag is shared by every database method. Each method clears it before its query
    ''' and sets it True only after the query succeeds or a row is found.
    ''' </summary>
    Private mReturn As Boolean
    Private mStudentKey As Long
    Private mSchoolYear As String
    Private mBarcode As String
    Private mFirstName, mLastName As String
    Private mStuType, mGrade As String

    Private mPermission, mHost As String
    Private mDateCreated, mDateUpdated As Date
    Private mRecStatus As String

    'Note the new guest ID 6/18/10

    Private Sub Documentation()

    End Sub
    ''' <summary>
    ''' Converts between the Boolean flag and an Integer. A True flag reads as -1 and a False one as
    ''' 0, and assigning any nonzero value stores True.
    ''' </summary>
    Public Property returnCode() As Integer
        Get
            returnCode = mReturn
        End Get
        Set(ByVal RValue As Integer)
            mReturn = RValue
        End Set
    End Property

    ''' <summary>
    ''' This property and the untyped ones after it are Object. A value is converted to the backing
    ''' field's type when it is assigned, so a non-numeric StudentKey fails at assignment.
    ''' </summary>
    Public Property StudentKey()
        Get
            StudentKey = mStudentKey
        End Get
        Set(ByVal RValue)
            mStudentKey = RValue
        End Set
    End Property
    Public Property Barcode()
        Get
            Barcode = mBarcode
        End Get
        Set(ByVal RValue)
            mBarcode = RValue
        End Set
    End Property
    Public Property SchoolYear()
        Get
            SchoolYear = mSchoolYear
        End Get
        Set(ByVal RValue)
            mSchoolYear = RValue
        End Set
    End Property
    Public Property FirstName()
        Get
            FirstName = mFirstName
        End Get
        Set(ByVal RValue)
            mFirstName = RValue
        End Set
    End Property
    Public Property LastName()
        Get
            LastName = mLastName
        End Get
        Set(ByVal RValue)
            mLastName = RValue
        End Set
    End Property
    Public Property StudentType()
        Get
            StudentType = mStuType
        End Get
        Set(ByVal RValue)
            mStuType = RValue
        End Set
    End Property
    Public Property Grade()
        Get
            Grade = mGrade
        End Get
        Set(ByVal RValue)
            mGrade = RValue
        End Set
    End Property
    Public Property Permission()
        Get
            Permission = mPermission
        End Get
        Set(ByVal RValue)
            mPermission = RValue
        End Set
    End Property

    Public Property Host()
        Get
            Host = mHost
        End Get
        Set(ByVal RValue)
            mHost = RValue
        End Set
    End Property
    ''' <summary>
    ''' DateCreated and DateUpdated have no setters, so only a Read method that loads a row changes
    ''' them.
    ''' </summary>
    Public ReadOnly Property DateCreated()
        Get
            DateCreated = mDateCreated
        End Get
    End Property
    Public ReadOnly Property DateUpdated()
        Get
            DateUpdated = mDateUpdated
        End Get
    End Property
    Public Property RecStatus()
        Get
            RecStatus = mRecStatus
        End Get
        Set(ByVal RValue)
            mRecStatus = RValue
        End Set
    End Property
    ''' <summary>
    ''' Only GetNextGuestID fills this; until that runs, it is Nothing.
    ''' </summary>
    ReadOnly Property GuestID() As String
        Get
            Return mGuestID
        End Get
    End Property


    Sub CreateStudent()
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim oleDBCommand As OleDbCommand
        Dim strCommand As String

        ' Conn is declared As Object, so open, close and CreateCommand are bound late, at run
        ' time.
        Conn = New OleDbConnection(strConn)
        Conn.open()
        mReturn = False
        ' The nine placeholders take the parameters in the order they are added below, because
        ' OleDb binds by position rather than by name. chrRecStatus is fixed to ACTIVE, and no key
        ' column is sent.
        strCommand = "INSERT INTO tblStudent " +
                    "(chrSchoolYear, nbrBarcode, chrFirstName," +
                    "chrLastName, chrStudentType, chrGrade, chrPermission," +
                    "dtmStuCreated,  dtmStuUpdated, chrRecStatus)" +
                    "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, 'ACTIVE')"

        oleDBCommand = New OleDbCommand(strCommand, Conn)
        oleDBCommand.CommandText = strCommand
        oleDBCommand.Parameters.Add(New OleDbParameter("@SchoolYear", If(mSchoolYear, "")))
        oleDBCommand.Parameters.Add(New OleDbParameter("@Barcode", If(mBarcode, "")))
        ' First name, last name and permission are stored in upper case.
        oleDBCommand.Parameters.Add(New OleDbParameter("@FirstName", If(UCase(mFirstName), "")))
        oleDBCommand.Parameters.Add(New OleDbParameter("@LastName", If(UCase(mLastName), "")))
        oleDBCommand.Parameters.Add(New OleDbParameter("@StudentType", If(mStuType, "")))
        oleDBCommand.Parameters.Add(New OleDbParameter("@Grade", If(mGrade, "")))
        oleDBCommand.Parameters.Add(New OleDbParameter("@Permission", If(UCase(mPermission), "")))
        ' Both timestamps are the current time turned into text in the current culture's date
        ' format.
        oleDBCommand.Parameters.Add(New OleDbParameter("@Created", CStr(Now())))
        oleDBCommand.Parameters.Add(New OleDbParameter("@Updated", CStr(Now())))
        oleDBCommand.ExecuteNonQuery()
        ' This is reached only if the insert raised no exception. The new row's key is not read
        ' back; ReadStudent with the same barcode and year loads it.
        mReturn = True
        Conn.close()
    End Sub
    Sub UpdateStudent()

    End Sub
    Sub ReadStudent()
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim strCommand As String
        Conn = New OleDbConnection(strConn)
        Conn.open()

        ' A row must match both the barcode and the school year, so a barcode stored under another
        ' year is not found.
        strCommand = "SELECT * FROM tblStudent where nbrBarcode = ? and chrSchoolYear = ? "
        Dim cmd As OleDbCommand = Conn.CreateCommand()
        cmd.CommandText = strCommand
        cmd.Parameters.Add(New OleDbParameter("@Barcode", If(mBarcode, "")))
        cmd.Parameters.Add(New OleDbParameter("@SchoolYear", If(mSchoolYear, "")))
        Dim rdr As OleDbDataReader = cmd.ExecuteReader()
        Dim exists = False
        mReturn = False
        ' Each matching row overwrites every field, so with several matches the last row read
        ' wins. With no match, the fields keep their earlier values and the flag stays False.
        ' Every column except chrSpare must be non-Null, since a DBNull cannot convert to these
        ' String, Long and Date fields.
        While rdr.Read()
            mStudentKey = rdr("lngzStuKey")
            mSchoolYear = rdr("chrSchoolYear")
            mBarcode = rdr("nbrBarcode")
            mFirstName = rdr("chrFirstName")
            mLastName = rdr("chrLastName")
            mStuType = rdr("chrStudentType")
            mGrade = rdr("chrGrade")
            mPermission = rdr("chrPermission")
            ' chrSpare (the host) is Null for most students: CreateStudent leaves it unset.
            mHost = rdr("chrSpare") & ""
            mDateCreated = rdr("dtmStuCreated")
            mDateUpdated = rdr("dtmStuUpdated")
            mRecStatus = rdr("chrRecStatus")

            mReturn = True

        End While

        Conn.close()
    End Sub
    Sub ReadStudentByKey()
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim strCommand As String
        Conn = New OleDbConnection(strConn)
        Conn.open()

        strCommand = "SELECT * FROM tblStudent where lngzStuKey = ?"
        Dim cmd As OleDbCommand = Conn.CreateCommand()
        cmd.CommandText = strCommand
        ' The lookup uses mStudentKey alone, so StudentKey must be set first; otherwise the Long
        ' default of 0 is searched.
        cmd.Parameters.Add(New OleDbParameter("@StuKey", mStudentKey))

        Dim rdr As OleDbDataReader = cmd.ExecuteReader()

        Dim exists = False
        mReturn = False
        While rdr.Read()
            mStudentKey = rdr("lngzStuKey")
            mSchoolYear = rdr("chrSchoolYear")
            mBarcode = rdr("nbrBarcode")
            mFirstName = rdr("chrFirstName")
            mLastName = rdr("chrLastName")
            mStuType = rdr("chrStudentType")
            mGrade = rdr("chrGrade")
            mPermission = rdr("chrPermission")
            ' chrSpare (the host) is Null for most students: CreateStudent leaves it unset.
            mHost = rdr("chrSpare") & ""
            mDateCreated = rdr("dtmStuCreated")
            mDateUpdated = rdr("dtmStuUpdated")
            mRecStatus = rdr("chrRecStatus")

            mReturn = True

        End While

        Conn.close()
    End Sub
    Sub DeleteStudent()

    End Sub
    Sub DeActivateStudent()

    End Sub
    ''' <summary>
    ''' Runs the same barcode-and-year query as ReadStudent but only sets the flag, leaving every
    ''' other field unchanged.
    ''' </summary>
    Sub CheckStudentExists()
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim strCommand As String
        Conn = New OleDbConnection(strConn)
        Conn.open()

        strCommand = "SELECT * FROM tblStudent where nbrBarcode = ? and chrSchoolYear = ? "
        Dim cmd As OleDbCommand = Conn.CreateCommand()
        cmd.CommandText = strCommand
        cmd.Parameters.Add(New OleDbParameter("@Barcode", If(mBarcode, "")))
        cmd.Parameters.Add(New OleDbParameter("@SchoolYear", If(mSchoolYear, "")))
        Dim rdr As OleDbDataReader = cmd.ExecuteReader()
        Dim exists = False
        mReturn = False
        While rdr.Read()

            mReturn = True

        End While

        Conn.close()

    End Sub

    Sub GetNextGuestID()
        ' http://www.startvbdotnet.com/ado/generateprimarykey.aspx
        Dim Command As OleDbCommand
        Dim Reader As OleDbDataReader
        Dim Connection As OleDbConnection
        Dim ConnectionString As String = My.Settings.TicketDBConnectionString1
        Dim CommandText As String
        ' Guest barcodes begin with Y. The query takes barcodes at or above Y in descending text
        ' order, so the largest Y code comes first in that range.
        Dim BarcodeEndian As String = "Y"
        Dim NewBarcodeNumeric As Integer
        Dim NewBarcodeFirstLetter As String
        Dim CurrentBarcode As String = ""
        Connection = New OleDbConnection(ConnectionString)
        CommandText = "SELECT nbrBarcode from tblStudent WHERE nbrBarcode >= '" & BarcodeEndian & "' ORDER BY nbrBarcode DESC"
        Connection.Open()
        Command = New OleDbCommand(CommandText, Connection)
        Reader = Command.ExecuteReader()

        While Reader.Read()
            CurrentBarcode = Reader.Item("nbrBarcode")
            ' Rows that sort above the Y range are passed over until the first Y code.
            If CurrentBarcode.Substring(0, 1) = "Y" Then
                Exit While
            End If
        End While
        Reader.Close()
        Connection.Close()

        ' If no barcode was read, the series starts at Y10001.
        If CurrentBarcode = "" Then
            mGuestID = "Y" & "10001"
        Else
            NewBarcodeFirstLetter = CurrentBarcode.Substring(0, 1)
            ' Characters two to six hold the number, so Y10042 gives 10042 + 1 = 10043 and GuestID
            ' Y10043. The barcode needs at least six characters, and text ordering picks the
            ' highest number only while every Y code keeps five digits.
            NewBarcodeNumeric = CDbl(CurrentBarcode.Substring(1, 5)) + 1
            mGuestID = NewBarcodeFirstLetter & CStr(NewBarcodeNumeric)
        End If
    End Sub

End Class
