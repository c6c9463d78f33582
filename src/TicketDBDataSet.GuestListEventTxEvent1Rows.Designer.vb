Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryGuestListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.chrEventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventName' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.chrEventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.dtmEventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventDate' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.dtmEventDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFeesLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.chrFeesLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFeesLevel' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.chrFeesLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.nbrBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrBarcodeNull()
            Me(Me.tableqryGuestList.nbrBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastNameNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.chrLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastNameNull()
            Me(Me.tableqryGuestList.chrLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.chrFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFirstNameNull()
            Me(Me.tableqryGuestList.chrFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdteCheckInTimeNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.dteCheckInTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdteCheckInTimeNull()
            Me(Me.tableqryGuestList.dteCheckInTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrEventIDNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.nbrEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrEventIDNull()
            Me(Me.tableqryGuestList.nbrEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslngzTicketIDNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.lngzTicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlngzTicketIDNull()
            Me(Me.tableqryGuestList.lngzTicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrStudentKeyNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.nbrStudentKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrStudentKeyNull()
            Me(Me.tableqryGuestList.nbrStudentKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSpareNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.chrSpareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSpareNull()
            Me(Me.tableqryGuestList.chrSpareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventNameNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.chrEventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventNameNull()
            Me(Me.tableqryGuestList.chrEventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventDateNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.dtmEventDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventDateNull()
            Me(Me.tableqryGuestList.dtmEventDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFeesLevelNull() As Boolean
            Return Me.IsNull(Me.tableqryGuestList.chrFeesLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFeesLevelNull()
            Me(Me.tableqryGuestList.chrFeesLevelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEventTxRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEventTx As tblEventTxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEventTx = CType(Me.Table,tblEventTxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzTicketId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.lngzTicketIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lngzTicketId' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.lngzTicketIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrStudentKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.nbrStudentKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrStudentKey' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.nbrStudentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.nbrEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrEventID' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.nbrEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.curAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curAmountPaid' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.curAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrPaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPaymentStatus' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrPaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrCheckedIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrCheckedInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrCheckedIn' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrCheckedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dteCheckInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.dteCheckInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteCheckInTime' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.dteCheckInTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curRefundAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.curRefundAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curRefundAmount' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.curRefundAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRefundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrRefundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRefundCode' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrRefundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmRefundDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.dtmRefundDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmRefundDate' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.dtmRefundDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.dtmTxCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxCreated' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.dtmTxCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.dtmTxUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxUpdated' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.dtmTxUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrEventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventName' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrEventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.dtmEventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventDate' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.dtmEventDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzStuKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.lngzStuKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lngzStuKey' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.lngzStuKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFirstName' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastName' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.nbrBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrBarcode' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.nbrBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrStudentType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEventTx.chrStudentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStudentType' in table 'tblEventTx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEventTx.chrStudentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslngzTicketIdNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.lngzTicketIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlngzTicketIdNull()
            Me(Me.tabletblEventTx.lngzTicketIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrStudentKeyNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.nbrStudentKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrStudentKeyNull()
            Me(Me.tabletblEventTx.nbrStudentKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrEventIDNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.nbrEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrEventIDNull()
            Me(Me.tabletblEventTx.nbrEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.curAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurAmountPaidNull()
            Me(Me.tabletblEventTx.curAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPaymentStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrPaymentStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPaymentStatusNull()
            Me(Me.tabletblEventTx.chrPaymentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCheckedInNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrCheckedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCheckedInNull()
            Me(Me.tabletblEventTx.chrCheckedInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdteCheckInTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.dteCheckInTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdteCheckInTimeNull()
            Me(Me.tabletblEventTx.dteCheckInTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurRefundAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.curRefundAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurRefundAmountNull()
            Me(Me.tabletblEventTx.curRefundAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRefundCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrRefundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRefundCodeNull()
            Me(Me.tabletblEventTx.chrRefundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmRefundDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.dtmRefundDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmRefundDateNull()
            Me(Me.tabletblEventTx.dtmRefundDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.dtmTxCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxCreatedNull()
            Me(Me.tabletblEventTx.dtmTxCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.dtmTxUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxUpdatedNull()
            Me(Me.tabletblEventTx.dtmTxUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrEventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventNameNull()
            Me(Me.tabletblEventTx.chrEventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.dtmEventDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventDateNull()
            Me(Me.tabletblEventTx.dtmEventDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslngzStuKeyNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.lngzStuKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlngzStuKeyNull()
            Me(Me.tabletblEventTx.lngzStuKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFirstNameNull()
            Me(Me.tabletblEventTx.chrFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastNameNull()
            Me(Me.tabletblEventTx.chrLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrBarcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.nbrBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrBarcodeNull()
            Me(Me.tabletblEventTx.nbrBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStudentTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblEventTx.chrStudentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStudentTypeNull()
            Me(Me.tabletblEventTx.chrStudentTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblEvent1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblEvent1 As tblEvent1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEvent1 = CType(Me.Table,tblEvent1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent1.chrEventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventName' in table 'tblEvent1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent1.chrEventNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
