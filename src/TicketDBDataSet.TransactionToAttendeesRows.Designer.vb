Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTransactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurItemCostNull()
            Me(Me.tabletblTransaction.curItemCostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryTeacherNamesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryTeacherNames As qryTeacherNamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryTeacherNames = CType(Me.Table,qryTeacherNamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryTeacherNames.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'qryTeacherNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryTeacherNames.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableqryTeacherNames.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableqryTeacherNames.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblChaperoneRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblChaperone As tblChaperoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblChaperone = CType(Me.Table,tblChaperoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChaperoneKey() As Integer
            Get
                Return CType(Me(Me.tabletblChaperone.ChaperoneKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblChaperone.ChaperoneKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.nbrEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrEventID' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.nbrEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrTeacherName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.chrTeacherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrTeacherName' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.chrTeacherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRole() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.chrRoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRole' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.chrRoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmChCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.dtmChCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmChCreated' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.dtmChCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmChUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.dtmChUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmChUpdated' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.dtmChUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stsChRecStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblChaperone.stsChRecStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stsChRecStatus' in table 'tblChaperone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblChaperone.stsChRecStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrEventIDNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.nbrEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrEventIDNull()
            Me(Me.tabletblChaperone.nbrEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrTeacherNameNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.chrTeacherNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrTeacherNameNull()
            Me(Me.tabletblChaperone.chrTeacherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRoleNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.chrRoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRoleNull()
            Me(Me.tabletblChaperone.chrRoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmChCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.dtmChCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmChCreatedNull()
            Me(Me.tabletblChaperone.dtmChCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmChUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.dtmChUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmChUpdatedNull()
            Me(Me.tabletblChaperone.dtmChUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstsChRecStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblChaperone.stsChRecStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstsChRecStatusNull()
            Me(Me.tabletblChaperone.stsChRecStatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHelpRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHelp As tblHelpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHelp = CType(Me.Table,tblHelpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HelpKey() As Integer
            Get
                Return CType(Me(Me.tabletblHelp.HelpKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblHelp.HelpKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Header() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHelp.HeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'tblHelp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHelp.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Detail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHelp.DetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detail' in table 'tblHelp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHelp.DetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeaderNull() As Boolean
            Return Me.IsNull(Me.tabletblHelp.HeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeaderNull()
            Me(Me.tabletblHelp.HeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailNull() As Boolean
            Return Me.IsNull(Me.tabletblHelp.DetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailNull()
            Me(Me.tabletblHelp.DetailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryAttendeesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryAttendees As qryAttendeesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryAttendees = CType(Me.Table,qryAttendeesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.nbrBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrBarcode' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.nbrBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastName' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFirstName' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.curAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curAmountPaid' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.curAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrPaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPaymentStatus' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrPaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.dtmTxCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxCreated' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.dtmTxCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrCheckedIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrCheckedInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrCheckedIn' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrCheckedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFeesLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrFeesLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFeesLevel' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrFeesLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dteCheckInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.dteCheckInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteCheckInTime' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.dteCheckInTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.nbrEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrEventID' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.nbrEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curRefundAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.curRefundAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curRefundAmount' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.curRefundAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRefundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrRefundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRefundCode' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrRefundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzTicketId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.lngzTicketIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lngzTicketId' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.lngzTicketIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrStudentKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.nbrStudentKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrStudentKey' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.nbrStudentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.dtmTxUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxUpdated' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.dtmTxUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPermission' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.chrEventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventName' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.chrEventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryAttendees.dtmEventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventDate' in table 'qryAttendees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAttendees.dtmEventDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.nbrBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrBarcodeNull()
            Me(Me.tableqryAttendees.nbrBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastNameNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastNameNull()
            Me(Me.tableqryAttendees.chrLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFirstNameNull()
            Me(Me.tableqryAttendees.chrFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.curAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurAmountPaidNull()
            Me(Me.tableqryAttendees.curAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPaymentStatusNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrPaymentStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPaymentStatusNull()
            Me(Me.tableqryAttendees.chrPaymentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxCreatedNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.dtmTxCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxCreatedNull()
            Me(Me.tableqryAttendees.dtmTxCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCheckedInNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrCheckedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCheckedInNull()
            Me(Me.tableqryAttendees.chrCheckedInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFeesLevelNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrFeesLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFeesLevelNull()
            Me(Me.tableqryAttendees.chrFeesLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdteCheckInTimeNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.dteCheckInTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdteCheckInTimeNull()
            Me(Me.tableqryAttendees.dteCheckInTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrEventIDNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.nbrEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrEventIDNull()
            Me(Me.tableqryAttendees.nbrEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurRefundAmountNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.curRefundAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurRefundAmountNull()
            Me(Me.tableqryAttendees.curRefundAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRefundCodeNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrRefundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRefundCodeNull()
            Me(Me.tableqryAttendees.chrRefundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
