'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TicketDBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblTeacher As tblTeacherDataTable
    
    Private tabletblUserLog As tblUserLogDataTable
    
    Private tabletblValues As tblValuesDataTable
    
    Private tabletblStudent1 As tblStudent1DataTable
    
    Private tabletblUsers As tblUsersDataTable
    
    Private tabletblEvent As tblEventDataTable
    
    Private tabletblStudent As tblStudentDataTable
    
    Private tabletblTransaction As tblTransactionDataTable
    
    Private tableqryTeacherNames As qryTeacherNamesDataTable
    
    Private tabletblChaperone As tblChaperoneDataTable
    
    Private tabletblHelp As tblHelpDataTable
    
    Private tableqryAttendees As qryAttendeesDataTable
    
    Private tabletblCashAC As tblCashACDataTable
    
    Private tableqryGuestList As qryGuestListDataTable
    
    Private tabletblEventTx As tblEventTxDataTable
    
    Private tabletblEvent1 As tblEvent1DataTable
    
    Private _relation_37A81FB2_5396_4639_85BA_DB1D4185E78A_1 As Global.System.Data.DataRelation
    
    Private relationtblStudenttblTransaction As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblTeacher")) Is Nothing) Then
                MyBase.Tables.Add(New tblTeacherDataTable(ds.Tables("tblTeacher")))
            End If
            If (Not (ds.Tables("tblUserLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserLogDataTable(ds.Tables("tblUserLog")))
            End If
            If (Not (ds.Tables("tblValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblValuesDataTable(ds.Tables("tblValues")))
            End If
            If (Not (ds.Tables("tblStudent1")) Is Nothing) Then
                MyBase.Tables.Add(New tblStudent1DataTable(ds.Tables("tblStudent1")))
            End If
            If (Not (ds.Tables("tblUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblUsersDataTable(ds.Tables("tblUsers")))
            End If
            If (Not (ds.Tables("tblEvent")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventDataTable(ds.Tables("tblEvent")))
            End If
            If (Not (ds.Tables("tblStudent")) Is Nothing) Then
                MyBase.Tables.Add(New tblStudentDataTable(ds.Tables("tblStudent")))
            End If
            If (Not (ds.Tables("tblTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionDataTable(ds.Tables("tblTransaction")))
            End If
            If (Not (ds.Tables("qryTeacherNames")) Is Nothing) Then
                MyBase.Tables.Add(New qryTeacherNamesDataTable(ds.Tables("qryTeacherNames")))
            End If
            If (Not (ds.Tables("tblChaperone")) Is Nothing) Then
                MyBase.Tables.Add(New tblChaperoneDataTable(ds.Tables("tblChaperone")))
            End If
            If (Not (ds.Tables("tblHelp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHelpDataTable(ds.Tables("tblHelp")))
            End If
            If (Not (ds.Tables("qryAttendees")) Is Nothing) Then
                MyBase.Tables.Add(New qryAttendeesDataTable(ds.Tables("qryAttendees")))
            End If
            If (Not (ds.Tables("tblCashAC")) Is Nothing) Then
                MyBase.Tables.Add(New tblCashACDataTable(ds.Tables("tblCashAC")))
            End If
            If (Not (ds.Tables("qryGuestList")) Is Nothing) Then
                MyBase.Tables.Add(New qryGuestListDataTable(ds.Tables("qryGuestList")))
            End If
            If (Not (ds.Tables("tblEventTx")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventTxDataTable(ds.Tables("tblEventTx")))
            End If
            If (Not (ds.Tables("tblEvent1")) Is Nothing) Then
                MyBase.Tables.Add(New tblEvent1DataTable(ds.Tables("tblEvent1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTeacher() As tblTeacherDataTable
        Get
            Return Me.tabletblTeacher
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblUserLog() As tblUserLogDataTable
        Get
            Return Me.tabletblUserLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblValues() As tblValuesDataTable
        Get
            Return Me.tabletblValues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblStudent1() As tblStudent1DataTable
        Get
            Return Me.tabletblStudent1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblUsers() As tblUsersDataTable
        Get
            Return Me.tabletblUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEvent() As tblEventDataTable
        Get
            Return Me.tabletblEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblStudent() As tblStudentDataTable
        Get
            Return Me.tabletblStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransaction() As tblTransactionDataTable
        Get
            Return Me.tabletblTransaction
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryTeacherNames() As qryTeacherNamesDataTable
        Get
            Return Me.tableqryTeacherNames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblChaperone() As tblChaperoneDataTable
        Get
            Return Me.tabletblChaperone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHelp() As tblHelpDataTable
        Get
            Return Me.tabletblHelp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryAttendees() As qryAttendeesDataTable
        Get
            Return Me.tableqryAttendees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCashAC() As tblCashACDataTable
        Get
            Return Me.tabletblCashAC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryGuestList() As qryGuestListDataTable
        Get
            Return Me.tableqryGuestList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEventTx() As tblEventTxDataTable
        Get
            Return Me.tabletblEventTx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEvent1() As tblEvent1DataTable
        Get
            Return Me.tabletblEvent1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TicketDBDataSet = CType(MyBase.Clone,TicketDBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblTeacher")) Is Nothing) Then
                MyBase.Tables.Add(New tblTeacherDataTable(ds.Tables("tblTeacher")))
            End If
            If (Not (ds.Tables("tblUserLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserLogDataTable(ds.Tables("tblUserLog")))
            End If
            If (Not (ds.Tables("tblValues")) Is Nothing) Then
                MyBase.Tables.Add(New tblValuesDataTable(ds.Tables("tblValues")))
            End If
            If (Not (ds.Tables("tblStudent1")) Is Nothing) Then
                MyBase.Tables.Add(New tblStudent1DataTable(ds.Tables("tblStudent1")))
            End If
            If (Not (ds.Tables("tblUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblUsersDataTable(ds.Tables("tblUsers")))
            End If
            If (Not (ds.Tables("tblEvent")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventDataTable(ds.Tables("tblEvent")))
            End If
            If (Not (ds.Tables("tblStudent")) Is Nothing) Then
                MyBase.Tables.Add(New tblStudentDataTable(ds.Tables("tblStudent")))
            End If
            If (Not (ds.Tables("tblTransaction")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransactionDataTable(ds.Tables("tblTransaction")))
            End If
            If (Not (ds.Tables("qryTeacherNames")) Is Nothing) Then
                MyBase.Tables.Add(New qryTeacherNamesDataTable(ds.Tables("qryTeacherNames")))
            End If
            If (Not (ds.Tables("tblChaperone")) Is Nothing) Then
                MyBase.Tables.Add(New tblChaperoneDataTable(ds.Tables("tblChaperone")))
            End If
            If (Not (ds.Tables("tblHelp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHelpDataTable(ds.Tables("tblHelp")))
            End If
            If (Not (ds.Tables("qryAttendees")) Is Nothing) Then
                MyBase.Tables.Add(New qryAttendeesDataTable(ds.Tables("qryAttendees")))
            End If
            If (Not (ds.Tables("tblCashAC")) Is Nothing) Then
                MyBase.Tables.Add(New tblCashACDataTable(ds.Tables("tblCashAC")))
            End If
            If (Not (ds.Tables("qryGuestList")) Is Nothing) Then
                MyBase.Tables.Add(New qryGuestListDataTable(ds.Tables("qryGuestList")))
            End If
            If (Not (ds.Tables("tblEventTx")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventTxDataTable(ds.Tables("tblEventTx")))
            End If
            If (Not (ds.Tables("tblEvent1")) Is Nothing) Then
                MyBase.Tables.Add(New tblEvent1DataTable(ds.Tables("tblEvent1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblTeacher = CType(MyBase.Tables("tblTeacher"),tblTeacherDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTeacher) Is Nothing) Then
                Me.tabletblTeacher.InitVars
            End If
        End If
        Me.tabletblUserLog = CType(MyBase.Tables("tblUserLog"),tblUserLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUserLog) Is Nothing) Then
                Me.tabletblUserLog.InitVars
            End If
        End If
        Me.tabletblValues = CType(MyBase.Tables("tblValues"),tblValuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblValues) Is Nothing) Then
                Me.tabletblValues.InitVars
            End If
        End If
        Me.tabletblStudent1 = CType(MyBase.Tables("tblStudent1"),tblStudent1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblStudent1) Is Nothing) Then
                Me.tabletblStudent1.InitVars
            End If
        End If
        Me.tabletblUsers = CType(MyBase.Tables("tblUsers"),tblUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUsers) Is Nothing) Then
                Me.tabletblUsers.InitVars
            End If
        End If
        Me.tabletblEvent = CType(MyBase.Tables("tblEvent"),tblEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEvent) Is Nothing) Then
                Me.tabletblEvent.InitVars
            End If
        End If
        Me.tabletblStudent = CType(MyBase.Tables("tblStudent"),tblStudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblStudent) Is Nothing) Then
                Me.tabletblStudent.InitVars
            End If
        End If
        Me.tabletblTransaction = CType(MyBase.Tables("tblTransaction"),tblTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransaction) Is Nothing) Then
                Me.tabletblTransaction.InitVars
            End If
        End If
        Me.tableqryTeacherNames = CType(MyBase.Tables("qryTeacherNames"),qryTeacherNamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryTeacherNames) Is Nothing) Then
                Me.tableqryTeacherNames.InitVars
            End If
        End If
        Me.tabletblChaperone = CType(MyBase.Tables("tblChaperone"),tblChaperoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblChaperone) Is Nothing) Then
                Me.tabletblChaperone.InitVars
            End If
        End If
        Me.tabletblHelp = CType(MyBase.Tables("tblHelp"),tblHelpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHelp) Is Nothing) Then
                Me.tabletblHelp.InitVars
            End If
        End If
        Me.tableqryAttendees = CType(MyBase.Tables("qryAttendees"),qryAttendeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryAttendees) Is Nothing) Then
                Me.tableqryAttendees.InitVars
            End If
        End If
        Me.tabletblCashAC = CType(MyBase.Tables("tblCashAC"),tblCashACDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCashAC) Is Nothing) Then
                Me.tabletblCashAC.InitVars
            End If
        End If
        Me.tableqryGuestList = CType(MyBase.Tables("qryGuestList"),qryGuestListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryGuestList) Is Nothing) Then
                Me.tableqryGuestList.InitVars
            End If
        End If
        Me.tabletblEventTx = CType(MyBase.Tables("tblEventTx"),tblEventTxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEventTx) Is Nothing) Then
                Me.tabletblEventTx.InitVars
            End If
        End If
        Me.tabletblEvent1 = CType(MyBase.Tables("tblEvent1"),tblEvent1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEvent1) Is Nothing) Then
                Me.tabletblEvent1.InitVars
            End If
        End If
        Me._relation_37A81FB2_5396_4639_85BA_DB1D4185E78A_1 = Me.Relations("{37A81FB2-5396-4639-85BA-DB1D4185E78A}1")
        Me.relationtblStudenttblTransaction = Me.Relations("tblStudenttblTransaction")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TicketDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TicketDBDataSet.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblTeacher = New tblTeacherDataTable()
        MyBase.Tables.Add(Me.tabletblTeacher)
        Me.tabletblUserLog = New tblUserLogDataTable()
        MyBase.Tables.Add(Me.tabletblUserLog)
        Me.tabletblValues = New tblValuesDataTable()
        MyBase.Tables.Add(Me.tabletblValues)
        Me.tabletblStudent1 = New tblStudent1DataTable()
        MyBase.Tables.Add(Me.tabletblStudent1)
        Me.tabletblUsers = New tblUsersDataTable()
        MyBase.Tables.Add(Me.tabletblUsers)
        Me.tabletblEvent = New tblEventDataTable()
        MyBase.Tables.Add(Me.tabletblEvent)
        Me.tabletblStudent = New tblStudentDataTable()
        MyBase.Tables.Add(Me.tabletblStudent)
        Me.tabletblTransaction = New tblTransactionDataTable()
        MyBase.Tables.Add(Me.tabletblTransaction)
        Me.tableqryTeacherNames = New qryTeacherNamesDataTable()
        MyBase.Tables.Add(Me.tableqryTeacherNames)
        Me.tabletblChaperone = New tblChaperoneDataTable()
        MyBase.Tables.Add(Me.tabletblChaperone)
        Me.tabletblHelp = New tblHelpDataTable()
        MyBase.Tables.Add(Me.tabletblHelp)
        Me.tableqryAttendees = New qryAttendeesDataTable()
        MyBase.Tables.Add(Me.tableqryAttendees)
        Me.tabletblCashAC = New tblCashACDataTable()
        MyBase.Tables.Add(Me.tabletblCashAC)
        Me.tableqryGuestList = New qryGuestListDataTable()
        MyBase.Tables.Add(Me.tableqryGuestList)
        Me.tabletblEventTx = New tblEventTxDataTable()
        MyBase.Tables.Add(Me.tabletblEventTx)
        Me.tabletblEvent1 = New tblEvent1DataTable()
        MyBase.Tables.Add(Me.tabletblEvent1)
        Me._relation_37A81FB2_5396_4639_85BA_DB1D4185E78A_1 = New Global.System.Data.DataRelation("{37A81FB2-5396-4639-85BA-DB1D4185E78A}1", New Global.System.Data.DataColumn() {Me.tabletblEvent.lngzEventIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransaction.nbrEventIDColumn}, false)
        Me.Relations.Add(Me._relation_37A81FB2_5396_4639_85BA_DB1D4185E78A_1)
        Me.relationtblStudenttblTransaction = New Global.System.Data.DataRelation("tblStudenttblTransaction", New Global.System.Data.DataColumn() {Me.tabletblStudent.lngzStuKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblTransaction.nbrStudentKeyColumn}, false)
        Me.Relations.Add(Me.relationtblStudenttblTransaction)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTeacher() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblUserLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblValues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblStudent1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEvent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryTeacherNames() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblChaperone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHelp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryAttendees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCashAC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryGuestList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEventTx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEvent1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
