Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TicketDBDataSet = New TicketDBDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function
    
    Public Shared ReadOnly Property dsTicketDBDataSet() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM qryAttendees ORDER BY chrCheckedIn, chrLastName, chrFirstName", cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet4() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM qryAttendees ORDER BY chrLastName, chrFirstName, dteCheckInTime", cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet2() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM qryAttendees ORDER BY dtmTXCreated, chrFeesLevel", cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet3() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM qryAttendees ORDER BY lngzTicketID", cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet5() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM qryAttendees ORDER BY chrLastName, chrFirstName", cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet6() As Global.System.Data.DataSet
        Get
            Dim eventId As Integer
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            eventId = CInt(Module1.wEventID)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter
            Dim sql As String = "SELECT qryAttendees.nbrBarcode, qryAttendees.chrLastName, qryAttendees.chrFirstName, qryAttendees.chrFeesLevel, qryAttendees.dteCheckInTime, qryAttendees.nbrEventID, qryAttendees.lngzTicketID, qryAttendees.nbrStudentKey, tblStudent.chrSpare, qryAttendees.chrEventName, qryAttendees.dtmEventDate  FROM (qryAttendees LEFT OUTER JOIN tblStudent ON qryAttendees.nbrStudentKey = tblStudent.lngzStuKey) WHERE (qryAttendees.nbrEventID = " & CStr(eventId) & ") ORDER BY qryAttendees.dteCheckInTime, qryAttendees.chrLastName, qryAttendees.chrFirstName"
            da = New Global.System.Data.OleDb.OleDbDataAdapter(sql, cn)
            da.Fill(ds.qryGuestList)
            Return ds
        End Get
    End Property
    
    Public Shared ReadOnly Property dsTicketDBDataSet7() As Global.System.Data.DataSet
        Get
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            Dim cn As Global.System.Data.OleDb.OleDbConnection = New Global.System.Data.OleDb.OleDbConnection(My.Settings.TicketDBConnectionString1)
            Dim da As Global.System.Data.OleDb.OleDbDataAdapter
            Dim sql As String = "SELECT * FROM qryAttendees WHERE nbrEventId = " & CStr(CInt(Module1.wEventID))
            da = New Global.System.Data.OleDb.OleDbDataAdapter(sql, cn)
            da.Fill(ds, "qryAttendees")
            Return ds
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblTeacherDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzTeacherKey As Global.System.Data.DataColumn
        
        Private columnchrTchFirstName As Global.System.Data.DataColumn
        
        Private columnchrTchLastName As Global.System.Data.DataColumn
        
        Private columnchrRoomNumber As Global.System.Data.DataColumn
        
        Private columnchrExtension As Global.System.Data.DataColumn
        
        Private columndtmTchCreated As Global.System.Data.DataColumn
        
        Private columndtmTchUpdated As Global.System.Data.DataColumn
        
        Private columnstsTchRecStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTeacher"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lngzTeacherKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzTeacherKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrTchFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrTchFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrTchLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrTchLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrRoomNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrRoomNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrExtension
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTchCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTchCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTchUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTchUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stsTchRecStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstsTchRecStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTeacherRow
            Get
                Return CType(Me.Rows(index),tblTeacherRow)
            End Get
        End Property
        
        Public Event tblTeacherRowChanging As tblTeacherRowChangeEventHandler
        
        Public Event tblTeacherRowChanged As tblTeacherRowChangeEventHandler
        
        Public Event tblTeacherRowDeleting As tblTeacherRowChangeEventHandler
        
        Public Event tblTeacherRowDeleted As tblTeacherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTeacherRow(ByVal row As tblTeacherRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTeacherRow(ByVal chrTchFirstName As String, ByVal chrTchLastName As String, ByVal chrRoomNumber As String, ByVal chrExtension As Short, ByVal dtmTchCreated As Date, ByVal dtmTchUpdated As Date, ByVal stsTchRecStatus As String) As tblTeacherRow
            Dim rowtblTeacherRow As tblTeacherRow = CType(Me.NewRow,tblTeacherRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chrTchFirstName, chrTchLastName, chrRoomNumber, chrExtension, dtmTchCreated, dtmTchUpdated, stsTchRecStatus}
            rowtblTeacherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTeacherRow)
            Return rowtblTeacherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBylngzTeacherKey(ByVal lngzTeacherKey As Integer) As tblTeacherRow
            Return CType(Me.Rows.Find(New Object() {lngzTeacherKey}),tblTeacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTeacherDataTable = CType(MyBase.Clone,tblTeacherDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTeacherDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlngzTeacherKey = Me.Columns("lngzTeacherKey")
            Me.columnchrTchFirstName = Me.Columns("chrTchFirstName")
            Me.columnchrTchLastName = Me.Columns("chrTchLastName")
            Me.columnchrRoomNumber = Me.Columns("chrRoomNumber")
            Me.columnchrExtension = Me.Columns("chrExtension")
            Me.columndtmTchCreated = Me.Columns("dtmTchCreated")
            Me.columndtmTchUpdated = Me.Columns("dtmTchUpdated")
            Me.columnstsTchRecStatus = Me.Columns("stsTchRecStatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlngzTeacherKey = New Global.System.Data.DataColumn("lngzTeacherKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlngzTeacherKey)
            Me.columnchrTchFirstName = New Global.System.Data.DataColumn("chrTchFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrTchFirstName)
            Me.columnchrTchLastName = New Global.System.Data.DataColumn("chrTchLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrTchLastName)
            Me.columnchrRoomNumber = New Global.System.Data.DataColumn("chrRoomNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrRoomNumber)
            Me.columnchrExtension = New Global.System.Data.DataColumn("chrExtension", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrExtension)
            Me.columndtmTchCreated = New Global.System.Data.DataColumn("dtmTchCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtmTchCreated)
            Me.columndtmTchUpdated = New Global.System.Data.DataColumn("dtmTchUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtmTchUpdated)
            Me.columnstsTchRecStatus = New Global.System.Data.DataColumn("stsTchRecStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstsTchRecStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlngzTeacherKey}, true))
            Me.columnlngzTeacherKey.AutoIncrement = true
            Me.columnlngzTeacherKey.AllowDBNull = false
            Me.columnlngzTeacherKey.Unique = true
            Me.columnchrTchFirstName.MaxLength = 20
            Me.columnchrTchLastName.MaxLength = 20
            Me.columnchrRoomNumber.MaxLength = 5
            Me.columnstsTchRecStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTeacherRow() As tblTeacherRow
            Return CType(Me.NewRow,tblTeacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTeacherRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTeacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTeacherRowChanged(Me, New tblTeacherRowChangeEvent(CType(e.Row,tblTeacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTeacherRowChanging(Me, New tblTeacherRowChangeEvent(CType(e.Row,tblTeacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTeacherRowDeleted(Me, New tblTeacherRowChangeEvent(CType(e.Row,tblTeacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTeacherRowDeleting(Me, New tblTeacherRowChangeEvent(CType(e.Row,tblTeacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTeacherRow(ByVal row As tblTeacherRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TicketDBDataSet = New TicketDBDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblTeacherDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblUserLogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzLoginKey As Global.System.Data.DataColumn
        
        Private columnchrLogUser As Global.System.Data.DataColumn
        
        Private columndtmLogin As Global.System.Data.DataColumn
        
        Private columndtmLogout As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUserLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lngzLoginKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzLoginKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrLogUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrLogUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmLogin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmLogoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmLogout
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUserLogRow
            Get
                Return CType(Me.Rows(index),tblUserLogRow)
            End Get
        End Property
        
        Public Event tblUserLogRowChanging As tblUserLogRowChangeEventHandler
        
        Public Event tblUserLogRowChanged As tblUserLogRowChangeEventHandler
        
        Public Event tblUserLogRowDeleting As tblUserLogRowChangeEventHandler
        
        Public Event tblUserLogRowDeleted As tblUserLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblUserLogRow(ByVal row As tblUserLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblUserLogRow(ByVal chrLogUser As String, ByVal dtmLogin As Date, ByVal dtmLogout As Date) As tblUserLogRow
            Dim rowtblUserLogRow As tblUserLogRow = CType(Me.NewRow,tblUserLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chrLogUser, dtmLogin, dtmLogout}
            rowtblUserLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblUserLogRow)
            Return rowtblUserLogRow
        End Function
        
    End Class
    
End Class
