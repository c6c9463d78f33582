Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEventTxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddtblEventTxRow(ByVal nbrStudentKey As Integer, ByVal nbrEventID As Integer, ByVal curAmountPaid As Decimal, ByVal chrPaymentStatus As String, ByVal chrCheckedIn As Boolean, ByVal dteCheckInTime As Date, ByVal curRefundAmount As Decimal, ByVal chrRefundCode As String, ByVal dtmRefundDate As Date, ByVal dtmTxCreated As Date, ByVal dtmTxUpdated As Date, ByVal chrEventName As String, ByVal dtmEventDate As Date, ByVal chrFirstName As String, ByVal chrLastName As String, ByVal nbrBarcode As String, ByVal chrStudentType As String) As tblEventTxRow
            Dim rowtblEventTxRow As tblEventTxRow = CType(Me.NewRow,tblEventTxRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nbrStudentKey, nbrEventID, curAmountPaid, chrPaymentStatus, chrCheckedIn, dteCheckInTime, curRefundAmount, chrRefundCode, dtmRefundDate, dtmTxCreated, dtmTxUpdated, chrEventName, dtmEventDate, Nothing, chrFirstName, chrLastName, nbrBarcode, chrStudentType}
            rowtblEventTxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEventTxRow)
            Return rowtblEventTxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEventTxDataTable = CType(MyBase.Clone,tblEventTxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEventTxDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlngzTicketId = MyBase.Columns("lngzTicketId")
            Me.columnnbrStudentKey = MyBase.Columns("nbrStudentKey")
            Me.columnnbrEventID = MyBase.Columns("nbrEventID")
            Me.columncurAmountPaid = MyBase.Columns("curAmountPaid")
            Me.columnchrPaymentStatus = MyBase.Columns("chrPaymentStatus")
            Me.columnchrCheckedIn = MyBase.Columns("chrCheckedIn")
            Me.columndteCheckInTime = MyBase.Columns("dteCheckInTime")
            Me.columncurRefundAmount = MyBase.Columns("curRefundAmount")
            Me.columnchrRefundCode = MyBase.Columns("chrRefundCode")
            Me.columndtmRefundDate = MyBase.Columns("dtmRefundDate")
            Me.columndtmTxCreated = MyBase.Columns("dtmTxCreated")
            Me.columndtmTxUpdated = MyBase.Columns("dtmTxUpdated")
            Me.columnchrEventName = MyBase.Columns("chrEventName")
            Me.columndtmEventDate = MyBase.Columns("dtmEventDate")
            Me.columnlngzStuKey = MyBase.Columns("lngzStuKey")
            Me.columnchrFirstName = MyBase.Columns("chrFirstName")
            Me.columnchrLastName = MyBase.Columns("chrLastName")
            Me.columnnbrBarcode = MyBase.Columns("nbrBarcode")
            Me.columnchrStudentType = MyBase.Columns("chrStudentType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlngzTicketId = New Global.System.Data.DataColumn("lngzTicketId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzTicketId)
            Me.columnnbrStudentKey = New Global.System.Data.DataColumn("nbrStudentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrStudentKey)
            Me.columnnbrEventID = New Global.System.Data.DataColumn("nbrEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrEventID)
            Me.columncurAmountPaid = New Global.System.Data.DataColumn("curAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurAmountPaid)
            Me.columnchrPaymentStatus = New Global.System.Data.DataColumn("chrPaymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrPaymentStatus)
            Me.columnchrCheckedIn = New Global.System.Data.DataColumn("chrCheckedIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrCheckedIn)
            Me.columndteCheckInTime = New Global.System.Data.DataColumn("dteCheckInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteCheckInTime)
            Me.columncurRefundAmount = New Global.System.Data.DataColumn("curRefundAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurRefundAmount)
            Me.columnchrRefundCode = New Global.System.Data.DataColumn("chrRefundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrRefundCode)
            Me.columndtmRefundDate = New Global.System.Data.DataColumn("dtmRefundDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmRefundDate)
            Me.columndtmTxCreated = New Global.System.Data.DataColumn("dtmTxCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmTxCreated)
            Me.columndtmTxUpdated = New Global.System.Data.DataColumn("dtmTxUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmTxUpdated)
            Me.columnchrEventName = New Global.System.Data.DataColumn("chrEventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventName)
            Me.columndtmEventDate = New Global.System.Data.DataColumn("dtmEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventDate)
            Me.columnlngzStuKey = New Global.System.Data.DataColumn("lngzStuKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzStuKey)
            Me.columnchrFirstName = New Global.System.Data.DataColumn("chrFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFirstName)
            Me.columnchrLastName = New Global.System.Data.DataColumn("chrLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrLastName)
            Me.columnnbrBarcode = New Global.System.Data.DataColumn("nbrBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrBarcode)
            Me.columnchrStudentType = New Global.System.Data.DataColumn("chrStudentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrStudentType)
            Me.columnlngzTicketId.AutoIncrement = true
            Me.columnchrPaymentStatus.MaxLength = 50
            Me.columnchrRefundCode.MaxLength = 20
            Me.columnchrEventName.MaxLength = 50
            Me.columnlngzStuKey.AutoIncrement = true
            Me.columnchrFirstName.MaxLength = 20
            Me.columnchrLastName.MaxLength = 20
            Me.columnnbrBarcode.MaxLength = 50
            Me.columnchrStudentType.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewtblEventTxRow() As tblEventTxRow
            Return CType(Me.NewRow,tblEventTxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEventTxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEventTxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblEventTxRowChangedEvent) Is Nothing) Then
                RaiseEvent tblEventTxRowChanged(Me, New tblEventTxRowChangeEvent(CType(e.Row,tblEventTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblEventTxRowChangingEvent) Is Nothing) Then
                RaiseEvent tblEventTxRowChanging(Me, New tblEventTxRowChangeEvent(CType(e.Row,tblEventTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblEventTxRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblEventTxRowDeleted(Me, New tblEventTxRowChangeEvent(CType(e.Row,tblEventTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblEventTxRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblEventTxRowDeleting(Me, New tblEventTxRowChangeEvent(CType(e.Row,tblEventTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemovetblEventTxRow(ByVal row As tblEventTxRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "tblEventTxDataTable"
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
    Partial Public Class tblEvent1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnchrEventName As Global.System.Data.DataColumn
        
        Private columndtmEventDate As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEvent1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrEventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property dtmEventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEventDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property nbrBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property curAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrPaymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrPaymentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property dtmTxCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrCheckedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrCheckedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrFeesLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFeesLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property dteCheckInTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteCheckInTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property nbrEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property curRefundAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurRefundAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property chrRefundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrRefundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property lngzTicketIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzTicketId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property nbrStudentKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrStudentKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property dtmTxUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEvent1Row
            Get
                Return CType(Me.Rows(index),tblEvent1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblEvent1RowChanging As tblEvent1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblEvent1RowChanged As tblEvent1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblEvent1RowDeleting As tblEvent1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event tblEvent1RowDeleted As tblEvent1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddtblEvent1Row(ByVal row As tblEvent1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddtblEvent1Row(ByVal chrEventName As String, ByVal dtmEventDate As Date, ByVal nbrBarcode As String, ByVal chrLastName As String, ByVal chrFirstName As String, ByVal curAmountPaid As Decimal, ByVal chrPaymentStatus As String, ByVal dtmTxCreated As Date, ByVal chrCheckedIn As Boolean, ByVal chrFeesLevel As String, ByVal dteCheckInTime As Date, ByVal nbrEventID As Integer, ByVal curRefundAmount As Decimal, ByVal chrRefundCode As String, ByVal nbrStudentKey As Integer, ByVal dtmTxUpdated As Date) As tblEvent1Row
            Dim rowtblEvent1Row As tblEvent1Row = CType(Me.NewRow,tblEvent1Row)
            Dim columnValuesArray() As Object = New Object() {chrEventName, dtmEventDate, nbrBarcode, chrLastName, chrFirstName, curAmountPaid, chrPaymentStatus, dtmTxCreated, chrCheckedIn, chrFeesLevel, dteCheckInTime, nbrEventID, curRefundAmount, chrRefundCode, Nothing, nbrStudentKey, dtmTxUpdated}
            rowtblEvent1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEvent1Row)
            Return rowtblEvent1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEvent1DataTable = CType(MyBase.Clone,tblEvent1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEvent1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnchrEventName = MyBase.Columns("chrEventName")
            Me.columndtmEventDate = MyBase.Columns("dtmEventDate")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnchrEventName = New Global.System.Data.DataColumn("chrEventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventName)
            Me.columndtmEventDate = New Global.System.Data.DataColumn("dtmEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventDate)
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
            Me.columnchrEventName.MaxLength = 50
            Me.columnnbrBarcode.MaxLength = 50
            Me.columnchrLastName.MaxLength = 20
            Me.columnchrFirstName.MaxLength = 20
            Me.columnchrPaymentStatus.MaxLength = 50
            Me.columnchrFeesLevel.MaxLength = 50
            Me.columnchrRefundCode.MaxLength = 20
            Me.columnlngzTicketId.AutoIncrement = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewtblEvent1Row() As tblEvent1Row
            Return CType(Me.NewRow,tblEvent1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEvent1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEvent1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblEvent1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblEvent1RowChanged(Me, New tblEvent1RowChangeEvent(CType(e.Row,tblEvent1Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
