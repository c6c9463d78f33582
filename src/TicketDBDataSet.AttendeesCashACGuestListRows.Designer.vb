Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryAttendeesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslngzTicketIdNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.lngzTicketIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlngzTicketIdNull()
            Me(Me.tableqryAttendees.lngzTicketIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrStudentKeyNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.nbrStudentKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrStudentKeyNull()
            Me(Me.tableqryAttendees.nbrStudentKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.dtmTxUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxUpdatedNull()
            Me(Me.tableqryAttendees.dtmTxUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPermissionNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrPermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPermissionNull()
            Me(Me.tableqryAttendees.chrPermissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventNameNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.chrEventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventNameNull()
            Me(Me.tableqryAttendees.chrEventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventDateNull() As Boolean
            Return Me.IsNull(Me.tableqryAttendees.dtmEventDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventDateNull()
            Me(Me.tableqryAttendees.dtmEventDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCashACRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCashAC As tblCashACDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCashAC = CType(Me.Table,tblCashACDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashKey() As Integer
            Get
                Return CType(Me(Me.tabletblCashAC.CashKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCashAC.CashKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.CashEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashEventID' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.CashEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EventName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.EventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventName' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.EventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.CashDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashDate' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.CashDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __50Bills() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__50BillsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$50Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__50BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __20Bills() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__20BillsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$20Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__20BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __10Bills() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__10BillsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$10Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__10BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __5Bills() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__5BillsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$5Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__5BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __2Bills() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__2BillsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$2Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__2BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __1Bills() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__1BillsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$1Bills' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__1BillsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __1Coins() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.__1CoinsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '$1Coins' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.__1CoinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50Cents() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC._50CentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '50Cents' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC._50CentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _25Cents() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC._25CentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '25Cents' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC._25CentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _10Cents() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC._10CentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '10Cents' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC._10CentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _5Cents() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC._5CentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5Cents' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC._5CentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1Cents() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC._1CentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1Cents' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC._1CentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChecksNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.ChecksNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChecksNumber' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.ChecksNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChecksValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.ChecksValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChecksValue' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.ChecksValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.CashTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashTotal' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.CashTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCashAC.CashUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashUserName' in table 'tblCashAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCashAC.CashUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashEventIDNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.CashEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashEventIDNull()
            Me(Me.tabletblCashAC.CashEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEventNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.EventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEventNameNull()
            Me(Me.tabletblCashAC.EventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashDateNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.CashDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashDateNull()
            Me(Me.tabletblCashAC.CashDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__50BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__50BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__50BillsNull()
            Me(Me.tabletblCashAC.__50BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__20BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__20BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__20BillsNull()
            Me(Me.tabletblCashAC.__20BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__10BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__10BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__10BillsNull()
            Me(Me.tabletblCashAC.__10BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__5BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__5BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__5BillsNull()
            Me(Me.tabletblCashAC.__5BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__2BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__2BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__2BillsNull()
            Me(Me.tabletblCashAC.__2BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__1BillsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__1BillsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__1BillsNull()
            Me(Me.tabletblCashAC.__1BillsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__1CoinsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.__1CoinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__1CoinsNull()
            Me(Me.tabletblCashAC.__1CoinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50CentsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC._50CentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50CentsNull()
            Me(Me.tabletblCashAC._50CentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_25CentsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC._25CentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_25CentsNull()
            Me(Me.tabletblCashAC._25CentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_10CentsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC._10CentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_10CentsNull()
            Me(Me.tabletblCashAC._10CentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_5CentsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC._5CentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_5CentsNull()
            Me(Me.tabletblCashAC._5CentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1CentsNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC._1CentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1CentsNull()
            Me(Me.tabletblCashAC._1CentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChecksNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.ChecksNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChecksNumberNull()
            Me(Me.tabletblCashAC.ChecksNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChecksValueNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.ChecksValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChecksValueNull()
            Me(Me.tabletblCashAC.ChecksValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.CashTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashTotalNull()
            Me(Me.tabletblCashAC.CashTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashUserNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCashAC.CashUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashUserNameNull()
            Me(Me.tabletblCashAC.CashUserNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryGuestListRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryGuestList As qryGuestListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryGuestList = CType(Me.Table,qryGuestListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.nbrBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrBarcode' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.nbrBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.chrLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastName' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.chrLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.chrFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFirstName' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.chrFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dteCheckInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.dteCheckInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteCheckInTime' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.dteCheckInTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.nbrEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrEventID' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.nbrEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzTicketID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.lngzTicketIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lngzTicketID' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.lngzTicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrStudentKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.nbrStudentKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrStudentKey' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.nbrStudentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSpare() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryGuestList.chrSpareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSpare' in table 'qryGuestList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryGuestList.chrSpareColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
