Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHelpDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHelp"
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
        Public ReadOnly Property HelpKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHelpKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHelpRow
            Get
                Return CType(Me.Rows(index),tblHelpRow)
            End Get
        End Property
        
        Public Event tblHelpRowChanging As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowChanged As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowDeleting As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowDeleted As tblHelpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHelpRow(ByVal row As tblHelpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHelpRow(ByVal Header As String, ByVal Detail As String) As tblHelpRow
            Dim rowtblHelpRow As tblHelpRow = CType(Me.NewRow,tblHelpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Header, Detail}
            rowtblHelpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHelpRow)
            Return rowtblHelpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHelpKey(ByVal HelpKey As Integer) As tblHelpRow
            Return CType(Me.Rows.Find(New Object() {HelpKey}),tblHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHelpDataTable = CType(MyBase.Clone,tblHelpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHelpDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHelpKey = MyBase.Columns("HelpKey")
            Me.columnHeader = MyBase.Columns("Header")
            Me.columnDetail = MyBase.Columns("Detail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHelpKey = New Global.System.Data.DataColumn("HelpKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHelpKey)
            Me.columnHeader = New Global.System.Data.DataColumn("Header", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader)
            Me.columnDetail = New Global.System.Data.DataColumn("Detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHelpKey}, true))
            Me.columnHelpKey.AutoIncrement = true
            Me.columnHelpKey.AllowDBNull = false
            Me.columnHelpKey.Unique = true
            Me.columnHeader.MaxLength = 50
            Me.columnDetail.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblHelpRow() As tblHelpRow
            Return CType(Me.NewRow,tblHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblHelpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblHelpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblHelpRowChangedEvent) Is Nothing) Then
                RaiseEvent tblHelpRowChanged(Me, New tblHelpRowChangeEvent(CType(e.Row,tblHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblHelpRowChangingEvent) Is Nothing) Then
                RaiseEvent tblHelpRowChanging(Me, New tblHelpRowChangeEvent(CType(e.Row,tblHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblHelpRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblHelpRowDeleted(Me, New tblHelpRowChangeEvent(CType(e.Row,tblHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblHelpRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblHelpRowDeleting(Me, New tblHelpRowChangeEvent(CType(e.Row,tblHelpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblHelpRow(ByVal row As tblHelpRow)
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
            attribute2.FixedValue = "tblHelpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qryAttendeesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnbrBarcode As Global.System.Data.DataColumn
        
        Private columnchrLastName As Global.System.Data.DataColumn
        
        Private columnchrFirstName As Global.System.Data.DataColumn
        
        Private columncurAmountPaid As Global.System.Data.DataColumn
        
        Private columnchrPaymentStatus As Global.System.Data.DataColumn
        
        Private columndtmTxCreated As Global.System.Data.DataColumn
        
        Private columnchrCheckedIn As Global.System.Data.DataColumn
        
        Private columnchrFeesLevel As Global.System.Data.DataColumn
        
        Private columndteCheckInTime As Global.System.Data.DataColumn
        
        Private columnnbrEventID As Global.System.Data.DataColumn
        
        Private columncurRefundAmount As Global.System.Data.DataColumn
        
        Private columnchrRefundCode As Global.System.Data.DataColumn
        
        Private columnlngzTicketId As Global.System.Data.DataColumn
        
        Private columnnbrStudentKey As Global.System.Data.DataColumn
        
        Private columndtmTxUpdated As Global.System.Data.DataColumn
        
        Private columnchrPermission As Global.System.Data.DataColumn
        
        Private columnchrEventName As Global.System.Data.DataColumn
        
        Private columndtmEventDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryAttendees"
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
        Public ReadOnly Property nbrBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrPaymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrPaymentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTxCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrCheckedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrCheckedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFeesLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFeesLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dteCheckInTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteCheckInTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curRefundAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurRefundAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrRefundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrRefundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lngzTicketIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzTicketId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrStudentKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrStudentKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTxUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrPermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrEventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmEventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEventDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryAttendeesRow
            Get
                Return CType(Me.Rows(index),qryAttendeesRow)
            End Get
        End Property
        
        Public Event qryAttendeesRowChanging As qryAttendeesRowChangeEventHandler
        
        Public Event qryAttendeesRowChanged As qryAttendeesRowChangeEventHandler
        
        Public Event qryAttendeesRowDeleting As qryAttendeesRowChangeEventHandler
        
        Public Event qryAttendeesRowDeleted As qryAttendeesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryAttendeesRow(ByVal row As qryAttendeesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryAttendeesRow(ByVal nbrBarcode As String, ByVal chrLastName As String, ByVal chrFirstName As String, ByVal curAmountPaid As Decimal, ByVal chrPaymentStatus As String, ByVal dtmTxCreated As Date, ByVal chrCheckedIn As Boolean, ByVal chrFeesLevel As String, ByVal dteCheckInTime As Date, ByVal nbrEventID As Integer, ByVal curRefundAmount As Decimal, ByVal chrRefundCode As String, ByVal nbrStudentKey As Integer, ByVal dtmTxUpdated As Date, ByVal chrPermission As String, ByVal chrEventName As String, ByVal dtmEventDate As Date) As qryAttendeesRow
            Dim rowqryAttendeesRow As qryAttendeesRow = CType(Me.NewRow,qryAttendeesRow)
            Dim columnValuesArray() As Object = New Object() {nbrBarcode, chrLastName, chrFirstName, curAmountPaid, chrPaymentStatus, dtmTxCreated, chrCheckedIn, chrFeesLevel, dteCheckInTime, nbrEventID, curRefundAmount, chrRefundCode, Nothing, nbrStudentKey, dtmTxUpdated, chrPermission, chrEventName, dtmEventDate}
            rowqryAttendeesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryAttendeesRow)
            Return rowqryAttendeesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryAttendeesDataTable = CType(MyBase.Clone,qryAttendeesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryAttendeesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnbrBarcode = MyBase.Columns("nbrBarcode")
            Me.columnchrLastName = MyBase.Columns("chrLastName")
            Me.columnchrFirstName = MyBase.Columns("chrFirstName")
            Me.columncurAmountPaid = MyBase.Columns("curAmountPaid")
            Me.columnchrPaymentStatus = MyBase.Columns("chrPaymentStatus")
            Me.columndtmTxCreated = MyBase.Columns("dtmTxCreated")
            Me.columnchrCheckedIn = MyBase.Columns("chrCheckedIn")
            Me.columnchrFeesLevel = MyBase.Columns("chrFeesLevel")
            Me.columndteCheckInTime = MyBase.Columns("dteCheckInTime")
            Me.columnnbrEventID = MyBase.Columns("nbrEventID")
            Me.columncurRefundAmount = MyBase.Columns("curRefundAmount")
            Me.columnchrRefundCode = MyBase.Columns("chrRefundCode")
            Me.columnlngzTicketId = MyBase.Columns("lngzTicketId")
            Me.columnnbrStudentKey = MyBase.Columns("nbrStudentKey")
            Me.columndtmTxUpdated = MyBase.Columns("dtmTxUpdated")
            Me.columnchrPermission = MyBase.Columns("chrPermission")
            Me.columnchrEventName = MyBase.Columns("chrEventName")
            Me.columndtmEventDate = MyBase.Columns("dtmEventDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnbrBarcode = New Global.System.Data.DataColumn("nbrBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrBarcode)
            Me.columnchrLastName = New Global.System.Data.DataColumn("chrLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrLastName)
            Me.columnchrFirstName = New Global.System.Data.DataColumn("chrFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFirstName)
            Me.columncurAmountPaid = New Global.System.Data.DataColumn("curAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurAmountPaid)
            Me.columnchrPaymentStatus = New Global.System.Data.DataColumn("chrPaymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrPaymentStatus)
            Me.columndtmTxCreated = New Global.System.Data.DataColumn("dtmTxCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmTxCreated)
            Me.columnchrCheckedIn = New Global.System.Data.DataColumn("chrCheckedIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrCheckedIn)
            Me.columnchrFeesLevel = New Global.System.Data.DataColumn("chrFeesLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFeesLevel)
            Me.columndteCheckInTime = New Global.System.Data.DataColumn("dteCheckInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteCheckInTime)
            Me.columnnbrEventID = New Global.System.Data.DataColumn("nbrEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrEventID)
            Me.columncurRefundAmount = New Global.System.Data.DataColumn("curRefundAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurRefundAmount)
            Me.columnchrRefundCode = New Global.System.Data.DataColumn("chrRefundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrRefundCode)
            Me.columnlngzTicketId = New Global.System.Data.DataColumn("lngzTicketId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzTicketId)
            Me.columnnbrStudentKey = New Global.System.Data.DataColumn("nbrStudentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrStudentKey)
            Me.columndtmTxUpdated = New Global.System.Data.DataColumn("dtmTxUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmTxUpdated)
            Me.columnchrPermission = New Global.System.Data.DataColumn("chrPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrPermission)
            Me.columnchrEventName = New Global.System.Data.DataColumn("chrEventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventName)
            Me.columndtmEventDate = New Global.System.Data.DataColumn("dtmEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventDate)
            Me.columnnbrBarcode.MaxLength = 50
            Me.columnchrLastName.MaxLength = 20
            Me.columnchrFirstName.MaxLength = 20
            Me.columnchrPaymentStatus.MaxLength = 50
            Me.columnchrFeesLevel.MaxLength = 50
            Me.columnchrRefundCode.MaxLength = 20
            Me.columnlngzTicketId.AutoIncrement = true
            Me.columnchrPermission.MaxLength = 3
            Me.columnchrEventName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryAttendeesRow() As qryAttendeesRow
            Return CType(Me.NewRow,qryAttendeesRow)
        End Function
        
    End Class
    
End Class
