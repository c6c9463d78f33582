''' <summary>
''' Password-gated maintenance screen for the application's stored settings. On load it shows
''' frmZZZPwd modally and fills the controls from My.Settings only when that dialog returns OK,
''' otherwise it closes at once. Save copies the controls back into settings and mirrors the mode
''' and any cleared license fields into the registry through WriteRegistry. Reset puts both stores
''' back to first-run values and closes. loadScreen is the only routine that repopulates the
''' controls, shared by Load and Refresh.
''' </summary>
Public Class frmZZZ

    Private Sub frmZZZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ShowDialog blocks until the password form closes, so its DialogResult is final when read
        ' below.
        frmZZZPwd.ShowDialog()
        Select Case frmZZZPwd.DialogResult
            Case Windows.Forms.DialogResult.OK
                loadScreen()
            Case Else
                MsgBox("Not permitted!", MsgBoxStyle.Exclamation)
                ' Closing inside Load means loadScreen never runs, so no settings are exposed.
                Me.Close()
        End Select
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings.RunMode = cboRunMode.Text
        My.Settings.EULA = cboEULA.Text
        My.Settings.FirstTime = cbFirstTime.Checked
        My.Settings.Registered = cbRegistered.Checked
        My.Settings.Mode = cboMode.Text
        ' Parses the picker's short-format text with the current culture, as loadScreen writes it.
        My.Settings.InstallDate = CDate(DateTimePicker1.Text)

        'Code to allow Demo mode to be reset.
        WriteRegistry("Mode", cboMode.Text)

        ' Each clear option acts only on the exact text "Yes". loadScreen resets all four to "No",
        ' so a Refresh drops pending clears.
        If cboClearSchool.Text = "Yes" Then
            My.Settings.SchoolName = ""
            WriteRegistry("School", "")
        End If

        If cboClearUser.Text = "Yes" Then
            My.Settings.UserName = ""
            WriteRegistry("LicUser", "")
        End If

        If cboClearMac.Text = "Yes" Then
            My.Settings.MACAddress = ""
        End If

        ' This block must stay after the earlier writes because it overrides them. For example,
        ' with cboMode "FULL" and this option "Yes", registry Mode ends as "NEW" and InstallDate
        ' as 01/01/2001.
        If cboClearRegNo.Text = "Yes" Then
            My.Settings.RegNumber = ""
            WriteRegistry("RegNo", "")
            WriteRegistry("Mode", "NEW")
            My.Settings.InstallDate = "01/01/2001"
        End If
        ' Without Save, the changed settings last only for the current session.
        My.Settings.Save()

    End Sub

    Private Sub btnEdtHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdtHelp.Click
        frmHelpEdit.Show()

    End Sub

    Private Sub loadScreen()
        cboRunMode.Text = My.Settings.RunMode
        cboEULA.Text = My.Settings.EULA
        cbFirstTime.Checked = My.Settings.FirstTime
        cbRegistered.Checked = My.Settings.Registered
        cboMode.Text = My.Settings.Mode
        cboClearSchool.Text = "No"
        cboClearUser.Text = "No"
        cboClearMac.Text = "No"
        cboClearRegNo.Text = "No"
        DateTimePicker1.Text = My.Settings.InstallDate.ToShortDateString
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        loadScreen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the picker changes here; nothing is stored until Save.
        DateTimePicker1.Text = "01/01/2001"
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'Code to allow Demo mode to be reset.
        WriteRegistry("RegNo", "")
        WriteRegistry("School", "")
        WriteRegistry("LicUser", "")
        ' The registry Mode is blanked here while the Mode setting becomes "NEW", unlike btnSave,
        ' which writes "NEW" to both.
        WriteRegistry("Mode", "")
        WriteRegistry("Install_Date", "01/01/2001")

        My.Settings.RegNumber = ""
        My.Settings.Registered = False
        My.Settings.EULA = ""
        My.Settings.SchoolName = ""
        My.Settings.UserName = ""
        My.Settings.Mode = "NEW"
        My.Settings.InstallDate = "01/01/2001"
        My.Settings.RunMode = "Install"
        My.Settings.FirstTime = True
        My.Settings.UsePictures = False
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
