''' <summary>
''' A modal password prompt that closes with OK only when the typed text matches the password of an
''' active admin row in tblUsers. Pressing OK runs confirmPassword, which sets the public found
''' flag; the dialog closes only when found is True, and callers can read found afterwards. On a
''' miss it shows a message, clears the box and refocuses it, leaving the dialog open.
''' </summary>
Public Class dlgDataMan

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        confirmPassword()
        If found = True Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reset at the start of each check, so it reflects only the latest OK press.
    ''' </summary>
    Public found As Boolean = False
    Private Sub confirmPassword()
        found = False
        Dim ODBC_SQL As String
        Dim Connect_Input As String


        Connect_Input = My.Settings.TicketDBConnectionString1

        ODBC_SQL = "SELECT * FROM tblUsers WHERE blnAdmin = True and " & _
                   "chrStatus = 'ACTIVE'"

        Dim objConn = New System.Data.OleDb.OleDbConnection(Connect_Input)
        objConn.open()

        Dim Sql_command As OleDb.OleDbCommand = objConn.CreateCommand()

        Sql_command.CommandText = ODBC_SQL
        Dim Sql_Reader As OleDb.OleDbDataReader = Nothing
        Try
        Sql_Reader = Sql_command.ExecuteReader()


        While Sql_Reader.Read()
            ' Both sides are upper-cased, so typing "abc" matches a stored "ABC"; rows with a null
            ' password are skipped, and the loop stops at the first match.
            If Not IsDBNull(Sql_Reader.Item("chrPassword")) AndAlso UCase(tbPassword.Text) = UCase(Sql_Reader.Item("chrPassword")) Then
                found = True
                Exit While
            End If
        End While

        Finally
            ' The reader stays Nothing if ExecuteReader threw, hence the check.
            If Sql_Reader IsNot Nothing Then Sql_Reader.Close()
            objConn.close()
        End Try

        If found = True Then
            Exit Sub
        Else
            MsgBox("Invalid password", MsgBoxStyle.Information)
            tbPassword.Text = ""
            tbPassword.Focus()
        End If


    End Sub

    Private Sub dlgDataMan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tbPassword_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPassword.MouseLeave
    End Sub

    ''' <summary>
    ''' Clears any earlier entry and places the cursor in the password box once the dialog is
    ''' visible.
    ''' </summary>
    Private Sub dlgDataMan_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        tbPassword.Text = ""
        tbPassword.Focus()
    End Sub
End Class
