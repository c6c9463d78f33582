' Stand-in for System.Data.OleDb with the Microsoft Jet OLE DB provider (Access .mdb files), written
' from the program's own calls: it hands the SQL to SQLite through Mono.Data.Sqlite (the .mdb file is
' an SQLite file made from src/TicketDB.sql) and keeps Jet's behaviour where the program relies on it:
' parameters bound by position, dates and currency written as text stored as dates and numbers,
' Currency read back as Decimal with four decimals, Yes/No as Boolean, Long as Integer.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean]
        Currency
        [Date]
        [Integer]
        LongVarBinary
        VarWChar
    End Enum

    Public Class OleDbConnection
        Private _sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Friend ReadOnly Property Sqlite As Mono.Data.Sqlite.SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        ''' <summary>Opens the file named by Data Source (quoted or not); a missing file is an error, as in Jet.</summary>
        Public Sub Open()
            If _sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim m = Text.RegularExpressions.Regex.Match(If(ConnectionString, ""), "Data Source\s*=\s*(?:""([^""]*)""|([^;]*))", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim path As String = (m.Groups(1).Value & m.Groups(2).Value).Trim()
            If path = "" Then Throw New InvalidOperationException("The connection string names no Data Source.")
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            Dim cn As New Mono.Data.Sqlite.SqliteConnection(New Mono.Data.Sqlite.SqliteConnectionStringBuilder With {.DataSource = path, .FailIfMissing = True}.ToString())
            cn.Open()
            _sqlite = cn
            For Each pragma As String In {"PRAGMA foreign_keys = ON", "PRAGMA busy_timeout = 10000"}
                Using c As New Mono.Data.Sqlite.SqliteCommand(pragma, cn)
                    c.ExecuteNonQuery()
                End Using
            Next
        End Sub

        ''' <summary>Readers hold no statement (results are read in full), so closing frees everything.</summary>
        Public Sub Close()
            If _sqlite IsNot Nothing Then _sqlite.Close()
            _sqlite = Nothing
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Property SourceColumnNullMapping As Boolean

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(name, dataType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            SourceColumn = srcColumn
            SourceVersion = srcVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Names and types are not used: Jet binds the parameters by position.</summary>
    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Shadows Function Add(ByVal value As OleDbParameter) As OleDbParameter
            MyBase.Add(value)
            Return value
        End Function

        Public Shadows Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, Nothing))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function
    End Class

    Public Class OleDbCommand
        Private Shared ReadOnly Marker As New Text.RegularExpressions.Regex("'(?:[^']|'')*'|""[^""]*""|\[[^\]]*\]|`[^`]*`|@\w+|\?")
        Private Shared ReadOnly AlterColumn As New Text.RegularExpressions.Regex("^\s*ALTER\s+TABLE\s.*\sALTER\s+COLUMN\s", Text.RegularExpressions.RegexOptions.IgnoreCase)

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>Runs the statement at once (INSERT and UPDATE too) and reads its rows in full.</summary>
        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Run())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim affected As Integer
            Run(affected)
            Return affected
        End Function

        Public Function ExecuteScalar() As Object
            Dim rows As DataTable = Run()
            If rows.Rows.Count = 0 OrElse rows.Columns.Count = 0 Then Return Nothing
            Return rows.Rows(0)(0)
        End Function

        Friend Function Run(Optional ByRef affected As Integer = 0) As DataTable
            Dim result As New DataTable
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The command needs an open connection.")
            ' Jet widens a text column here; SQLite text has no length to widen.
            If AlterColumn.IsMatch(If(CommandText, "")) Then Return result
            ' Every ? and @name outside quotes takes the next parameter; quoted dates and currency become ISO dates and numbers.
            Dim sql As String = Marker.Replace(If(CommandText, ""), Function(m) If(m.Value = "?" OrElse m.Value.StartsWith("@"), "?", If(m.Value.StartsWith("'"), Literal(m.Value), m.Value)))
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, Connection.Sqlite)
                For Each p As OleDbParameter In Parameters
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = ToSqlite(p.Value)})
                Next
                Using r = cmd.ExecuteReader()
                    For i As Integer = 0 To r.FieldCount - 1
                        Dim type As Type = If(r.GetDataTypeName(i) = "", GetType(Object), r.GetFieldType(i))
                        result.Columns.Add(If(result.Columns.Contains(r.GetName(i)), "", r.GetName(i)), If(type Is GetType(Long), GetType(Integer), type))
                    Next
                    Dim values(r.FieldCount - 1) As Object
                    While r.Read()
                        For i As Integer = 0 To r.FieldCount - 1
                            values(i) = r.GetValue(i)
                            ' Jet's Currency has four decimals: CStr gives "5.0000".
                            If TypeOf values(i) Is Decimal Then values(i) = Decimal.Round(CDec(values(i)), 4) + 0.0000D
                        Next
                        result.Rows.Add(values)
                    End While
                    affected = r.RecordsAffected
                End Using
            End Using
            Return result
        End Function

        Private Shared Function Literal(ByVal quoted As String) As String
            Dim value As Object = FromText(quoted.Substring(1, quoted.Length - 2))
            If TypeOf value Is Decimal Then Return CDec(value).ToString(Globalization.CultureInfo.InvariantCulture)
            Return "'" & CStr(value) & "'"
        End Function

        ''' <summary>Dates as ISO text with whole seconds (they sort and compare), Yes/No as 1/0.</summary>
        Private Shared Function ToSqlite(ByVal value As Object) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is String Then value = FromText(CStr(value))
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        ''' <summary>Text in the culture's date format becomes a Date, currency text ("$5.00") a Decimal, as Jet converts it.</summary>
        Private Shared Function FromText(ByVal text As String) As Object
            Dim culture = Globalization.CultureInfo.CurrentCulture
            Dim f = culture.DateTimeFormat
            Dim d As Date, money As Decimal
            If Date.TryParseExact(text.Trim(), {f.ShortDatePattern & " " & f.LongTimePattern, f.ShortDatePattern & " " & f.ShortTimePattern, f.ShortDatePattern}, culture, Globalization.DateTimeStyles.None, d) Then
                Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End If
            If text.Contains(culture.NumberFormat.CurrencySymbol) AndAlso Decimal.TryParse(text, Globalization.NumberStyles.Currency, culture, money) Then Return money
            Return text
        End Function
    End Class

    ''' <summary>The rows of a statement already run; nothing stays open in SQLite.</summary>
    Public Class OleDbDataReader
        Private ReadOnly _rows As DataTable
        Private _row As Integer = -1

        Friend Sub New(ByVal rows As DataTable)
            _rows = rows
        End Sub

        Public Function Read() As Boolean
            _row += 1
            Return _row < _rows.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _rows.Rows(_row)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _rows.Rows(_row)(name)
            End Get
        End Property

        Public Sub Close()
            _row = _rows.Rows.Count
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        ''' <summary>Rows are matched to columns by name and merged on the table's primary key.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim rows As DataTable = Opened(SelectCommand, Function(c) c.Run())
            dataTable.Load(rows.CreateDataReader())
            Return rows.Rows.Count
        End Function

        ''' <summary>Saves each added, changed and deleted row; a row the command does not find is a concurrency error.</summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim saved As Integer = 0
            For Each row As DataRow In dataTable.Rows.Cast(Of DataRow).ToArray()
                Dim cmd As OleDbCommand = If(row.RowState = DataRowState.Added, InsertCommand, If(row.RowState = DataRowState.Modified, UpdateCommand, If(row.RowState = DataRowState.Deleted, DeleteCommand, Nothing)))
                If cmd Is Nothing Then Continue For
                For Each p As OleDbParameter In cmd.Parameters
                    If p.SourceColumn = "" Then Continue For
                    Dim version As DataRowVersion = If(row.RowState = DataRowState.Added, DataRowVersion.Current, If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, p.SourceVersion))
                    Dim value As Object = row(p.SourceColumn, version)
                    p.Value = If(p.SourceColumnNullMapping, If(IsDBNull(value), 1, 0), value)
                Next
                If Opened(cmd, Function(c) c.ExecuteNonQuery()) = 0 Then
                    Throw New DBConcurrencyException("Concurrency violation: the command affected 0 of the expected 1 records.", Nothing, {row})
                End If
                row.AcceptChanges()
                saved += 1
            Next
            Return saved
        End Function

        ' Fill and Update open a closed connection themselves and close it again.
        Private Shared Function Opened(Of T)(ByVal cmd As OleDbCommand, ByVal work As Func(Of OleDbCommand, T)) As T
            Dim wasOpen As Boolean = cmd.Connection.Sqlite IsNot Nothing
            If Not wasOpen Then cmd.Connection.Open()
            Try
                Return work(cmd)
            Finally
                If Not wasOpen Then cmd.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
