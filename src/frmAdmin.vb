' Designer-generated partial half of an admin form: it declares the form's controls, a block of
' public fields that carry state between the form and its callers, the constructor that builds the
' controls, and disposal of the component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdmin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbPicMatch As System.Windows.Forms.TextBox
    Friend WithEvents cbFormat As System.Windows.Forms.CheckBox

    Public pathName As String
    Public barcode As String
    Public sYear As String
    Public fName As String
    Public lName As String
    Public Grade As String
    Public acYear As String
    ''' <summary>
    ''' FirstTime and firstWrite start True and found and QuitLoad start False; the other fields
    ''' start as Nothing or 0.
    ''' </summary>
    Public FirstTime As Boolean = True
    Public purpose As String
    Public found As Boolean = False
    ''' <summary>
    ''' This has no As clause, so it is typed Object; it takes the application setting's value when
    ''' the form is created.
    ''' </summary>
    Public strConn = My.Settings.TicketDBConnectionString1
    Public strSQL As String
    Public apos As String
    Public duplicates As String
    Public mode As String
    Public QuitLoad As Boolean = False
    Public EvID As Integer
    Public oldConnStr As String
    Public totRecs As Integer
    Public millisecs As Integer
    Public StudentKey As Integer
    Public pStuType As String
    Public sqlType As Integer
    Public firstWrite As Boolean = True
    Public bkWrkerSuccess As Boolean
    Public helpVal As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call and only if it exists;
            ' the Finally still disposes the base form if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
