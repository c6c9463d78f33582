''' <summary>
''' A fresh database made from src/TicketDB.sql in a temp folder; until disposed,
''' My.Settings.TicketDBConnectionString1 points at it (nothing is saved). Use:
''' <c>Using TestDb.Fresh()</c> ... <c>End Using</c>.
''' </summary>
Public NotInheritable Class TestDb
    Implements IDisposable

    Private ReadOnly _folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "tickets-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _saved As String = Tickets.My.MySettings.Default.TicketDBConnectionString1

    ''' <summary>The database file.</summary>
    Public ReadOnly Property Path As String
        Get
            Return IO.Path.Combine(_folder, "TicketDB.mdb")
        End Get
    End Property

    Public Shared Function Fresh() As TestDb
        Return New TestDb
    End Function

    Private Sub New()
        IO.Directory.CreateDirectory(_folder)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path)
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TicketDB.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Tickets.My.MySettings.Default.TicketDBConnectionString1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & Path & """"
    End Sub

    ''' <summary>
    ''' Runs one statement through the program's OleDb stand-in (its types are named only inside
    ''' Tickets), the values bound by position, and returns its reader (already read in full).
    ''' </summary>
    Public Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Dim cn As Object = Activator.CreateInstance(GetType(Tickets.clsStudent).Assembly.GetType("System.Data.OleDb.OleDbConnection"), Tickets.My.MySettings.Default.TicketDBConnectionString1)
        cn.Open()
        Try
            Dim cmd As Object = cn.CreateCommand()
            cmd.CommandText = text
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            Return cmd.ExecuteReader()
        Finally
            cn.Close()
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Tickets.My.MySettings.Default.TicketDBConnectionString1 = _saved
        IO.Directory.Delete(_folder, True)
    End Sub
End Class
