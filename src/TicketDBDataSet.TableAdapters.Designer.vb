Namespace TicketDBDataSetTableAdapters

    '''<summary>
    '''The part the typed TableAdapters share: a connection that starts from the program's
    '''setting, a select of the whole table, and, for the tables the program saves, insert, update
    '''and delete commands built from the table's columns and keyed on its primary key.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TicketDBTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _tableName As String

        Private _adapter As New Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _clearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String)
            MyBase.New()
            Me._tableName = tableName
        End Sub

        Public Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Global.Tickets.My.MySettings.Default.TicketDBConnectionString1)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, Optional ByVal orderBy As String = "") As Integer
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT * FROM " & Me._tableName & orderBy, Me.Connection)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me._adapter.Fill(dataTable)
        End Function

        Protected Function UpdateTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim key As Global.System.Data.DataColumn = dataTable.PrimaryKey(0)
            Dim names As New Global.System.Collections.Generic.List(Of String)
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                If (column.AutoIncrement = False) Then
                    names.Add(column.ColumnName)
                End If
            Next
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO " & Me._tableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.ConvertAll(Function(n) "?")) & ")", names, Nothing)
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE " & Me._tableName & " SET " & String.Join(", ", names.ConvertAll(Function(n) n & " = ?")) & " WHERE " & key.ColumnName & " = ?", names, key.ColumnName)
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM " & Me._tableName & " WHERE " & key.ColumnName & " = ?", New Global.System.Collections.Generic.List(Of String), key.ColumnName)
            Return Me._adapter.Update(dataTable)
        End Function

        Private Function NewCommand(ByVal sql As String, ByVal columns As Global.System.Collections.Generic.List(Of String), ByVal originalKey As String) As Global.System.Data.OleDb.OleDbCommand
            Dim command As New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            For Each name As String In columns
                command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(name, Global.System.Data.OleDb.OleDbType.VarWChar, 0, name))
            Next
            If (Not (originalKey) Is Nothing) Then
                Dim original As New Global.System.Data.OleDb.OleDbParameter("Original_" & originalKey, Global.System.Data.OleDb.OleDbType.VarWChar, 0, originalKey)
                original.SourceVersion = Global.System.Data.DataRowVersion.Original
                command.Parameters.Add(original)
            End If
            Return command
        End Function
    End Class

    Partial Public Class tblUsersTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblUsers")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblUsersDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Function GetData() As TicketDBDataSet.tblUsersDataTable
            Dim dataTable As TicketDBDataSet.tblUsersDataTable = New TicketDBDataSet.tblUsersDataTable
            Me.FillTable(dataTable)
            Return dataTable
        End Function

        Public Function Update(ByVal dataTable As TicketDBDataSet.tblUsersDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class tblUserLogTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblUserLog")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblUserLogDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        '''<summary>
        '''The log with the newest login first.
        '''</summary>
        Public Function FillBy1(ByVal dataTable As TicketDBDataSet.tblUserLogDataTable) As Integer
            Return Me.FillTable(dataTable, " ORDER BY dtmLogin DESC")
        End Function
    End Class

    Partial Public Class tblValuesTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblValues")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblValuesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Partial Public Class tblEventTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblEvent")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblEventDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Function Update(ByVal dataTable As TicketDBDataSet.tblEventDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class tblStudentTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblStudent")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblStudentDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Partial Public Class tblTransactionTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblTransaction")
        End Sub
    End Class

    Partial Public Class qryAttendeesTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("qryAttendees")
        End Sub
    End Class

    Partial Public Class tblChaperoneTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblChaperone")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblChaperoneDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Function Update(ByVal dataTable As TicketDBDataSet.tblChaperoneDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class tblHelpTableAdapter
        Inherits TicketDBTableAdapter

        Public Sub New()
            MyBase.New("tblHelp")
        End Sub

        Public Function Fill(ByVal dataTable As TicketDBDataSet.tblHelpDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Function Update(ByVal dataTable As TicketDBDataSet.tblHelpDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class
End Namespace
