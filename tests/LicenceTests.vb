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

End Class
