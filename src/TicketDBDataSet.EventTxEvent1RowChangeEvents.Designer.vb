Partial Public Class TicketDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblEventTxRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEventTxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEventTxRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEvent1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblEvent1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEvent1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEvent1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that will handle the qryAttendeesRowChanged event.
    '''</summary>
    Public Delegate Sub qryAttendeesRowChangeEventHandler(ByVal sender As Object, ByVal e As qryAttendeesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the qryGuestListRowChanged event.
    '''</summary>
    Public Delegate Sub qryGuestListRowChangeEventHandler(ByVal sender As Object, ByVal e As qryGuestListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the qryTeacherNamesRowChanged event.
    '''</summary>
    Public Delegate Sub qryTeacherNamesRowChangeEventHandler(ByVal sender As Object, ByVal e As qryTeacherNamesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblCashACRowChanged event.
    '''</summary>
    Public Delegate Sub tblCashACRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCashACRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblChaperoneRowChanged event.
    '''</summary>
    Public Delegate Sub tblChaperoneRowChangeEventHandler(ByVal sender As Object, ByVal e As tblChaperoneRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblEvent1RowChanged event.
    '''</summary>
    Public Delegate Sub tblEvent1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblEvent1RowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblEventRowChanged event.
    '''</summary>
    Public Delegate Sub tblEventRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEventRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblEventTxRowChanged event.
    '''</summary>
    Public Delegate Sub tblEventTxRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEventTxRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblHelpRowChanged event.
    '''</summary>
    Public Delegate Sub tblHelpRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHelpRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblStudent1RowChanged event.
    '''</summary>
    Public Delegate Sub tblStudent1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblStudent1RowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblStudentRowChanged event.
    '''</summary>
    Public Delegate Sub tblStudentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblStudentRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblTeacherRowChanged event.
    '''</summary>
    Public Delegate Sub tblTeacherRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTeacherRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblTransactionRowChanged event.
    '''</summary>
    Public Delegate Sub tblTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransactionRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblUserLogRowChanged event.
    '''</summary>
    Public Delegate Sub tblUserLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUserLogRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblUsersRowChanged event.
    '''</summary>
    Public Delegate Sub tblUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUsersRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the tblValuesRowChanged event.
    '''</summary>
    Public Delegate Sub tblValuesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValuesRowChangeEvent)
    
End Class
