''' <summary>
''' Exercises the developer screens. The password dialog must cancel on a wrong password. With
''' clearing chosen, the developer form must show the stored install date and then empty the
''' registration number in both settings and registry, through either its Save or its Reset button.
''' The second test snapshots every setting and the program's registry values first, then puts them
''' back in Finally, so a failing assertion leaves no state behind for other tests.
''' </summary>
Public Class LicenceTests

    <Fact>
    Public Sub DeveloperScreenRefusesAWrongPassword()
        Using f As New Tickets.frmZZZPwd
            f.Show()
            f.tbPwd.Text = "letmein"
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.Cancel, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub DeveloperScreenShowsTheInstallDateAndClearsTheRegistrationNumber()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim settings0 As Dictionary(Of String, Object) = s.Properties.Cast(Of Configuration.SettingsProperty)().ToDictionary(Function(p) p.Name, Function(p) s(p.Name))
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Tickets")
        Dim registry0 As Dictionary(Of String, Object) = key.GetValueNames().ToDictionary(Function(n) n, Function(n) key.GetValue(n))
        key.Close()
        Try
            ' The password dialog is answered OK; its password is not used here.
            Using m As New Modals(Sub(pwd) pwd.DialogResult = DialogResult.OK)
                ' The same setup runs once per button. Each pass rewrites the install date and
                ' number first, because the previous pass cleared them.
                For Each reset As Boolean In {False, True}
                    s.InstallDate = New Date(2026, 3, 4, 15, 30, 0)
                    s.RegNumber = "ABCD"
                    Tickets.Module1.WriteRegistry("RegNo", "ABCD")
                    Using f As New Tickets.frmZZZ
                        f.Show()
                        Assert.Equal(New Date(2026, 3, 4), f.DateTimePicker1.Value.Date)
                        f.cboClearRegNo.Text = "Yes"
                        If reset Then f.btnReset.PerformClick() Else f.btnSave.PerformClick()
                    End Using
                    Dim regNo As String = Nothing
                    Tickets.Module1.ReadRegistry("RegNo", regNo)
                    Assert.Equal("", regNo)
                    Assert.Equal("", s.RegNumber)
                    ' Both buttons also set the install date back to a fixed default, checked here
                    ' after the form is disposed.
                    Assert.Equal(New Date(2001, 1, 1), s.InstallDate)
                Next
            End Using
        Finally
            key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Tickets")
            For Each name As String In {"RegNo", "Mode", "School", "LicUser", "Install_Date"}
                ' Names absent before the test are deleted rather than set; DeleteValue with False
                ' ignores a name that is already missing.
                If registry0.ContainsKey(name) Then key.SetValue(name, registry0(name)) Else key.DeleteValue(name, False)
            Next
            key.Close()
            For Each value As KeyValuePair(Of String, Object) In settings0
                s(value.Key) = value.Value
            Next
            s.Save()
        End Try
    End Sub

End Class
