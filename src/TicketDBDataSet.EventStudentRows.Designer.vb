Option Strict Off
Option Explicit On

Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.dtmEventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventDate' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.dtmEventDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.dtmStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmStartTime' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.dtmStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.dtmEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEndTime' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.dtmEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrRequiredStaffing() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.nbrRequiredStaffingColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrRequiredStaffing' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.nbrRequiredStaffingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSupervisorID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrSupervisorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSupervisorID' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrSupervisorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrDescription' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrNotes' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curFees1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.curFees1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curFees1' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.curFees1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curFees2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.curFees2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curFees2' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.curFees2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property curFees3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.curFees3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'curFees3' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.curFees3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFeel1Label() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrFeel1LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFeel1Label' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrFeel1LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFees2Label() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrFees2LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFees2Label' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrFees2LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFees3Label() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrFees3LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFees3Label' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrFees3LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stsAsStuType() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.stsAsStuTypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stsAsStuType' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.stsAsStuTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.dtmEventCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventCreated' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.dtmEventCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmEventUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.dtmEventUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmEventUpdated' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.dtmEventUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrEventSts() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.chrEventStsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrEventSts' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.chrEventStsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blnSpare1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.blnSpare1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnSpare1' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.blnSpare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property blnSpare2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEvent.blnSpare2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blnSpare2' in table 'tblEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEvent.blnSpare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrEventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventNameNull()
            Me(Me.tabletblEvent.chrEventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrEventTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventTypeNull()
            Me(Me.tabletblEvent.chrEventTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstsPermissionsNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.stsPermissionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstsPermissionsNull()
            Me(Me.tabletblEvent.stsPermissionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLocationNull()
            Me(Me.tabletblEvent.chrLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventDateNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.dtmEventDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventDateNull()
            Me(Me.tabletblEvent.dtmEventDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmStartTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.dtmStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmStartTimeNull()
            Me(Me.tabletblEvent.dtmStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEndTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.dtmEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEndTimeNull()
            Me(Me.tabletblEvent.dtmEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrRequiredStaffingNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.nbrRequiredStaffingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrRequiredStaffingNull()
            Me(Me.tabletblEvent.nbrRequiredStaffingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrSupervisorIDNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrSupervisorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrSupervisorIDNull()
            Me(Me.tabletblEvent.chrSupervisorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrDescriptionNull()
            Me(Me.tabletblEvent.chrDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrNotesNull()
            Me(Me.tabletblEvent.chrNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurFees1Null() As Boolean
            Return Me.IsNull(Me.tabletblEvent.curFees1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurFees1Null()
            Me(Me.tabletblEvent.curFees1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurFees2Null() As Boolean
            Return Me.IsNull(Me.tabletblEvent.curFees2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurFees2Null()
            Me(Me.tabletblEvent.curFees2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurFees3Null() As Boolean
            Return Me.IsNull(Me.tabletblEvent.curFees3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurFees3Null()
            Me(Me.tabletblEvent.curFees3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFeel1LabelNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrFeel1LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFeel1LabelNull()
            Me(Me.tabletblEvent.chrFeel1LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFees2LabelNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrFees2LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFees2LabelNull()
            Me(Me.tabletblEvent.chrFees2LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrFees3LabelNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrFees3LabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrFees3LabelNull()
            Me(Me.tabletblEvent.chrFees3LabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstsAsStuTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.stsAsStuTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstsAsStuTypeNull()
            Me(Me.tabletblEvent.stsAsStuTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventCreatedNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.dtmEventCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventCreatedNull()
            Me(Me.tabletblEvent.dtmEventCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtmEventUpdatedNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.dtmEventUpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtmEventUpdatedNull()
            Me(Me.tabletblEvent.dtmEventUpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrEventStsNull() As Boolean
            Return Me.IsNull(Me.tabletblEvent.chrEventStsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrEventStsNull()
            Me(Me.tabletblEvent.chrEventStsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblnSpare1Null() As Boolean
            Return Me.IsNull(Me.tabletblEvent.blnSpare1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblnSpare1Null()
            Me(Me.tabletblEvent.blnSpare1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsblnSpare2Null() As Boolean
            Return Me.IsNull(Me.tabletblEvent.blnSpare2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetblnSpare2Null()
            Me(Me.tabletblEvent.blnSpare2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTransactionRows() As tblTransactionRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations.Item("{37A81FB2-5396-4639-85BA-DB1D4185E78A}1")),tblTransactionRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblStudentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblStudent As tblStudentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblStudent = CType(Me.Table,tblStudentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lngzStuKey() As Integer
            Get
                Return CType(Me(Me.tabletblStudent.lngzStuKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblStudent.lngzStuKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSchoolYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrSchoolYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSchoolYear' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrSchoolYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.nbrBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbrBarcode' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.nbrBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFirstName' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastName' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrStudentType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrStudentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStudentType' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrStudentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrGrade() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrGradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrGrade' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrPermission' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrSpare() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.chrSpareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSpare' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.chrSpareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtmStuCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblStudent.dtmStuCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtmStuCreated' in table 'tblStudent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblStudent.dtmStuCreatedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
