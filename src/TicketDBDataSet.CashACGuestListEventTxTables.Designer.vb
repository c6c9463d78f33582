Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCashACDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "tblCashACDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class qryGuestListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnbrBarcode As Global.System.Data.DataColumn
        
        Private columnchrLastName As Global.System.Data.DataColumn
        
        Private columnchrFirstName As Global.System.Data.DataColumn
        
        Private columndteCheckInTime As Global.System.Data.DataColumn
        
        Private columnnbrEventID As Global.System.Data.DataColumn
        
        Private columnlngzTicketID As Global.System.Data.DataColumn
        
        Private columnnbrStudentKey As Global.System.Data.DataColumn
        
        Private columnchrSpare As Global.System.Data.DataColumn
        
        Private columnchrEventName As Global.System.Data.DataColumn
        
        Private columndtmEventDate As Global.System.Data.DataColumn
        
        Private columnchrFeesLevel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryGuestList"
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
        Public ReadOnly Property lngzTicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzTicketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrStudentKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrStudentKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrSpareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrSpare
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFeesLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFeesLevel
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryGuestListRow
            Get
                Return CType(Me.Rows(index),qryGuestListRow)
            End Get
        End Property
        
        Public Event qryGuestListRowChanging As qryGuestListRowChangeEventHandler
        
        Public Event qryGuestListRowChanged As qryGuestListRowChangeEventHandler
        
        Public Event qryGuestListRowDeleting As qryGuestListRowChangeEventHandler
        
        Public Event qryGuestListRowDeleted As qryGuestListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryGuestListRow(ByVal row As qryGuestListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryGuestListRow( _
                    ByVal nbrBarcode As String,  _
                    ByVal chrLastName As String,  _
                    ByVal chrFirstName As String,  _
                    ByVal dteCheckInTime As Date,  _
                    ByVal nbrEventID As Integer,  _
                    ByVal nbrStudentKey As Integer,  _
                    ByVal chrSpare As String,  _
                    ByVal chrEventName As String,  _
                    ByVal dtmEventDate As Date,  _
                    ByVal chrFeesLevel As String) As qryGuestListRow
            Dim rowqryGuestListRow As qryGuestListRow = CType(Me.NewRow,qryGuestListRow)
            Dim columnValuesArray() As Object = New Object() {nbrBarcode, chrLastName, chrFirstName, dteCheckInTime, nbrEventID, Nothing, nbrStudentKey, chrSpare, chrEventName, dtmEventDate, chrFeesLevel}
            rowqryGuestListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryGuestListRow)
            Return rowqryGuestListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryGuestListDataTable = CType(MyBase.Clone,qryGuestListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryGuestListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnbrBarcode = MyBase.Columns("nbrBarcode")
            Me.columnchrLastName = MyBase.Columns("chrLastName")
            Me.columnchrFirstName = MyBase.Columns("chrFirstName")
            Me.columndteCheckInTime = MyBase.Columns("dteCheckInTime")
            Me.columnnbrEventID = MyBase.Columns("nbrEventID")
            Me.columnlngzTicketID = MyBase.Columns("lngzTicketID")
            Me.columnnbrStudentKey = MyBase.Columns("nbrStudentKey")
            Me.columnchrSpare = MyBase.Columns("chrSpare")
            Me.columnchrEventName = MyBase.Columns("chrEventName")
            Me.columndtmEventDate = MyBase.Columns("dtmEventDate")
            Me.columnchrFeesLevel = MyBase.Columns("chrFeesLevel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnbrBarcode = New Global.System.Data.DataColumn("nbrBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrBarcode)
            Me.columnchrLastName = New Global.System.Data.DataColumn("chrLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrLastName)
            Me.columnchrFirstName = New Global.System.Data.DataColumn("chrFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFirstName)
            Me.columndteCheckInTime = New Global.System.Data.DataColumn("dteCheckInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteCheckInTime)
            Me.columnnbrEventID = New Global.System.Data.DataColumn("nbrEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrEventID)
            Me.columnlngzTicketID = New Global.System.Data.DataColumn("lngzTicketID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzTicketID)
            Me.columnnbrStudentKey = New Global.System.Data.DataColumn("nbrStudentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrStudentKey)
            Me.columnchrSpare = New Global.System.Data.DataColumn("chrSpare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrSpare)
            Me.columnchrEventName = New Global.System.Data.DataColumn("chrEventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventName)
            Me.columndtmEventDate = New Global.System.Data.DataColumn("dtmEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventDate)
            Me.columnchrFeesLevel = New Global.System.Data.DataColumn("chrFeesLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFeesLevel)
            Me.columnnbrBarcode.MaxLength = 50
            Me.columnchrLastName.MaxLength = 20
            Me.columnchrFirstName.MaxLength = 20
            Me.columnlngzTicketID.AutoIncrement = true
            Me.columnchrSpare.MaxLength = 50
            Me.columnchrEventName.MaxLength = 50
            Me.columnchrFeesLevel.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryGuestListRow() As qryGuestListRow
            Return CType(Me.NewRow,qryGuestListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryGuestListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryGuestListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryGuestListRowChangedEvent) Is Nothing) Then
                RaiseEvent qryGuestListRowChanged(Me, New qryGuestListRowChangeEvent(CType(e.Row,qryGuestListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryGuestListRowChangingEvent) Is Nothing) Then
                RaiseEvent qryGuestListRowChanging(Me, New qryGuestListRowChangeEvent(CType(e.Row,qryGuestListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryGuestListRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryGuestListRowDeleted(Me, New qryGuestListRowChangeEvent(CType(e.Row,qryGuestListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryGuestListRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryGuestListRowDeleting(Me, New qryGuestListRowChangeEvent(CType(e.Row,qryGuestListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryGuestListRow(ByVal row As qryGuestListRow)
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
            attribute2.FixedValue = "qryGuestListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblEventTxDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzTicketId As Global.System.Data.DataColumn
        
        Private columnnbrStudentKey As Global.System.Data.DataColumn
        
        Private columnnbrEventID As Global.System.Data.DataColumn
        
        Private columncurAmountPaid As Global.System.Data.DataColumn
        
        Private columnchrPaymentStatus As Global.System.Data.DataColumn
        
        Private columnchrCheckedIn As Global.System.Data.DataColumn
        
        Private columndteCheckInTime As Global.System.Data.DataColumn
        
        Private columncurRefundAmount As Global.System.Data.DataColumn
        
        Private columnchrRefundCode As Global.System.Data.DataColumn
        
        Private columndtmRefundDate As Global.System.Data.DataColumn
        
        Private columndtmTxCreated As Global.System.Data.DataColumn
        
        Private columndtmTxUpdated As Global.System.Data.DataColumn
        
        Private columnchrEventName As Global.System.Data.DataColumn
        
        Private columndtmEventDate As Global.System.Data.DataColumn
        
        Private columnlngzStuKey As Global.System.Data.DataColumn
        
        Private columnchrFirstName As Global.System.Data.DataColumn
        
        Private columnchrLastName As Global.System.Data.DataColumn
        
        Private columnnbrBarcode As Global.System.Data.DataColumn
        
        Private columnchrStudentType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEventTx"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lngzStuKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzStuKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrStudentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrStudentType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEventTxRow
            Get
                Return CType(Me.Rows(index),tblEventTxRow)
            End Get
        End Property
        
        Public Event tblEventTxRowChanging As tblEventTxRowChangeEventHandler
        
        Public Event tblEventTxRowChanged As tblEventTxRowChangeEventHandler
        
        Public Event tblEventTxRowDeleting As tblEventTxRowChangeEventHandler
        
        Public Event tblEventTxRowDeleted As tblEventTxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEventTxRow(ByVal row As tblEventTxRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
