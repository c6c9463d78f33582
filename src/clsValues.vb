' Stores named settings as key, data and description rows in tblValues over OleDb. A caller sets
' key, plus data and desc when writing, then calls writeValue, readValue or deleteValue and checks
' returnCode, where 1 means success and 0 means failure. writeValue runs checkExistence first and
' uses the shared found flag to choose updateValue or createValue. A write is therefore an insert
' or an update keyed on ValueKey. Every call opens and closes its own connection.
Option Explicit On
Imports System.Data.OleDb

Public Class clsValues
    Private mValueKey As String
    Private mData As String
    Private mDescription As String
    Private mReturn As Integer

    Private newID As Double
    Private prefix, mGuestID As String
    ''' <summary>
    ''' checkExistence and readValue set this flag. writeValue reads it right after checkExistence,
    ''' so nothing may run between those two calls.
    ''' </summary>
    Private found As Boolean

    Private firstChar As String


    Public Property returnCode() As Integer
        Get
            returnCode = mReturn
        End Get
        Set(ByVal RValue As Integer)
            mReturn = RValue
        End Set
    End Property

    Public Property key() As String
        Get
            key = mValueKey
        End Get
        Set(ByVal RValue As String)
            mValueKey = RValue
        End Set
    End Property
    Public Property data() As String
        Get
            data = mData
        End Get
        Set(ByVal RValue As String)
            mData = RValue
        End Set
    End Property
    Public Property desc() As String
        Get
            desc = mDescription
        End Get
        Set(ByVal RValue As String)
            mDescription = RValue
        End Set
    End Property
    ''' <summary>
    ''' If checkExistence throws, neither branch runs and returnCode keeps its previous value.
    ''' </summary>
    Public Sub writeValue()
        checkExistence()
        If found Then
            updateValue()
        Else
            createValue()
        End If
    End Sub

    Public Sub readValue()
        ' found and returnCode are cleared first, and returnCode becomes 1 only when a row matches.
        ' Without a match, data and desc keep their prior values.
        found = False
        mReturn = 0
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim oleDBCommand As OleDbCommand
        Dim strCommand As String

        strCommand = "SELECT * from tblValues " +
                     "WHERE ValueKey= ?"
        Conn = New OleDbConnection(strConn)
        Try
        Conn.open()
        oleDBCommand = Conn.CreateCommand()
        oleDBCommand.CommandText = strCommand
        oleDBCommand.Parameters.Add(New OleDbParameter("@ValueKey", If(mValueKey, "")))
        Dim oleDBReader As OleDbDataReader = oleDBCommand.ExecuteReader()
        ' If several rows share the key, the last one read fills the fields.
        Do While oleDBReader.Read
            ' A DBNull in Data or Description cannot be assigned to a String field. The resulting
            ' error passes out through the Finally, after the connection is closed.
            mValueKey = oleDBReader("ValueKey")
            mData = oleDBReader("Data")
            mDescription = oleDBReader("Description")
            found = True
            mReturn = 1
        Loop
        oleDBReader.Close()
        Finally
            Conn.close()
        End Try
    End Sub

    Public Sub deleteValue()
        ' This is cleared first and set to 1 only once the delete finishes without an exception. A
        ' key that matches no row still gives 1.
        mReturn = 0
        Dim Conn As Object
        Dim oleDBCommand As OleDbCommand
        Dim sqlString As String
        Dim strConn As String = My.Settings.TicketDBConnectionString1

        Conn = New OleDbConnection(strConn)
        Try
        Conn.open()

        sqlString = "DELETE FROM tblValues WHERE (ValueKey = ?)"
        oleDBCommand = New OleDbCommand(sqlString, Conn)
        oleDBCommand.Parameters.Add(New OleDbParameter("@ValueKey", If(mValueKey, "")))
        oleDBCommand.ExecuteNonQuery()
        oleDBCommand.CommandText = sqlString
        Finally
            Conn.close()
        End Try
        mReturn = 1
    End Sub
    Public Sub alterDataField()
        'Sub to change Data Type of Data field. Run once
        Dim dbCommand As OleDbCommand
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim sCommand As String
        'http://www.w3schools.com/Sql/sql_alter.asp

        sCommand = "ALTER TABLE tblValues ALTER COLUMN [Data] TEXT(255)"
        Conn = New OleDbConnection(strConn)
        Conn.open()

        dbCommand = New OleDbCommand(sCommand, Conn)
        ' Sets the Data column of tblValues to a 255-character text type.
        dbCommand.ExecuteNonQuery()
        dbCommand.CommandText = sCommand
        Conn.close()

    End Sub
    Private Sub updateValue()
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim Conn As Object
        Conn = New OleDbConnection(strConn)
        Conn.open()

        ' An error raised after the connection opens sets returnCode to 0 instead of propagating,
        ' so callers must check it.
        Try
            Dim sCommand As String =
            "UPDATE tblValues " +
            "SET Data = ?, Description = ? WHERE (ValueKey = ?)"
            Dim oleDBCommand As OleDbCommand
            oleDBCommand = New OleDbCommand(sCommand, Conn)
            ' The parameters follow the placeholder order of Data, Description, then ValueKey,
            ' because OleDb binds by position.
            oleDBCommand.Parameters.Add(New OleDbParameter("@Data", If(mData, "")))
            oleDBCommand.Parameters.Add(New OleDbParameter("@Description", If(mDescription, "")))
            oleDBCommand.Parameters.Add(New OleDbParameter("@ValueKey", If(mValueKey, "")))
            oleDBCommand.ExecuteReader()
            oleDBCommand.CommandText = sCommand
            mReturn = 1
        Catch ex As Exception
            mReturn = 0
        End Try

        Conn.Close()
    End Sub

    Private Sub createValue()
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim Conn As Object
        Conn = New OleDbConnection(strConn)
        Conn.open()

        ' A Nothing or empty description fails this comparison and becomes Settings value; for
        ' example, desc "" is stored as Settings value, while "Port" is kept.
        If mDescription > "" Then
        Else
            mDescription = "Settings value"
        End If

        Try
            Dim sCommand As String =
            "INSERT INTO tblValues(ValueKey, Data, Description) " +
            "VALUES (@ValueKey, @Data, @Description)"
            Dim oleDBCommand As OleDbCommand
            oleDBCommand = New OleDbCommand(sCommand, Conn)

            ' Parameters are added in the insert's column order. Binding is by position, so @Key
            ' differing from @ValueKey in the text has no effect.
            oleDBCommand.Parameters.Add(New OleDbParameter("@Key", mValueKey))
            oleDBCommand.Parameters.Add(New OleDbParameter("@Data", mData))
            oleDBCommand.Parameters.Add(New OleDbParameter("@Description", mDescription))

            oleDBCommand.ExecuteNonQuery()
            oleDBCommand.CommandText = sCommand
            mReturn = 1

        Catch ex As Exception
            mReturn = 0
        End Try

        Conn.close()

    End Sub

    Private Sub checkExistence()
        Dim Conn As Object
        Dim strConn As String = My.Settings.TicketDBConnectionString1
        Dim oleDBCommand As OleDbCommand
        Dim strCommand As String

        found = False
        strCommand = "SELECT * from tblValues " +
                     "WHERE ValueKey= ?"

        Conn = New OleDbConnection(strConn)
        Conn.open()
        oleDBCommand = Conn.CreateCommand()
        oleDBCommand.CommandText = strCommand
        oleDBCommand.Parameters.Add(New OleDbParameter("@ValueKey", If(mValueKey, "")))
        Dim oleDBReader As OleDbDataReader = oleDBCommand.ExecuteReader()
        ' Only whether any row exists matters; the loop reads nothing from the rows.
        Do While oleDBReader.Read
            found = True
        Loop
        oleDBReader.Close()
        Conn.close()
    End Sub
    Private Sub Documentation()
        'note that some of the class variables are not used here
        'Other classes use those variables
        'alter datafield allows for more information. Done
        'change key length Done.
    End Sub
End Class
