Imports System.IO.FileStream
Imports System.IO
Imports System.Security.Permissions
Imports Microsoft.VisualBasic
Imports System.Environment
Imports System.Security
Imports System.Security.Principal

Public Class frmLogin
    ''' <summary>
    ''' Counts login attempts since the last successful one. It is checked before being incremented,
    ''' so attempts run while it is 0 to 3, and the fifth attempt (count 4) is refused.
    ''' </summary>
    Public wCount As Integer = 0
    ''' <summary>
    ''' Tells FormClosing whether closing this form should end the application. Any path that hands
    ''' off to another form sets it False before calling Close.
    ''' </summary>
    Public CloseApp As Boolean
    ''' <summary>
    ''' Database file picked in OpenWinExplorer. It stays empty if the dialog is cancelled, and
    ''' CheckDatabase treats empty as "no change".
    ''' </summary>
    Public pathName As String
    ''' <summary>
    ''' Whole days since My.Settings.InstallDate, set by calcDaysFromInstall and read by the trial
    ''' check in Load.
    ''' </summary>
    Public days As Integer


    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sts As String
        Dim wFirstTime As Boolean
        Dim rc As Integer = UpdateDBConnections()
        GetUserInfo()
        checkSts()
        Me.Text = My.Settings.SchoolName
        Dim wMode As String
        Dim wRegistered As Boolean
        Dim wRunMode As String = My.Settings.RunMode
        wRegistered = My.Settings.Registered
        sts = My.Settings.EULA
        wFirstTime = My.Settings.FirstTime
        wMode = My.Settings.Mode
        CloseApp = True
        ' An empty RunMode counts as not yet installed. The install wizard takes over, and
        ' CloseApp is cleared so this form closes without ending the application.
        If wRunMode = "Install" Or wRunMode = "" Then
            ins1Welcome.Show()
            CloseApp = False
            Me.Close()
        Else
            CheckDatabase()                                             ' see if There

            ' OK is the shared flag left by CheckDatabase; False means no usable database, so the
            ' application quits.
            If OK = False Then
                Application.Exit()
                Return
            End If
            If wFirstTime Then
                ' FirstTime is cleared and saved whatever the dialog returns. If no account was
                ' created, control falls through to the normal sign-in below.
                Dim created As Boolean = frmInitLogin.ShowDialog() = DialogResult.OK
                My.Settings.FirstTime = False
                My.Settings.Save()
                If created Then                                         ' else sign in below, as Admin if need be
                    frmMenu.Show()
                    CloseApp = False
                    Me.Close()
                    Return
                End If
            End If
            calcDaysFromInstall()                                           ' trial period
            If My.Settings.Session = False Then
                ' The registration prompt appears at most once per session, because Session stays
                ' True until FormClosing resets it. DEMO and NULL always prompt; PO prompts only
                ' after 23 days, e.g. 24 days since install prompts and 23 does not.
                If wMode = "DEMO" Or (wMode = "PO" And days > 23) Or wMode = "NULL" Then
                    My.Settings.Session = True
                    My.Settings.Save()
                    frmRegPrompt.Show()
                    CloseApp = False
                    Me.Close()
                    Return
                End If
            Else
            End If
        End If
        getUserNames()
        cboUser.Focus()
    End Sub

    Private Sub btnOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkay.Click
        processOkay()
    End Sub

    Private Sub processOkay()
        Dim ORow As TicketDBDataSet.tblUsersRow
        Dim procStatus As String = "INACTIVE"
        Dim qtaUsers As New TicketDBDataSetTableAdapters.tblUsersTableAdapter
        msg = SendMessage(qtaUsers.Connection.ConnectionString & " Before", "I")
        ' The connection string is forced back to the current setting, so a database chosen in
        ' CheckDatabase is used even if the adapter started with another string.
        qtaUsers.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
        msg = SendMessage(qtaUsers.Connection.ConnectionString & " After", "I")

        Dim OTable As TicketDBDataSet.tblUsersDataTable = qtaUsers.GetData()
        Dim LoginOK As String = "NO"
        Dim PwdOK As String = "NO"
        If wCount > 3 Then
            MsgBox("Please see Administrator for further help.")
            Return
        End If
        ' Names and passwords are compared case-insensitively. A row with a matching name but a
        ' wrong or null password does not stop the loop, so a later row with the same name can
        ' still succeed.
        For Each ORow In OTable

            If LCase(Me.cboUser.Text) = LCase(ORow.chrUserName) Then
                LoginOK = "YES"
                If Not ORow.IschrPasswordNull AndAlso LCase(Me.txtPwd.Text) = LCase(ORow.chrPassword) Then
                    PwdOK = "YES"
                    procStatus = UCase(ORow.chrStatus)
                    wUser = Me.cboUser.Text
                    If ORow.blnAdmin Then
                        wChkAdmin = True
                    Else
                        wChkAdmin = False
                    End If
                    Exit For
                End If
            End If
        Next
        ' The attempt counts whatever the outcome. The checks below report an unknown name first,
        ' then a wrong password, then the account status.
        wCount = wCount + 1
        If LoginOK = "NO" Then
            MsgBox("User Name unknown.")
            Me.cboUser.Focus()
        ElseIf PwdOK = "NO" Then
            MsgBox("Password incorrect.")
            Me.txtPwd.Text = ""
            Me.txtPwd.Focus()
        ElseIf procStatus = "ACTIVE" Then
            CreateUserLogRec()
            wCount = 0
            Me.cboUser.Text = ""
            Me.txtPwd.Text = ""
            Me.cboUser.Focus()
            PlaySound("6")
            Try
                frmMenu.Show()
            Catch ex As Exception
                MsgBox("Could not open Menu")
            End Try
            CloseApp = False
            Me.Close()
        Else
            MsgBox("Login and Password now INACTIVE")
            Me.cboUser.Text = ""
            Me.txtPwd.Text = ""
            Me.cboUser.Focus()
        End If
    End Sub

    Private Sub txtPwd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPwd.KeyDown
        ' KeyValue 13 is Enter, so pressing Enter in the password box submits like the OK button.
        If e.KeyValue = 13 Then
            processOkay()
            e.Handled = True

        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        CloseApp = True
        Me.Close()
    End Sub

    Private Sub frmLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The flag is cleared first so that re-entering this handler does nothing. Session is
        ' reset here so the next start can show the registration prompt again.
        If CloseApp Then
            CloseApp = False ' Mono's Application.Exit closes this form again
            My.Settings.Session = False
            My.Settings.Save()
            Application.Exit()
        End If
    End Sub
    Private Sub CreateUserLogRec()
        Dim pstr As String
        Dim lcmdText As String
        Dim connTicket As Object
        Dim oCMD As System.Data.OleDb.OleDbCommand

        pstr = My.Settings.TicketDBConnectionString1
        ' OleDb binds ? placeholders by position, not by name, so the order of the AddWithValue
        ' calls below must match the column list.
        lcmdText = "INSERT INTO tblUserLog (chrLogUser, dtmLogin) " & "VALUES ( ?, ?)"
        connTicket = New System.Data.OleDb.OleDbConnection(pstr)
        connTicket.open()
        oCMD = New System.Data.OleDb.OleDbCommand(lcmdText, connTicket)
        Try
            oCMD.Parameters.AddWithValue("@chrLogUser", cboUser.Text)
            ' The login time is stored as the text form of Now, in the current culture's format,
            ' not as a date value.
            oCMD.Parameters.AddWithValue("@dtmLogin", CStr(Now()))
            oCMD.ExecuteNonQuery()
            oCMD.CommandText = lcmdText
        Finally
            connTicket.close()
        End Try
    End Sub

    Private Sub getUserNames()
        Dim strSQL As String
        Dim strConn As String
        Dim conn As System.Data.OleDb.OleDbConnection
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim dr As System.Data.OleDb.OleDbDataReader
        strConn = My.Settings.TicketDBConnectionString1
        strSQL = "SELECT chrUserName FROM tblUsers"
        conn = New System.Data.OleDb.OleDbConnection(strConn)

        cmd = New System.Data.OleDb.OleDbCommand(strSQL, conn)
        dr = Nothing
        Try
            conn.Open()
            dr = cmd.ExecuteReader

            ' Read data. 
            While dr.Read
                ' Every row is added, so duplicate names appear more than once. The combo keeps
                ' whatever items it already held.
                cboUser.Items.Add(dr.Item(0))
            End While
        Finally
            ' The reader is closed before the connection, and also when Open or ExecuteReader
            ' throws, since dr starts as Nothing.
            If dr IsNot Nothing Then dr.Close()
            conn.Close()
        End Try
    End Sub

    Private Sub txtPwd_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPwd.KeyUp

        Select Case (e.KeyCode)
            Case Keys.F7
                ' This is not saved here. The Close below runs FormClosing with CloseApp True,
                ' which calls My.Settings.Save, so the flag survives the restart.
                My.Settings.FirstTime = True
                MsgBox("Please restart your application." & vbCrLf &
                           "You will then be able to create a new" & vbCrLf &
                           "UserName and Password. These can be edited " & vbCrLf &
                           "when you are back in the Admin Section.", MsgBoxStyle.Information)
                CloseApp = True
                Me.Close()
        End Select


    End Sub
    Private Sub CheckDatabase()
        Dim path As String
        Dim tmpstr As String

        Dim provstr As String
        Dim fi As FileInfo
        Dim connstr As String
        Dim parts() As String
        connstr = My.Settings.TicketDBConnectionString1
        ' Takes the text after the second "=" as the file path. For example, Provider=X;Data
        ' Source="C:\t.mdb" splits into three parts, and the third, with its quotes removed, is
        ' C:\t.mdb.
        parts = connstr.Split("="c)
        path = parts(2)
        path = path.Replace("""", "")
        fi = New FileInfo(path)
        If fi.Exists Then
            OK = True
            Exit Sub
        End If
        dlgDatabaseNF.ShowDialog()
        ' If OK is still False after the dialog, the form closes without exiting, and Load then
        ' sees OK False and calls Application.Exit.
        If OK Then
            OpenWinExplorer()

            If True Then
                If pathName = "" Then
                    MsgBox("Database - no change", MsgBoxStyle.Information)
                    Exit Sub
                End If
                provstr = My.Settings.Provider

                ' The new connection string is the Provider setting with the quoted file path
                ' appended. It is saved both to settings and to the registry key connString.
                tmpstr = provstr & """" & pathName & """"
                Try
                    My.Settings.TicketDBConnectionString1 = tmpstr
                    My.Settings.Save()
                    WriteRegistry("connString", tmpstr)
                    MsgBox("Database change successful", MsgBoxStyle.Information)
                Catch
                    MsgBox("Database change failed", MsgBoxStyle.Exclamation)
                End Try
            Else
            End If
        Else
            CloseApp = False
            Me.Close()
        End If
    End Sub
    Private Sub OpenWinExplorer()
        Dim Dlg1 As New OpenFileDialog()
        Dim tmpstr As String = "Select Tickets database"
        Dim tmpstr1 As String
        tmpstr1 = "Access database" & "|*.MDB;*.mdb"
        Dlg1.Filter = tmpstr1
        Dlg1.Title = tmpstr

        If Dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            pathName = Dlg1.FileName
        Else
            Exit Sub
        End If
    End Sub
    Private Sub calcDaysFromInstall()
        Dim instDate As Date = My.Settings.InstallDate
        Dim currDate As Date = Date.Now
        Dim spanFromInstalld As System.TimeSpan = currDate.Subtract(instDate)
        ' Counts the days between the install date and now. A future install date gives a negative
        ' count, which never exceeds the 23-day trial threshold.
        days = CInt(CStr(DateDiff(DateInterval.Day, instDate, currDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)))
    End Sub
    Private Sub GetUserInfo()
        Dim userName As WindowsIdentity = System.Security.Principal.WindowsIdentity.GetCurrent

        ' Records the account name of the current Windows user in the registry value CurrUser each
        ' time the login form loads.
        WriteRegistry("CurrUser", userName.Name)
    End Sub
End Class
