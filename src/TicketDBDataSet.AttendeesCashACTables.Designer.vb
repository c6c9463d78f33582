Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryAttendeesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryAttendeesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryAttendeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryAttendeesRowChanged(Me, New qryAttendeesRowChangeEvent(CType(e.Row,qryAttendeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryAttendeesRowChanging(Me, New qryAttendeesRowChangeEvent(CType(e.Row,qryAttendeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryAttendeesRowDeleted(Me, New qryAttendeesRowChangeEvent(CType(e.Row,qryAttendeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryAttendeesRowDeleting(Me, New qryAttendeesRowChangeEvent(CType(e.Row,qryAttendeesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryAttendeesRow(ByVal row As qryAttendeesRow)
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
            attribute2.FixedValue = "qryAttendeesDataTable"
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
    Partial Public Class tblCashACDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCashKey As Global.System.Data.DataColumn
        
        Private columnCashEventID As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnCashDate As Global.System.Data.DataColumn
        
        Private _column_50Bills As Global.System.Data.DataColumn
        
        Private _column_20Bills As Global.System.Data.DataColumn
        
        Private _column_10Bills As Global.System.Data.DataColumn
        
        Private _column_5Bills As Global.System.Data.DataColumn
        
        Private _column_2Bills As Global.System.Data.DataColumn
        
        Private _column_1Bills As Global.System.Data.DataColumn
        
        Private _column_1Coins As Global.System.Data.DataColumn
        
        Private column50Cents As Global.System.Data.DataColumn
        
        Private column25Cents As Global.System.Data.DataColumn
        
        Private column10Cents As Global.System.Data.DataColumn
        
        Private column5Cents As Global.System.Data.DataColumn
        
        Private column1Cents As Global.System.Data.DataColumn
        
        Private columnChecksNumber As Global.System.Data.DataColumn
        
        Private columnChecksValue As Global.System.Data.DataColumn
        
        Private columnCashTotal As Global.System.Data.DataColumn
        
        Private columnCashUserName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCashAC"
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
        Public ReadOnly Property CashKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __50BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_50Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __20BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_20Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __10BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_10Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __5BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_5Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __2BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_2Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __1BillsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_1Bills
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __1CoinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_1Coins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _50CentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column50Cents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _25CentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column25Cents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _10CentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10Cents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _5CentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5Cents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _1CentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1Cents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChecksNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecksNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChecksValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecksValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashUserName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCashACRow
            Get
                Return CType(Me.Rows(index),tblCashACRow)
            End Get
        End Property
        
        Public Event tblCashACRowChanging As tblCashACRowChangeEventHandler
        
        Public Event tblCashACRowChanged As tblCashACRowChangeEventHandler
        
        Public Event tblCashACRowDeleting As tblCashACRowChangeEventHandler
        
        Public Event tblCashACRowDeleted As tblCashACRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCashACRow(ByVal row As tblCashACRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCashACRow( _
                    ByVal CashEventID As Integer,  _
                    ByVal EventName As String,  _
                    ByVal CashDate As Date,  _
                    ByVal __50Bills As Short,  _
                    ByVal __20Bills As Integer,  _
                    ByVal __10Bills As Integer,  _
                    ByVal __5Bills As Integer,  _
                    ByVal __2Bills As Integer,  _
                    ByVal __1Bills As Integer,  _
                    ByVal __1Coins As Integer,  _
                    ByVal _50Cents As Integer,  _
                    ByVal _25Cents As Integer,  _
                    ByVal _10Cents As Integer,  _
                    ByVal _5Cents As Integer,  _
                    ByVal _1Cents As Integer,  _
                    ByVal ChecksNumber As Integer,  _
                    ByVal ChecksValue As Decimal,  _
                    ByVal CashTotal As Decimal,  _
                    ByVal CashUserName As String) As tblCashACRow
            Dim rowtblCashACRow As tblCashACRow = CType(Me.NewRow,tblCashACRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CashEventID, EventName, CashDate, __50Bills, __20Bills, __10Bills, __5Bills, __2Bills, __1Bills, __1Coins, _50Cents, _25Cents, _10Cents, _5Cents, _1Cents, ChecksNumber, ChecksValue, CashTotal, CashUserName}
            rowtblCashACRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCashACRow)
            Return rowtblCashACRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCashKey(ByVal CashKey As Integer) As tblCashACRow
            Return CType(Me.Rows.Find(New Object() {CashKey}),tblCashACRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCashACDataTable = CType(MyBase.Clone,tblCashACDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCashACDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCashKey = MyBase.Columns("CashKey")
            Me.columnCashEventID = MyBase.Columns("CashEventID")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnCashDate = MyBase.Columns("CashDate")
            Me._column_50Bills = MyBase.Columns("$50Bills")
            Me._column_20Bills = MyBase.Columns("$20Bills")
            Me._column_10Bills = MyBase.Columns("$10Bills")
            Me._column_5Bills = MyBase.Columns("$5Bills")
            Me._column_2Bills = MyBase.Columns("$2Bills")
            Me._column_1Bills = MyBase.Columns("$1Bills")
            Me._column_1Coins = MyBase.Columns("$1Coins")
            Me.column50Cents = MyBase.Columns("50Cents")
            Me.column25Cents = MyBase.Columns("25Cents")
            Me.column10Cents = MyBase.Columns("10Cents")
            Me.column5Cents = MyBase.Columns("5Cents")
            Me.column1Cents = MyBase.Columns("1Cents")
            Me.columnChecksNumber = MyBase.Columns("ChecksNumber")
            Me.columnChecksValue = MyBase.Columns("ChecksValue")
            Me.columnCashTotal = MyBase.Columns("CashTotal")
            Me.columnCashUserName = MyBase.Columns("CashUserName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCashKey = New Global.System.Data.DataColumn("CashKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashKey)
            Me.columnCashEventID = New Global.System.Data.DataColumn("CashEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashEventID)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnCashDate = New Global.System.Data.DataColumn("CashDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashDate)
            Me._column_50Bills = New Global.System.Data.DataColumn("$50Bills", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column_50Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__50Bills")
            Me._column_50Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__50BillsColumn")
            Me._column_50Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_50Bills")
            Me._column_50Bills.ExtendedProperties.Add("Generator_UserColumnName", "$50Bills")
            MyBase.Columns.Add(Me._column_50Bills)
            Me._column_20Bills = New Global.System.Data.DataColumn("$20Bills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_20Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__20Bills")
            Me._column_20Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__20BillsColumn")
            Me._column_20Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_20Bills")
            Me._column_20Bills.ExtendedProperties.Add("Generator_UserColumnName", "$20Bills")
            MyBase.Columns.Add(Me._column_20Bills)
            Me._column_10Bills = New Global.System.Data.DataColumn("$10Bills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_10Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__10Bills")
            Me._column_10Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__10BillsColumn")
            Me._column_10Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_10Bills")
            Me._column_10Bills.ExtendedProperties.Add("Generator_UserColumnName", "$10Bills")
            MyBase.Columns.Add(Me._column_10Bills)
            Me._column_5Bills = New Global.System.Data.DataColumn("$5Bills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_5Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__5Bills")
            Me._column_5Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__5BillsColumn")
            Me._column_5Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_5Bills")
            Me._column_5Bills.ExtendedProperties.Add("Generator_UserColumnName", "$5Bills")
            MyBase.Columns.Add(Me._column_5Bills)
            Me._column_2Bills = New Global.System.Data.DataColumn("$2Bills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_2Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__2Bills")
            Me._column_2Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__2BillsColumn")
            Me._column_2Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_2Bills")
            Me._column_2Bills.ExtendedProperties.Add("Generator_UserColumnName", "$2Bills")
            MyBase.Columns.Add(Me._column_2Bills)
            Me._column_1Bills = New Global.System.Data.DataColumn("$1Bills", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_1Bills.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__1Bills")
            Me._column_1Bills.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__1BillsColumn")
            Me._column_1Bills.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_1Bills")
            Me._column_1Bills.ExtendedProperties.Add("Generator_UserColumnName", "$1Bills")
            MyBase.Columns.Add(Me._column_1Bills)
            Me._column_1Coins = New Global.System.Data.DataColumn("$1Coins", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column_1Coins.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "__1Coins")
            Me._column_1Coins.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "__1CoinsColumn")
            Me._column_1Coins.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_1Coins")
            Me._column_1Coins.ExtendedProperties.Add("Generator_UserColumnName", "$1Coins")
            MyBase.Columns.Add(Me._column_1Coins)
            Me.column50Cents = New Global.System.Data.DataColumn("50Cents", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column50Cents.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_50Cents")
            Me.column50Cents.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_50CentsColumn")
            Me.column50Cents.ExtendedProperties.Add("Generator_UserColumnName", "50Cents")
            MyBase.Columns.Add(Me.column50Cents)
            Me.column25Cents = New Global.System.Data.DataColumn("25Cents", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column25Cents.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_25Cents")
            Me.column25Cents.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_25CentsColumn")
            Me.column25Cents.ExtendedProperties.Add("Generator_UserColumnName", "25Cents")
            MyBase.Columns.Add(Me.column25Cents)
            Me.column10Cents = New Global.System.Data.DataColumn("10Cents", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Cents.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_10Cents")
            Me.column10Cents.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_10CentsColumn")
            Me.column10Cents.ExtendedProperties.Add("Generator_UserColumnName", "10Cents")
            MyBase.Columns.Add(Me.column10Cents)
            Me.column5Cents = New Global.System.Data.DataColumn("5Cents", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Cents.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_5Cents")
            Me.column5Cents.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_5CentsColumn")
            Me.column5Cents.ExtendedProperties.Add("Generator_UserColumnName", "5Cents")
            MyBase.Columns.Add(Me.column5Cents)
            Me.column1Cents = New Global.System.Data.DataColumn("1Cents", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Cents.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_1Cents")
            Me.column1Cents.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_1CentsColumn")
            Me.column1Cents.ExtendedProperties.Add("Generator_UserColumnName", "1Cents")
            MyBase.Columns.Add(Me.column1Cents)
            Me.columnChecksNumber = New Global.System.Data.DataColumn("ChecksNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecksNumber)
            Me.columnChecksValue = New Global.System.Data.DataColumn("ChecksValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecksValue)
            Me.columnCashTotal = New Global.System.Data.DataColumn("CashTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashTotal)
            Me.columnCashUserName = New Global.System.Data.DataColumn("CashUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashUserName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCashKey}, true))
            Me.columnCashKey.AutoIncrement = true
            Me.columnCashKey.AllowDBNull = false
            Me.columnCashKey.Unique = true
            Me.columnEventName.MaxLength = 50
            Me.columnCashUserName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCashACRow() As tblCashACRow
            Return CType(Me.NewRow,tblCashACRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCashACRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCashACRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCashACRowChanged(Me, New tblCashACRowChangeEvent(CType(e.Row,tblCashACRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCashACRowChanging(Me, New tblCashACRowChangeEvent(CType(e.Row,tblCashACRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCashACRowDeleted(Me, New tblCashACRowChangeEvent(CType(e.Row,tblCashACRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCashACRowDeleting(Me, New tblCashACRowChangeEvent(CType(e.Row,tblCashACRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCashACRow(ByVal row As tblCashACRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
