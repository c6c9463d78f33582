Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblStudentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmStuUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.dtmStuUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmStuUpdated' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.dtmStuUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRecStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrRecStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRecStatus' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrRecStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property olePicture() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.olePictureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'olePicture' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.olePictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSchoolYearNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrSchoolYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSchoolYearNull()
            Me(Me.tabletblStudent.chrSchoolYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrBarcodeNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.nbrBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrBarcodeNull()
            Me(Me.tabletblStudent.nbrBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFirstNameNull()
            Me(Me.tabletblStudent.chrFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastNameNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastNameNull()
            Me(Me.tabletblStudent.chrLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrStudentTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrStudentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrStudentTypeNull()
            Me(Me.tabletblStudent.chrStudentTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrGradeNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrGradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrGradeNull()
            Me(Me.tabletblStudent.chrGradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPermissionNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrPermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPermissionNull()
            Me(Me.tabletblStudent.chrPermissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSpareNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrSpareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSpareNull()
            Me(Me.tabletblStudent.chrSpareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmStuCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.dtmStuCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmStuCreatedNull()
            Me(Me.tabletblStudent.dtmStuCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmStuUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.dtmStuUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmStuUpdatedNull()
            Me(Me.tabletblStudent.dtmStuUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRecStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.chrRecStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRecStatusNull()
            Me(Me.tabletblStudent.chrRecStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsolePictureNull() As Boolean
            Return Me.IsNull(Me.tabletblStudent.olePictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetolePictureNull()
            Me(Me.tabletblStudent.olePictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTransactionRows() As tblTransactionRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblStudenttblTransaction")),tblTransactionRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransaction As tblTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransaction = CType(Me.Table,tblTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzTicketId() As Integer
            Get
                Return CType(Me(Me.tabletblTransaction.lngzTicketIdColumn),Integer)
            End Get
            Set
                Me(Me.tabletblTransaction.lngzTicketIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrStudentKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.nbrStudentKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrStudentKey' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.nbrStudentKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.nbrEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrEventID' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.nbrEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrItem() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrItem' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFeesLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrFeesLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFeesLevel' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrFeesLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curAmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.curAmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curAmountPaid' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.curAmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrReceipt' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrPaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPaymentStatus' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrPaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrCheckedIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrCheckedInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrCheckedIn' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrCheckedInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dteCheckInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.dteCheckInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dteCheckInTime' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.dteCheckInTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curRefundAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.curRefundAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curRefundAmount' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.curRefundAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrRefundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrRefundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrRefundCode' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrRefundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmRefundDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.dtmRefundDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmRefundDate' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.dtmRefundDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.dtmTxCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxCreated' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.dtmTxCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmTxUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.dtmTxUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmTxUpdated' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.dtmTxUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrTxRecSts() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.chrTxRecStsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrTxRecSts' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.chrTxRecStsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blnTxSpare1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.blnTxSpare1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnTxSpare1' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.blnTxSpare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blnTxSpare2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.blnTxSpare2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnTxSpare2' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.blnTxSpare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrItems() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.nbrItemsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrItems' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.nbrItemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curItemCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblTransaction.curItemCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curItemCost' in table 'tblTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransaction.curItemCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEventRow() As tblEventRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{37A81FB2-5396-4639-85BA-DB1D4185E78A}1")),tblEventRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{37A81FB2-5396-4639-85BA-DB1D4185E78A}1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblStudentRow() As tblStudentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblStudenttblTransaction")),tblStudentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblStudenttblTransaction"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrStudentKeyNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.nbrStudentKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrStudentKeyNull()
            Me(Me.tabletblTransaction.nbrStudentKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrEventIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.nbrEventIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrEventIDNull()
            Me(Me.tabletblTransaction.nbrEventIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrItemNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrItemNull()
            Me(Me.tabletblTransaction.chrItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFeesLevelNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrFeesLevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFeesLevelNull()
            Me(Me.tabletblTransaction.chrFeesLevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurAmountPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.curAmountPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurAmountPaidNull()
            Me(Me.tabletblTransaction.curAmountPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrReceiptNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrReceiptNull()
            Me(Me.tabletblTransaction.chrReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrPaymentStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrPaymentStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrPaymentStatusNull()
            Me(Me.tabletblTransaction.chrPaymentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrCheckedInNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrCheckedInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrCheckedInNull()
            Me(Me.tabletblTransaction.chrCheckedInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdteCheckInTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.dteCheckInTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdteCheckInTimeNull()
            Me(Me.tabletblTransaction.dteCheckInTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurRefundAmountNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.curRefundAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurRefundAmountNull()
            Me(Me.tabletblTransaction.curRefundAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrRefundCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrRefundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrRefundCodeNull()
            Me(Me.tabletblTransaction.chrRefundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmRefundDateNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.dtmRefundDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmRefundDateNull()
            Me(Me.tabletblTransaction.dtmRefundDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.dtmTxCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxCreatedNull()
            Me(Me.tabletblTransaction.dtmTxCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmTxUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.dtmTxUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmTxUpdatedNull()
            Me(Me.tabletblTransaction.dtmTxUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrTxRecStsNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.chrTxRecStsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrTxRecStsNull()
            Me(Me.tabletblTransaction.chrTxRecStsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblnTxSpare1Null() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.blnTxSpare1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblnTxSpare1Null()
            Me(Me.tabletblTransaction.blnTxSpare1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblnTxSpare2Null() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.blnTxSpare2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblnTxSpare2Null()
            Me(Me.tabletblTransaction.blnTxSpare2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrItemsNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.nbrItemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrItemsNull()
            Me(Me.tabletblTransaction.nbrItemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurItemCostNull() As Boolean
            Return Me.IsNull(Me.tabletblTransaction.curItemCostColumn)
        End Function
        
    End Class
    
End Class
