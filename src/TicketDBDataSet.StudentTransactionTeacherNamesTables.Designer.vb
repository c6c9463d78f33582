Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblStudentRowChangedEvent) Is Nothing) Then
                RaiseEvent tblStudentRowChanged(Me, New tblStudentRowChangeEvent(CType(e.Row,tblStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblStudentRowChangingEvent) Is Nothing) Then
                RaiseEvent tblStudentRowChanging(Me, New tblStudentRowChangeEvent(CType(e.Row,tblStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblStudentRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblStudentRowDeleted(Me, New tblStudentRowChangeEvent(CType(e.Row,tblStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblStudentRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblStudentRowDeleting(Me, New tblStudentRowChangeEvent(CType(e.Row,tblStudentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblStudentRow(ByVal row As tblStudentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TicketDBDataSet = New TicketDBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblStudentDataTable"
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
    Public Class tblTransactionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzTicketId As Global.System.Data.DataColumn
        
        Private columnnbrStudentKey As Global.System.Data.DataColumn
        
        Private columnnbrEventID As Global.System.Data.DataColumn
        
        Private columnchrItem As Global.System.Data.DataColumn
        
        Private columnchrFeesLevel As Global.System.Data.DataColumn
        
        Private columncurAmountPaid As Global.System.Data.DataColumn
        
        Private columnchrReceipt As Global.System.Data.DataColumn
        
        Private columnchrPaymentStatus As Global.System.Data.DataColumn
        
        Private columnchrCheckedIn As Global.System.Data.DataColumn
        
        Private columndteCheckInTime As Global.System.Data.DataColumn
        
        Private columncurRefundAmount As Global.System.Data.DataColumn
        
        Private columnchrRefundCode As Global.System.Data.DataColumn
        
        Private columndtmRefundDate As Global.System.Data.DataColumn
        
        Private columndtmTxCreated As Global.System.Data.DataColumn
        
        Private columndtmTxUpdated As Global.System.Data.DataColumn
        
        Private columnchrTxRecSts As Global.System.Data.DataColumn
        
        Private columnblnTxSpare1 As Global.System.Data.DataColumn
        
        Private columnblnTxSpare2 As Global.System.Data.DataColumn
        
        Private columnnbrItems As Global.System.Data.DataColumn
        
        Private columncurItemCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTransaction"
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
        Public ReadOnly Property nbrEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFeesLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFeesLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curAmountPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurAmountPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrPaymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrPaymentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrCheckedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrCheckedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dteCheckInTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndteCheckInTime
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
        Public ReadOnly Property dtmRefundDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmRefundDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTxCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmTxUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmTxUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrTxRecStsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrTxRecSts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blnTxSpare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnTxSpare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property blnTxSpare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnTxSpare2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrItems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property curItemCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurItemCost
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTransactionRow
            Get
                Return CType(Me.Rows(index),tblTransactionRow)
            End Get
        End Property
        
        Public Event tblTransactionRowChanging As tblTransactionRowChangeEventHandler
        
        Public Event tblTransactionRowChanged As tblTransactionRowChangeEventHandler
        
        Public Event tblTransactionRowDeleting As tblTransactionRowChangeEventHandler
        
        Public Event tblTransactionRowDeleted As tblTransactionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTransactionRow(ByVal row As tblTransactionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTransactionRow(ByVal parenttblStudentRowBytblStudenttblTransaction As tblStudentRow, ByVal _parenttblEventRowBy_37A81FB2_5396_4639_85BA_DB1D4185E78A_1 As tblEventRow, ByVal chrItem As String, ByVal chrFeesLevel As String, ByVal curAmountPaid As Decimal, ByVal chrReceipt As String, ByVal chrPaymentStatus As String, ByVal chrCheckedIn As Boolean, ByVal dteCheckInTime As Date, ByVal curRefundAmount As Decimal, ByVal chrRefundCode As String, ByVal dtmRefundDate As Date, ByVal dtmTxCreated As Date, ByVal dtmTxUpdated As Date, ByVal chrTxRecSts As String, ByVal blnTxSpare1 As Boolean, ByVal blnTxSpare2 As Boolean, ByVal nbrItems As Short, ByVal curItemCost As Decimal) As tblTransactionRow
            Dim rowtblTransactionRow As tblTransactionRow = CType(Me.NewRow,tblTransactionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parenttblStudentRowBytblStudenttblTransaction(0), _parenttblEventRowBy_37A81FB2_5396_4639_85BA_DB1D4185E78A_1(0), chrItem, chrFeesLevel, curAmountPaid, chrReceipt, chrPaymentStatus, chrCheckedIn, dteCheckInTime, curRefundAmount, chrRefundCode, dtmRefundDate, dtmTxCreated, dtmTxUpdated, chrTxRecSts, blnTxSpare1, blnTxSpare2, nbrItems, curItemCost}
            rowtblTransactionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransactionRow)
            Return rowtblTransactionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBylngzTicketId(ByVal lngzTicketId As Integer) As tblTransactionRow
            Return CType(Me.Rows.Find(New Object() {lngzTicketId}),tblTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransactionDataTable = CType(MyBase.Clone,tblTransactionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransactionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlngzTicketId = MyBase.Columns("lngzTicketId")
            Me.columnnbrStudentKey = MyBase.Columns("nbrStudentKey")
            Me.columnnbrEventID = MyBase.Columns("nbrEventID")
            Me.columnchrItem = MyBase.Columns("chrItem")
            Me.columnchrFeesLevel = MyBase.Columns("chrFeesLevel")
            Me.columncurAmountPaid = MyBase.Columns("curAmountPaid")
            Me.columnchrReceipt = MyBase.Columns("chrReceipt")
            Me.columnchrPaymentStatus = MyBase.Columns("chrPaymentStatus")
            Me.columnchrCheckedIn = MyBase.Columns("chrCheckedIn")
            Me.columndteCheckInTime = MyBase.Columns("dteCheckInTime")
            Me.columncurRefundAmount = MyBase.Columns("curRefundAmount")
            Me.columnchrRefundCode = MyBase.Columns("chrRefundCode")
            Me.columndtmRefundDate = MyBase.Columns("dtmRefundDate")
            Me.columndtmTxCreated = MyBase.Columns("dtmTxCreated")
            Me.columndtmTxUpdated = MyBase.Columns("dtmTxUpdated")
            Me.columnchrTxRecSts = MyBase.Columns("chrTxRecSts")
            Me.columnblnTxSpare1 = MyBase.Columns("blnTxSpare1")
            Me.columnblnTxSpare2 = MyBase.Columns("blnTxSpare2")
            Me.columnnbrItems = MyBase.Columns("nbrItems")
            Me.columncurItemCost = MyBase.Columns("curItemCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlngzTicketId = New Global.System.Data.DataColumn("lngzTicketId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzTicketId)
            Me.columnnbrStudentKey = New Global.System.Data.DataColumn("nbrStudentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrStudentKey)
            Me.columnnbrEventID = New Global.System.Data.DataColumn("nbrEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrEventID)
            Me.columnchrItem = New Global.System.Data.DataColumn("chrItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrItem)
            Me.columnchrFeesLevel = New Global.System.Data.DataColumn("chrFeesLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFeesLevel)
            Me.columncurAmountPaid = New Global.System.Data.DataColumn("curAmountPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurAmountPaid)
            Me.columnchrReceipt = New Global.System.Data.DataColumn("chrReceipt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrReceipt)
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
            Me.columnchrTxRecSts = New Global.System.Data.DataColumn("chrTxRecSts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrTxRecSts)
            Me.columnblnTxSpare1 = New Global.System.Data.DataColumn("blnTxSpare1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnTxSpare1)
            Me.columnblnTxSpare2 = New Global.System.Data.DataColumn("blnTxSpare2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnTxSpare2)
            Me.columnnbrItems = New Global.System.Data.DataColumn("nbrItems", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrItems)
            Me.columncurItemCost = New Global.System.Data.DataColumn("curItemCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurItemCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlngzTicketId}, true))
            Me.columnlngzTicketId.AutoIncrement = true
            Me.columnlngzTicketId.AllowDBNull = false
            Me.columnlngzTicketId.Unique = true
            Me.columnchrItem.MaxLength = 50
            Me.columnchrFeesLevel.MaxLength = 50
            Me.columnchrReceipt.MaxLength = 50
            Me.columnchrPaymentStatus.MaxLength = 50
            Me.columnchrRefundCode.MaxLength = 20
            Me.columnchrTxRecSts.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTransactionRow() As tblTransactionRow
            Return CType(Me.NewRow,tblTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransactionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTransactionRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTransactionRowChanged(Me, New tblTransactionRowChangeEvent(CType(e.Row,tblTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTransactionRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTransactionRowChanging(Me, New tblTransactionRowChangeEvent(CType(e.Row,tblTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTransactionRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTransactionRowDeleted(Me, New tblTransactionRowChangeEvent(CType(e.Row,tblTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTransactionRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTransactionRowDeleting(Me, New tblTransactionRowChangeEvent(CType(e.Row,tblTransactionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTransactionRow(ByVal row As tblTransactionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TicketDBDataSet = New TicketDBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblTransactionDataTable"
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
    Partial Public Class qryTeacherNamesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnName As Global.System.Data.DataColumn
        
        Public Event qryTeacherNamesRowChanging As qryTeacherNamesRowChangeEventHandler
        
        Public Event qryTeacherNamesRowChanged As qryTeacherNamesRowChangeEventHandler
        
        Public Event qryTeacherNamesRowDeleting As qryTeacherNamesRowChangeEventHandler
        
        Public Event qryTeacherNamesRowDeleted As qryTeacherNamesRowChangeEventHandler
        
    End Class
    
End Class
