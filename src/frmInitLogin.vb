''' <summary>
''' Sets up a first administrator account: it checks the user name and password, adds an active
''' admin row to the users table and writes that row to the database. On success it clears the
''' first-run settings, opens the menu form and closes. The Okay button and the Enter key in the
''' password box both run the same save routine. Cancel only clears the first-run flag, shows a
''' message and closes.
''' </summary>
Public Class frmInitLogin

    ''' <summary>
    ''' ValidateFields sets this and processOkay reads it right after; it stays true only when all
    ''' three checks pass.
    ''' </summary>
    Public valOkay As Boolean
    
    Private Sub frmInitLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkay.Click
        Call processOkay()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        My.Settings.FirstTime = False
        MsgBox("You may sign in as User(Admin), Password(admin)" + vbCrLf + "but should then choose a new User name and Password")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every check runs even after one fails, so several messages can appear and focus ends on the
    ''' last failing box; "admin" is refused in any letter case, such as "Admin".
    ''' </summary>
    Private Sub ValidateFields()

        valOkay = True

        If ChrUserNameTextBox.Text = "" Then
            MsgBox("User Name required")
            ChrUserNameTextBox.Focus()
            valOkay = False
        End If

        If LCase(ChrUserNameTextBox.Text) = "admin" Then
            MsgBox("Choose a different user name")
            ChrUserNameTextBox.Focus()
            valOkay = False
        End If
               
        If ChrPasswordTextBox.Text = "" Then
            MsgBox("Password required")
            ChrPasswordTextBox.Focus()
            valOkay = False
        End If

    End Sub

    Private Sub frmInitLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ChrUserNameTextBox.Focus()
    End Sub

    Private Sub ChrPasswordTextBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ChrPasswordTextBox.KeyDown
        If e.KeyValue = Keys.Enter Then
            Call processOkay()
            ' Enter is marked as handled so the text box does not process the key any further.
            e.Handled = True
        End If
    End Sub

    Private Sub processOkay()
        Call ValidateFields()

        If valOkay Then

            'Make changes now
            wChkAdmin = True
            Dim dr As DataRow = dsTickets.tblUsers.NewRow
            dr("chrUserName") = ChrUserNameTextBox.Text
            dr("chrPassword") = ChrPasswordTextBox.Text
            dr("blnAdmin") = True
            dr("chrStatus") = "ACTIVE"
            dsTickets.tblUsers.Rows.Add(dr)

            Me.Validate()
            TblUsersBindingSource.EndEdit()

            Try

                TblUsersTableAdapter.Connection.ConnectionString = My.Settings.TicketDBConnectionString1
                TblUsersTableAdapter.Update(dsTickets.tblUsers)

                ' The settings are cleared and saved only after the database write succeeds.
                My.Settings.FirstTime = False
                My.Settings.Init = False
                My.Settings.Save()
                frmMenu.Show()
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Catch ex As Exception
                ' RejectChanges on an added row takes it out of the table, so a retry does not add
                ' a second copy; the settings stay unchanged and the form stays open.
                dr.RejectChanges()
                MsgBox("Problem writing to Users table. Click Cancel.")
            End Try

            ChrUserNameTextBox.Focus()

        End If

    End Sub
End Class
