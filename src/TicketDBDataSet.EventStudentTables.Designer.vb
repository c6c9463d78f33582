Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEventDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzEventID As Global.System.Data.DataColumn
        
        Private columnchrEventName As Global.System.Data.DataColumn
        
        Private columnchrEventType As Global.System.Data.DataColumn
        
        Private columnstsPermissions As Global.System.Data.DataColumn
        
        Private columnchrLocation As Global.System.Data.DataColumn
        
        Private columndtmEventDate As Global.System.Data.DataColumn
        
        Private columndtmStartTime As Global.System.Data.DataColumn
        
        Private columndtmEndTime As Global.System.Data.DataColumn
        
        Private columnnbrRequiredStaffing As Global.System.Data.DataColumn
        
        Private columnchrSupervisorID As Global.System.Data.DataColumn
        
        Private columnchrDescription As Global.System.Data.DataColumn
        
        Private columnchrNotes As Global.System.Data.DataColumn
        
        Private columncurFees1 As Global.System.Data.DataColumn
        
        Private columncurFees2 As Global.System.Data.DataColumn
        
        Private columncurFees3 As Global.System.Data.DataColumn
        
        Private columnchrFeel1Label As Global.System.Data.DataColumn
        
        Private columnchrFees2Label As Global.System.Data.DataColumn
        
        Private columnchrFees3Label As Global.System.Data.DataColumn
        
        Private columnstsAsStuType As Global.System.Data.DataColumn
        
        Private columndtmEventCreated As Global.System.Data.DataColumn
        
        Private columndtmEventUpdated As Global.System.Data.DataColumn
        
        Private columnchrEventSts As Global.System.Data.DataColumn
        
        Private columnblnSpare1 As Global.System.Data.DataColumn
        
        Private columnblnSpare2 As Global.System.Data.DataColumn
        
        Public Event tblEventRowDeleted As tblEventRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEventRow(ByVal row As tblEventRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblEventRow( _
                    ByVal chrEventName As String,  _
                    ByVal chrEventType As String,  _
                    ByVal stsPermissions As Boolean,  _
                    ByVal chrLocation As String,  _
                    ByVal dtmEventDate As Date,  _
                    ByVal dtmStartTime As Date,  _
                    ByVal dtmEndTime As Date,  _
                    ByVal nbrRequiredStaffing As Short,  _
                    ByVal chrSupervisorID As String,  _
                    ByVal chrDescription As String,  _
                    ByVal chrNotes As String,  _
                    ByVal curFees1 As Decimal,  _
                    ByVal curFees2 As Decimal,  _
                    ByVal curFees3 As Decimal,  _
                    ByVal chrFeel1Label As String,  _
                    ByVal chrFees2Label As String,  _
                    ByVal chrFees3Label As String,  _
                    ByVal stsAsStuType As Boolean,  _
                    ByVal dtmEventCreated As Date,  _
                    ByVal dtmEventUpdated As Date,  _
                    ByVal chrEventSts As String,  _
                    ByVal blnSpare1 As Boolean,  _
                    ByVal blnSpare2 As Boolean) As tblEventRow
            Dim rowtblEventRow As tblEventRow = CType(Me.NewRow,tblEventRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chrEventName, chrEventType, stsPermissions, chrLocation, dtmEventDate, dtmStartTime, dtmEndTime, nbrRequiredStaffing, chrSupervisorID, chrDescription, chrNotes, curFees1, curFees2, curFees3, chrFeel1Label, chrFees2Label, chrFees3Label, stsAsStuType, dtmEventCreated, dtmEventUpdated, chrEventSts, blnSpare1, blnSpare2}
            rowtblEventRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEventRow)
            Return rowtblEventRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBylngzEventID(ByVal lngzEventID As Integer) As tblEventRow
            Return CType(Me.Rows.Find(New Object() {lngzEventID}),tblEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEventDataTable = CType(MyBase.Clone,tblEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEventDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlngzEventID = MyBase.Columns("lngzEventID")
            Me.columnchrEventName = MyBase.Columns("chrEventName")
            Me.columnchrEventType = MyBase.Columns("chrEventType")
            Me.columnstsPermissions = MyBase.Columns("stsPermissions")
            Me.columnchrLocation = MyBase.Columns("chrLocation")
            Me.columndtmEventDate = MyBase.Columns("dtmEventDate")
            Me.columndtmStartTime = MyBase.Columns("dtmStartTime")
            Me.columndtmEndTime = MyBase.Columns("dtmEndTime")
            Me.columnnbrRequiredStaffing = MyBase.Columns("nbrRequiredStaffing")
            Me.columnchrSupervisorID = MyBase.Columns("chrSupervisorID")
            Me.columnchrDescription = MyBase.Columns("chrDescription")
            Me.columnchrNotes = MyBase.Columns("chrNotes")
            Me.columncurFees1 = MyBase.Columns("curFees1")
            Me.columncurFees2 = MyBase.Columns("curFees2")
            Me.columncurFees3 = MyBase.Columns("curFees3")
            Me.columnchrFeel1Label = MyBase.Columns("chrFeel1Label")
            Me.columnchrFees2Label = MyBase.Columns("chrFees2Label")
            Me.columnchrFees3Label = MyBase.Columns("chrFees3Label")
            Me.columnstsAsStuType = MyBase.Columns("stsAsStuType")
            Me.columndtmEventCreated = MyBase.Columns("dtmEventCreated")
            Me.columndtmEventUpdated = MyBase.Columns("dtmEventUpdated")
            Me.columnchrEventSts = MyBase.Columns("chrEventSts")
            Me.columnblnSpare1 = MyBase.Columns("blnSpare1")
            Me.columnblnSpare2 = MyBase.Columns("blnSpare2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlngzEventID = New Global.System.Data.DataColumn("lngzEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzEventID)
            Me.columnchrEventName = New Global.System.Data.DataColumn("chrEventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventName)
            Me.columnchrEventType = New Global.System.Data.DataColumn("chrEventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventType)
            Me.columnstsPermissions = New Global.System.Data.DataColumn("stsPermissions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstsPermissions)
            Me.columnchrLocation = New Global.System.Data.DataColumn("chrLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrLocation)
            Me.columndtmEventDate = New Global.System.Data.DataColumn("dtmEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventDate)
            Me.columndtmStartTime = New Global.System.Data.DataColumn("dtmStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmStartTime)
            Me.columndtmEndTime = New Global.System.Data.DataColumn("dtmEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEndTime)
            Me.columnnbrRequiredStaffing = New Global.System.Data.DataColumn("nbrRequiredStaffing", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrRequiredStaffing)
            Me.columnchrSupervisorID = New Global.System.Data.DataColumn("chrSupervisorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrSupervisorID)
            Me.columnchrDescription = New Global.System.Data.DataColumn("chrDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrDescription)
            Me.columnchrNotes = New Global.System.Data.DataColumn("chrNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrNotes)
            Me.columncurFees1 = New Global.System.Data.DataColumn("curFees1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurFees1)
            Me.columncurFees2 = New Global.System.Data.DataColumn("curFees2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurFees2)
            Me.columncurFees3 = New Global.System.Data.DataColumn("curFees3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurFees3)
            Me.columnchrFeel1Label = New Global.System.Data.DataColumn("chrFeel1Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFeel1Label)
            Me.columnchrFees2Label = New Global.System.Data.DataColumn("chrFees2Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFees2Label)
            Me.columnchrFees3Label = New Global.System.Data.DataColumn("chrFees3Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFees3Label)
            Me.columnstsAsStuType = New Global.System.Data.DataColumn("stsAsStuType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstsAsStuType)
            Me.columndtmEventCreated = New Global.System.Data.DataColumn("dtmEventCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventCreated)
            Me.columndtmEventUpdated = New Global.System.Data.DataColumn("dtmEventUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmEventUpdated)
            Me.columnchrEventSts = New Global.System.Data.DataColumn("chrEventSts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrEventSts)
            Me.columnblnSpare1 = New Global.System.Data.DataColumn("blnSpare1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnSpare1)
            Me.columnblnSpare2 = New Global.System.Data.DataColumn("blnSpare2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnSpare2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlngzEventID}, true))
            Me.columnlngzEventID.AutoIncrement = true
            Me.columnlngzEventID.AllowDBNull = false
            Me.columnlngzEventID.Unique = true
            Me.columnchrEventName.MaxLength = 50
            Me.columnchrEventType.MaxLength = 50
            Me.columnchrLocation.MaxLength = 50
            Me.columnchrSupervisorID.MaxLength = 50
            Me.columnchrDescription.MaxLength = 536870910
            Me.columnchrNotes.MaxLength = 536870910
            Me.columnchrFeel1Label.MaxLength = 50
            Me.columnchrFees2Label.MaxLength = 50
            Me.columnchrFees3Label.MaxLength = 50
            Me.columnchrEventSts.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblEventRow() As tblEventRow
            Return CType(Me.NewRow,tblEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEventRowChanged(Me, New tblEventRowChangeEvent(CType(e.Row,tblEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEventRowChanging(Me, New tblEventRowChangeEvent(CType(e.Row,tblEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEventRowDeleted(Me, New tblEventRowChangeEvent(CType(e.Row,tblEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEventRowDeleting(Me, New tblEventRowChangeEvent(CType(e.Row,tblEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEventRow(ByVal row As tblEventRow)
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
            attribute2.FixedValue = "tblEventDataTable"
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
    Partial Public Class tblStudentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnlngzStuKey As Global.System.Data.DataColumn
        
        Private columnchrSchoolYear As Global.System.Data.DataColumn
        
        Private columnnbrBarcode As Global.System.Data.DataColumn
        
        Private columnchrFirstName As Global.System.Data.DataColumn
        
        Private columnchrLastName As Global.System.Data.DataColumn
        
        Private columnchrStudentType As Global.System.Data.DataColumn
        
        Private columnchrGrade As Global.System.Data.DataColumn
        
        Private columnchrPermission As Global.System.Data.DataColumn
        
        Private columnchrSpare As Global.System.Data.DataColumn
        
        Private columndtmStuCreated As Global.System.Data.DataColumn
        
        Private columndtmStuUpdated As Global.System.Data.DataColumn
        
        Private columnchrRecStatus As Global.System.Data.DataColumn
        
        Private columnolePicture As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblStudent"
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
        Public ReadOnly Property lngzStuKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzStuKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrSchoolYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrSchoolYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrBarcode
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
        Public ReadOnly Property chrStudentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrStudentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrGradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrGrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrPermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrPermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrSpareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrSpare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmStuCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmStuCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtmStuUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmStuUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chrRecStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrRecStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property olePictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnolePicture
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblStudentRow
            Get
                Return CType(Me.Rows(index),tblStudentRow)
            End Get
        End Property
        
        Public Event tblStudentRowChanging As tblStudentRowChangeEventHandler
        
        Public Event tblStudentRowChanged As tblStudentRowChangeEventHandler
        
        Public Event tblStudentRowDeleting As tblStudentRowChangeEventHandler
        
        Public Event tblStudentRowDeleted As tblStudentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblStudentRow(ByVal row As tblStudentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblStudentRow( _
                    ByVal chrSchoolYear As String,  _
                    ByVal nbrBarcode As String,  _
                    ByVal chrFirstName As String,  _
                    ByVal chrLastName As String,  _
                    ByVal chrStudentType As String,  _
                    ByVal chrGrade As String,  _
                    ByVal chrPermission As String,  _
                    ByVal chrSpare As String,  _
                    ByVal dtmStuCreated As Date,  _
                    ByVal dtmStuUpdated As Date,  _
                    ByVal chrRecStatus As String,  _
                    ByVal olePicture() As Byte) As tblStudentRow
            Dim rowtblStudentRow As tblStudentRow = CType(Me.NewRow,tblStudentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, chrSchoolYear, nbrBarcode, chrFirstName, chrLastName, chrStudentType, chrGrade, chrPermission, chrSpare, dtmStuCreated, dtmStuUpdated, chrRecStatus, olePicture}
            rowtblStudentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblStudentRow)
            Return rowtblStudentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBylngzStuKey(ByVal lngzStuKey As Integer) As tblStudentRow
            Return CType(Me.Rows.Find(New Object() {lngzStuKey}),tblStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblStudentDataTable = CType(MyBase.Clone,tblStudentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblStudentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlngzStuKey = MyBase.Columns("lngzStuKey")
            Me.columnchrSchoolYear = MyBase.Columns("chrSchoolYear")
            Me.columnnbrBarcode = MyBase.Columns("nbrBarcode")
            Me.columnchrFirstName = MyBase.Columns("chrFirstName")
            Me.columnchrLastName = MyBase.Columns("chrLastName")
            Me.columnchrStudentType = MyBase.Columns("chrStudentType")
            Me.columnchrGrade = MyBase.Columns("chrGrade")
            Me.columnchrPermission = MyBase.Columns("chrPermission")
            Me.columnchrSpare = MyBase.Columns("chrSpare")
            Me.columndtmStuCreated = MyBase.Columns("dtmStuCreated")
            Me.columndtmStuUpdated = MyBase.Columns("dtmStuUpdated")
            Me.columnchrRecStatus = MyBase.Columns("chrRecStatus")
            Me.columnolePicture = MyBase.Columns("olePicture")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlngzStuKey = New Global.System.Data.DataColumn("lngzStuKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlngzStuKey)
            Me.columnchrSchoolYear = New Global.System.Data.DataColumn("chrSchoolYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrSchoolYear)
            Me.columnnbrBarcode = New Global.System.Data.DataColumn("nbrBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrBarcode)
            Me.columnchrFirstName = New Global.System.Data.DataColumn("chrFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFirstName)
            Me.columnchrLastName = New Global.System.Data.DataColumn("chrLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrLastName)
            Me.columnchrStudentType = New Global.System.Data.DataColumn("chrStudentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrStudentType)
            Me.columnchrGrade = New Global.System.Data.DataColumn("chrGrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrGrade)
            Me.columnchrPermission = New Global.System.Data.DataColumn("chrPermission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrPermission)
            Me.columnchrSpare = New Global.System.Data.DataColumn("chrSpare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrSpare)
            Me.columndtmStuCreated = New Global.System.Data.DataColumn("dtmStuCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmStuCreated)
            Me.columndtmStuUpdated = New Global.System.Data.DataColumn("dtmStuUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtmStuUpdated)
            Me.columnchrRecStatus = New Global.System.Data.DataColumn("chrRecStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrRecStatus)
            Me.columnolePicture = New Global.System.Data.DataColumn("olePicture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnolePicture)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlngzStuKey}, true))
            Me.columnlngzStuKey.AutoIncrement = true
            Me.columnlngzStuKey.AllowDBNull = false
            Me.columnlngzStuKey.Unique = true
            Me.columnchrSchoolYear.MaxLength = 10
            Me.columnnbrBarcode.MaxLength = 50
            Me.columnchrFirstName.MaxLength = 20
            Me.columnchrLastName.MaxLength = 20
            Me.columnchrStudentType.MaxLength = 15
            Me.columnchrGrade.MaxLength = 10
            Me.columnchrPermission.MaxLength = 3
            Me.columnchrSpare.MaxLength = 50
            Me.columnchrRecStatus.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblStudentRow() As tblStudentRow
            Return CType(Me.NewRow,tblStudentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblStudentRow(builder)
        End Function
        
    End Class
    
End Class
