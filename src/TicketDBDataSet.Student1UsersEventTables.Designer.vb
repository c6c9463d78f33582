Partial Public Class TicketDBDataSet
    Inherits DataSet

    Partial Public Class tblStudent1DataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Makes NewRow return tblStudent1Row instances, so casts to the typed row hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblStudent1Row(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblStudent1Row)
        End Function

        ''' <summary>
        ''' The base handlers run before the typed event. The typed args are created only when
        ''' something is subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblStudent1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblStudent1RowChanged(Me, New tblStudent1RowChangeEvent(CType(e.Row, tblStudent1Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblStudent1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblStudent1RowChanging(Me, New tblStudent1RowChangeEvent(CType(e.Row, tblStudent1Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The row is already Deleted here, so handlers must read its values through
        ''' DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblStudent1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblStudent1RowDeleted(Me, New tblStudent1RowChangeEvent(CType(e.Row, tblStudent1Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblStudent1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblStudent1RowDeleting(Me, New tblStudent1RowChangeEvent(CType(e.Row, tblStudent1Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright, so no Deleted row is left behind for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblStudent1Row(ByVal row As tblStudent1Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the same XML schema shape as the users table, naming tblStudent1DataTable as
        ''' the fixed table type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TicketDBDataSet = New TicketDBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblStudent1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblUsersDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields stay Nothing until InitClass or InitVars sets them. Nothing may read
        ''' them earlier.
        ''' </summary>
        Private columnchrUserName As DataColumn

        Private columnchrPassword As DataColumn

        Private columnblnAdmin As DataColumn

        Private columnchrStatus As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblUsers"
            ' BeginInit and EndInit bracket InitClass, so the columns and the primary key are
            ' set up as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table
            ' differs from its DataSet, so in every other case this table keeps following the
            ' DataSet it later joins. The source table must belong to a DataSet, or reading
            ' table.DataSet.CaseSensitive throws NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name, so two CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the columns from the serialized data. InitVars
            ' then binds the typed fields to them; without it, every column property would
            ' return Nothing.
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrUserNameColumn() As DataColumn
            Get
                Return Me.columnchrUserName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrPasswordColumn() As DataColumn
            Get
                Return Me.columnchrPassword
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property blnAdminColumn() As DataColumn
            Get
                Return Me.columnblnAdmin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrStatusColumn() As DataColumn
            Get
                Return Me.columnchrStatus
            End Get
        End Property

        ''' <summary>
        ''' Count only mirrors Rows.Count. Browsable(False) keeps it out of the designer
        ''' property grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException. The cast holds
        ''' because every row is created as tblUsersRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUsersRow
            Get
                Return CType(Me.Rows(index), tblUsersRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the OnRow overrides below, each after the matching base
        ''' handler, and only when a handler is attached.
        ''' </summary>
        Public Event tblUsersRowChanging As tblUsersRowChangeEventHandler

        Public Event tblUsersRowChanged As tblUsersRowChangeEventHandler

        Public Event tblUsersRowDeleting As tblUsersRowChangeEventHandler

        Public Event tblUsersRowDeleted As tblUsersRowChangeEventHandler

        ''' <summary>
        ''' Constraints are checked here. A duplicate or null user name raises an exception, and
        ''' the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblUsersRow(ByVal row As tblUsersRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblUsersRow(ByVal chrUserName As String, ByVal chrPassword As String, ByVal blnAdmin As Boolean, ByVal chrStatus As String) As tblUsersRow
            Dim rowtblUsersRow As tblUsersRow = CType(Me.NewRow, tblUsersRow)
            ' Values are assigned by position, so their order must match the order InitClass
            ' adds the columns: user name, password, admin flag, status. The unique key is
            ' checked at Rows.Add on the next line. A duplicate user name fails there, and the
            ' row stays detached.
            rowtblUsersRow.ItemArray = New Object() {chrUserName, chrPassword, blnAdmin, chrStatus}
            Me.Rows.Add(rowtblUsersRow)
            Return rowtblUsersRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBychrUserName(ByVal chrUserName As String) As tblUsersRow
            ' Returns Nothing when no row has this user name. The match follows the table's
            ' case-sensitivity setting.
            Return CType(Me.Rows.Find(New Object() {chrUserName}), tblUsersRow)
        End Function

        ''' <summary>
        ''' The rows are enumerated as stored, so For Each over the table can use tblUsersRow as
        ''' its loop type. Adding or removing rows during the loop makes the enumerator throw
        ''' InvalidOperationException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and then copies the
            ' columns into it. The copy's column fields must be rebound to its own columns, or
            ' the typed column properties would not point at columns of the clone.
            Dim cln As tblUsersDataTable = CType(MyBase.Clone, tblUsersDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy get their new table from here; returning the typed class is what
            ' lets the CType in Clone succeed.
            Return New tblUsersDataTable
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these strings must match the names InitClass
            ' uses. A name with no matching column leaves its field Nothing without raising
            ' any error.
            Me.columnchrUserName = Me.Columns("chrUserName")
            Me.columnchrPassword = Me.Columns("chrPassword")
            Me.columnblnAdmin = Me.Columns("blnAdmin")
            Me.columnchrStatus = Me.Columns("chrStatus")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnchrUserName = New DataColumn("chrUserName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrUserName)
            Me.columnchrPassword = New DataColumn("chrPassword", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrPassword)
            Me.columnblnAdmin = New DataColumn("blnAdmin", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnblnAdmin)
            Me.columnchrStatus = New DataColumn("chrStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchrStatus)
            ' The final True makes chrUserName the primary key, which Rows.Find in
            ' FindBychrUserName needs. Adding a second row with the same user name raises
            ' ConstraintException. Unless CaseSensitive is set on this table or its DataSet,
            ' names that differ only in case count as the same name.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnchrUserName}, True))
            ' A row with a null user name is rejected when it is added to the table.
            Me.columnchrUserName.AllowDBNull = False
            Me.columnchrUserName.Unique = True
            ' Assigning a string longer than 50 characters to any of these three columns
            ' raises ArgumentException. blnAdmin has no length limit.
            Me.columnchrUserName.MaxLength = 50
            Me.columnchrPassword.MaxLength = 50
            Me.columnchrStatus.MaxLength = 50
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblUsersRow() As tblUsersRow
            Return CType(Me.NewRow, tblUsersRow)
        End Function

        ''' <summary>
        ''' Lets NewRow build tblUsersRow instances. The CType casts in NewtblUsersRow and
        ''' AddtblUsersRow depend on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblUsersRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use when it creates typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblUsersRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so untyped RowChanged handlers see the change before the
        ''' typed event fires. The typed event args are built only when a handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblUsersRowChangedEvent) Is Nothing) Then
                RaiseEvent tblUsersRowChanged(Me, New tblUsersRowChangeEvent(CType(e.Row, tblUsersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' RowChanging handlers run before the new values are stored. An exception thrown from
        ''' one propagates to the code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblUsersRowChangingEvent) Is Nothing) Then
                RaiseEvent tblUsersRowChanging(Me, New tblUsersRowChangeEvent(CType(e.Row, tblUsersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state. Handlers can read its values
        ''' only through DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblUsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblUsersRowDeleted(Me, New tblUsersRowChangeEvent(CType(e.Row, tblUsersRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblUsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblUsersRowDeleting(Me, New tblUsersRowChangeEvent(CType(e.Row, tblUsersRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted. It therefore
        ''' leaves no pending delete for a later database update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblUsersRow(ByVal row As tblUsersRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Called through XmlSchemaProviderAttribute when the table is XML-serialized. It adds
        ''' the whole dataset schema to xs and describes the table as optional inline schema
        ''' elements followed by a diffgram.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new TicketDBDataSet is created on every call, only to supply its schema and
            ' namespace.
            Dim ds As TicketDBDataSet = New TicketDBDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so any number of schema
            ' elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required. MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the dataset's own namespace, so the
            ' serialized form has to carry that exact value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed type name ties the serialized element to this typed table class.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblUsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class tblEventDataTable
        Inherits DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblEvent"
            ' The columns are created inside BeginInit and EndInit, so the whole column set is
            ' applied as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Same rule as the users table: settings are copied only where they differ from
            ' the DataSet, and the source table must belong to a DataSet.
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Rebinds the column fields after deserialization. Without this call, the column
            ' properties return Nothing.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lngzEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlngzEventID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrEventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrEventName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrEventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrEventType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property stsPermissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstsPermissions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrLocation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtmEventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEventDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtmStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmStartTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtmEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEndTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nbrRequiredStaffingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrRequiredStaffing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrSupervisorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrSupervisorID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property curFees1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncurFees1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property curFees2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncurFees2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property curFees3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncurFees3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrFeel1LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFeel1Label
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrFees2LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFees2Label
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrFees3LabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFees3Label
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property stsAsStuTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstsAsStuType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtmEventCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEventCreated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dtmEventUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtmEventUpdated
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chrEventStsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrEventSts
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property blnSpare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnSpare1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property blnSpare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnblnSpare2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEventRow
            Get
                Return CType(Me.Rows(index), tblEventRow)
            End Get
        End Property

        Public Event tblEventRowChanging As tblEventRowChangeEventHandler

        Public Event tblEventRowChanged As tblEventRowChangeEventHandler

        Public Event tblEventRowDeleting As tblEventRowChangeEventHandler

    End Class
End Class
