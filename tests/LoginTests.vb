''' <summary>
''' Drives the login form through failed attempts and a good one against a fresh database, while
''' Modals records each message box. The run-mode settings and the two logged-in globals are saved
''' first and restored afterwards, because a good login changes them and opens the menu form.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub LoginRefusesWrongAndInactiveUsersAndLogsAGoodOne()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        Dim saved() As Object = {s.RunMode, s.FirstTime, s.Mode, s.Session, Tickets.Module1.wUser, Tickets.Module1.wChkAdmin}
        Using db As TestDb = TestDb.Fresh(), m As New Modals
            ' A user added in Users has no status until Admin makes it active.
            TestDb.Sql("INSERT INTO tblUsers (chrUserName, chrPassword, blnAdmin, chrStatus) VALUES ('newbie', 'pw', ?, ?)", DBNull.Value, DBNull.Value)
            ' One saved in Users with no password.
            TestDb.Sql("INSERT INTO tblUsers (chrUserName, chrStatus) VALUES ('nopw', 'ACTIVE')")
            s.RunMode = "Run" : s.FirstTime = False : s.Mode = "DEMO" : s.Session = True
            Using f As New Tickets.frmLogin
                f.Show()
                ' In order: an unknown name, a wrong password, a user with no status, a user with
                ' no password tried with an empty one, and finally Admin with the right password
                ' on a form that has already refused four times. That last try gets the
                ' administrator message instead of a login.
                For Each attempt As String() In {({"nobody", "admin"}), ({"Admin", "wrong"}), ({"newbie", "pw"}), ({"nopw", ""}), ({"Admin", "admin"})}
                    f.cboUser.Text = attempt(0)
                    f.txtPwd.Text = attempt(1)
                    f.btnOkay.PerformClick()
                Next
            End Using
            Assert.Equal({"User Name unknown.", "Password incorrect.", "Login and Password now INACTIVE", "Password incorrect.", "Please see Administrator for further help."}, m.Messages.ToArray())
            ' No attempt on the first form wrote a login row, not even the fifth one with the
            ' right password.
            Assert.False(TestDb.Sql("SELECT * FROM tblUserLog").Read())
            ' A new form does not refuse, so the same credentials now log in, write a row stamped
            ' with the current time and set both globals.
            Using f As New Tickets.frmLogin
                f.Show()
                f.cboUser.Text = "Admin"
                f.txtPwd.Text = "admin"
                f.btnOkay.PerformClick()
            End Using
            Dim log As Object = TestDb.Sql("SELECT chrLogUser, dtmLogin FROM tblUserLog")
            Assert.True(log.Read())
            Assert.Equal("Admin", log(0))
            Assert.InRange(CDate(log(1)), Now.AddMinutes(-1), Now)
            Assert.Equal("Admin", Tickets.Module1.wUser)
            Assert.True(Tickets.Module1.wChkAdmin)
            ' A good login leaves the default menu form created; disposing it keeps it from
            ' staying open into other tests.
            Tickets.My.MyProject.Forms.frmMenu.Dispose()
        End Using
        s.RunMode = saved(0) : s.FirstTime = saved(1) : s.Mode = saved(2) : s.Session = saved(3) : Tickets.Module1.wUser = saved(4) : Tickets.Module1.wChkAdmin = saved(5)
        s.Save()
    End Sub

End Class
