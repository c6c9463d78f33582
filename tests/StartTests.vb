''' <summary>
''' Drives program start-up: the install wizard making the first administrator, a cancelled first
''' run, and the choice of database at login or in Admin. The constructor snapshots every setting
''' and the program's registry values before each test. Dispose closes all open forms, writes the
''' settings back and makes the registry match the snapshot, deleting any values the test added.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Private ReadOnly s As Tickets.My.MySettings = Tickets.My.MySettings.Default
    Private ReadOnly _settings As New Dictionary(Of String, Object)
    Private ReadOnly _registry As New Dictionary(Of String, Object)

    ''' <summary>A start changes settings and the registry; each test puts them back.</summary>
    Public Sub New()
        For Each p As Configuration.SettingsProperty In s.Properties
            _settings(p.Name) = s(p.Name)
        Next
        Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Tickets")
        For Each name As String In rk.GetValueNames()
            _registry(name) = rk.GetValue(name)
        Next
        rk.Close()
    End Sub

    <Fact>
    Public Sub InstallWizardMakesTheFirstAdministrator()
        Using db As TestDb = TestDb.Fresh(), m As New Modals(AddressOf FirstAdministrator)
            s.RunMode = "" : s.Mode = "NEW" : s.FilesPathName = IO.Path.GetDirectoryName(db.Path) & "/"
            Tickets.My.MyProject.Forms.ins1Welcome.Show()
            Tickets.My.MyProject.Forms.ins1Welcome.btnNext.PerformClick()
            ' Disagreeing with the licence returns to the welcome screen, so the wizard is walked
            ' again and agreed to this time.
            Tickets.My.MyProject.Forms.ins2EULA.btnDisagree.PerformClick()
            Assert.True(Tickets.My.MyProject.Forms.ins1Welcome.Visible)
            Tickets.My.MyProject.Forms.ins1Welcome.btnNext.PerformClick()
            Tickets.My.MyProject.Forms.ins2EULA.btnAgree.PerformClick()
            Dim prompt As Tickets.frmRegPrompt = Tickets.My.MyProject.Forms.frmRegPrompt
            prompt.tbUserName.Text = "Pat"
            prompt.tbSchoolName.Text = "Lincoln High"
            ' After the second button the copy is in DEMO mode and the school's own name is stored
            ' as an active administrator. The one message seen is the refusal of the name tried
            ' first.
            prompt.btnTwo.PerformClick()
            Assert.Equal("DEMO", s.Mode)
            Assert.Equal({"Choose a different user name"}, m.Messages.ToArray())
            Dim r As Object = TestDb.Sql("SELECT blnAdmin, chrStatus FROM tblUsers WHERE chrUserName = 'pat'")
            Assert.True(r.Read())
            Assert.True(r(0))
            Assert.Equal("ACTIVE", r(1))
            Assert.True(Tickets.My.MyProject.Forms.frmMenu.Visible)
        End Using
    End Sub

    ' frmInitLogin first gets "admin", then a name of the school's own (after Modals' turn, so it answers the message).
    Private Sub FirstAdministrator(ByVal f As Form)
        Dim first As Tickets.frmInitLogin = TryCast(f, Tickets.frmInitLogin)
        ' Any other modal window is cancelled.
        If first Is Nothing Then f.DialogResult = DialogResult.Cancel : Return
        first.BeginInvoke(Sub()
                              first.ChrUserNameTextBox.Text = "admin"
                              first.ChrPasswordTextBox.Text = "pw1"
                              first.btnOkay.PerformClick()
                              ' Only the name changes for the second try; the password typed
                              ' before stays in its box.
                              first.ChrUserNameTextBox.Text = "pat"
                              first.btnOkay.PerformClick()
                          End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunCancelledLeadsToTheLoginNotTheMenu()
        ' The first-run login form is cancelled through its own button once its modal loop runs;
        ' any other dialog is cancelled.
        Using db As TestDb = TestDb.Fresh(), m As New Modals(Sub(f) If TypeOf f Is Tickets.frmInitLogin Then f.BeginInvoke(Sub() CType(f, Tickets.frmInitLogin).btnCancel.PerformClick()) Else f.DialogResult = DialogResult.Cancel)
            s.RunMode = "Run" : s.FirstTime = True : s.Mode = "DEMO" : s.Session = True
            ' With FirstTime set and the first-run form cancelled, start-up ends with the sign-in
            ' hint and does not show the menu.
            Start()
            Assert.StartsWith("You may sign in as User(Admin)", m.Last)
            Assert.False(Tickets.My.MyProject.Forms.frmMenu.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseChosenAtStartOrInAdminIsTheOneUsedNext()
        Using db As TestDb = TestDb.Fresh(), m As New Modals(Sub(f) If TypeOf f Is Tickets.dlgDatabaseNF Then CType(f, Tickets.dlgDatabaseNF).OK_Button.PerformClick() Else f.DialogResult = DialogResult.Cancel)
            ' The connection string in use is the fresh database, which the second start must
            ' keep.
            Dim chosen As String = s.TicketDBConnectionString1
            Dim other As String = IO.Path.Combine(IO.Path.GetDirectoryName(db.Path), "Other.mdb")
            IO.File.Copy(db.Path, other)
            ' Admin chose a database that has since gone.
            s.TicketDBConnectionString1 = s.Provider & """" & other & ".gone"""
            Tickets.Module1.WriteRegistry("connString", s.TicketDBConnectionString1)
            s.RunMode = "Run" : s.FirstTime = False : s.Mode = "DEMO" : s.Session = True
            m.Files.Enqueue(db.Path)
            Start()
            Assert.Equal({"Database change successful"}, m.Messages.ToArray())
            ' A second start must keep the database just chosen rather than return to the missing
            ' one.
            Start()
            Assert.Equal(chosen, s.TicketDBConnectionString1)
            ' The shared TabPage is set to 2 while the admin form is open and restored afterwards.
            Dim tab As Integer = Tickets.Module1.TabPage
            Tickets.Module1.TabPage = 2
            m.Files.Enqueue(other)
            Using admin As New Tickets.frmAdmin
                admin.Show()
                admin.btnDB.PerformClick()
            End Using
            Tickets.Module1.TabPage = tab
            ' An upgraded .config starts from the default database.
            s.TicketDBConnectionString1 = s.Properties("TicketDBConnectionString1").DefaultValue
            Start()
            ' Even with the setting at its default, start-up comes back to the database chosen in
            ' Admin. That choice alone added the second message.
            Assert.Equal(s.Provider & """" & other & """", s.TicketDBConnectionString1)
            Assert.Equal(2, m.Messages.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Showing a login form runs its start-up, after which its user list must include Admin.
    ''' </summary>
    Private Shared Sub Start()
        Using f As New Tickets.frmLogin
            f.Show()
            Assert.Contains("Admin", f.cboUser.Items.Cast(Of String)())
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Every open form is disposed first, so none outlives the test holding settings it read.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        For Each name As String In _settings.Keys
            s(name) = _settings(name)
        Next
        s.Save()
        Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Tickets")
        For Each name As String In rk.GetValueNames()
            ' Values the test created are removed before the snapshot's values are written back.
            If Not _registry.ContainsKey(name) Then rk.DeleteValue(name)
        Next
        For Each name As String In _registry.Keys
            rk.SetValue(name, _registry(name))
        Next
        rk.Close()
    End Sub
End Class
