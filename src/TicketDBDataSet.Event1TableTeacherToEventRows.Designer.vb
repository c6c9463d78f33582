Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEvent1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblEvent1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblEvent1RowChanging(Me, New tblEvent1RowChangeEvent(CType(e.Row,tblEvent1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblEvent1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblEvent1RowDeleted(Me, New tblEvent1RowChangeEvent(CType(e.Row,tblEvent1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblEvent1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblEvent1RowDeleting(Me, New tblEvent1RowChangeEvent(CType(e.Row,tblEvent1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEvent1Row(ByVal row As tblEvent1Row)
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
            attribute2.FixedValue = "tblEvent1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTeacherRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTeacher As tblTeacherDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTeacher = CType(Me.Table,tblTeacherDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzTeacherKey() As Integer
            Get
                Return CType(Me(Me.tabletblTeacher.lngzTeacherKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTeacher.lngzTeacherKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrTchFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.chrTchFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrTchFirstName' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.chrTchFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrTchLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.chrTchLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrTchLastName' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.chrTchLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRoomNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.chrRoomNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRoomNumber' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.chrRoomNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrExtension() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.chrExtensionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrExtension' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.chrExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTchCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.dtmTchCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTchCreated' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.dtmTchCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTchUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.dtmTchUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTchUpdated' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.dtmTchUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stsTchRecStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTeacher.stsTchRecStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stsTchRecStatus' in table 'tblTeacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTeacher.stsTchRecStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrTchFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.chrTchFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrTchFirstNameNull()
            Me(Me.tabletblTeacher.chrTchFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrTchLastNameNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.chrTchLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrTchLastNameNull()
            Me(Me.tabletblTeacher.chrTchLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRoomNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.chrRoomNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRoomNumberNull()
            Me(Me.tabletblTeacher.chrRoomNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrExtensionNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.chrExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrExtensionNull()
            Me(Me.tabletblTeacher.chrExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTchCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.dtmTchCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTchCreatedNull()
            Me(Me.tabletblTeacher.dtmTchCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTchUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.dtmTchUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTchUpdatedNull()
            Me(Me.tabletblTeacher.dtmTchUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstsTchRecStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblTeacher.stsTchRecStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstsTchRecStatusNull()
            Me(Me.tabletblTeacher.stsTchRecStatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblUserLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblUserLog As tblUserLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUserLog = CType(Me.Table,tblUserLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzLoginKey() As Integer
            Get
                Return CType(Me(Me.tabletblUserLog.lngzLoginKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblUserLog.lngzLoginKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLogUser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUserLog.chrLogUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLogUser' in table 'tblUserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserLog.chrLogUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmLogin() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUserLog.dtmLoginColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmLogin' in table 'tblUserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserLog.dtmLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmLogout() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblUserLog.dtmLogoutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmLogout' in table 'tblUserLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserLog.dtmLogoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLogUserNull() As Boolean
            Return Me.IsNull(Me.tabletblUserLog.chrLogUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLogUserNull()
            Me(Me.tabletblUserLog.chrLogUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmLoginNull() As Boolean
            Return Me.IsNull(Me.tabletblUserLog.dtmLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmLoginNull()
            Me(Me.tabletblUserLog.dtmLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmLogoutNull() As Boolean
            Return Me.IsNull(Me.tabletblUserLog.dtmLogoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmLogoutNull()
            Me(Me.tabletblUserLog.dtmLogoutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblValuesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblValues As tblValuesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblValues = CType(Me.Table,tblValuesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ValueKey() As String
            Get
                Return CType(Me(Me.tabletblValues.ValueKeyColumn),String)
            End Get
            Set
                Me(Me.tabletblValues.ValueKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblValues.DataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data' in table 'tblValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblValues.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblValues.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblValues' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblValues.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tabletblValues.DataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataNull()
            Me(Me.tabletblValues.DataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblValues.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblValues.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblStudent1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblStudent1 As tblStudent1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStudent1 = CType(Me.Table,tblStudent1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrBarcode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent1.nbrBarcodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrBarcode' in table 'tblStudent1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent1.nbrBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StudentName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent1.StudentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentName' in table 'tblStudent1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent1.StudentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrBarcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent1.nbrBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrBarcodeNull()
            Me(Me.tabletblStudent1.nbrBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNameNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent1.StudentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudentNameNull()
            Me(Me.tabletblStudent1.StudentNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblUsers As tblUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUsers = CType(Me.Table,tblUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrUserName() As String
            Get
                Return CType(Me(Me.tabletblUsers.chrUserNameColumn),String)
            End Get
            Set
                Me(Me.tabletblUsers.chrUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUsers.chrPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPassword' in table 'tblUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUsers.chrPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blnAdmin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUsers.blnAdminColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnAdmin' in table 'tblUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUsers.blnAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUsers.chrStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStatus' in table 'tblUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUsers.chrStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPasswordNull() As Boolean
            Return Me.IsNull(Me.tabletblUsers.chrPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPasswordNull()
            Me(Me.tabletblUsers.chrPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblnAdminNull() As Boolean
            Return Me.IsNull(Me.tabletblUsers.blnAdminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblnAdminNull()
            Me(Me.tabletblUsers.blnAdminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblUsers.chrStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStatusNull()
            Me(Me.tabletblUsers.chrStatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblEventRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEvent As tblEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEvent = CType(Me.Table,tblEventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzEventID() As Integer
            Get
                Return CType(Me(Me.tabletblEvent.lngzEventIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEvent.lngzEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrEventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventName' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrEventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrEventTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventType' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrEventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stsPermissions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.stsPermissionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stsPermissions' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.stsPermissionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLocation' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrLocationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
