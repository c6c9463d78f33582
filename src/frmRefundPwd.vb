''' <summary>
''' Accepts a password and closes with DialogResult.OK only when it matches, ignoring letter case,
''' the password of some tblUsers row with blnAdmin True and chrStatus 'ACTIVE'. The OK button and
''' the Enter key both run processOK, which opens its own connection, scans the rows, and closes the
''' reader and connection before deciding. A failed check shows a message and clears the box,
''' leaving the dialog open for retries.
''' </summary>
Public Class frmRefundPwd

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        processOK()
        
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Cancel tells the ShowDialog caller no password was accepted.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmRefundPwd_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Cleared on each showing so a reused form does not keep the previous entry.
        Me.tbPassword.Text = ""
        Me.tbPassword.Focus()

    End Sub

    Private Sub tbPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbPassword.KeyDown

        If e.KeyValue = Keys.Enter Then

            processOK()
            e.Handled = True

        End If

    End Sub

    Private Sub processOK()

        Dim password As String
        Dim dbConnect As Object
        Dim dbReader As OleDb.OleDbDataReader
        Dim dbQuery As OleDb.OleDbCommand
        Dim SQL As String
        Dim dbConnectionString As String
        Dim matchFound As Boolean = False

        dbConnectionString = My.Settings.TicketDBConnectionString1

        'query db for office personnel
        SQL = "SELECT * FROM tblUsers WHERE blnAdmin = True and chrStatus = 'ACTIVE'"

        'connect to db
        dbConnect = New OleDb.OleDbConnection(dbConnectionString)

        'open the db
        dbConnect.open()

        'create an access db command
        dbQuery = dbConnect.CreateCommand

        'set command text to the query string variable
        dbQuery.CommandText = SQL

        dbReader = dbQuery.ExecuteReader

        Do While dbReader.Read()

            ' Both sides are upper-cased, so "abc" matches a stored "ABC"; IsDBNull skips NULL
            ' passwords before UCase sees them.
            If Not IsDBNull(dbReader.Item("chrPassword")) AndAlso UCase(Me.tbPassword.Text) = UCase(dbReader.Item("chrPassword")) Then
                matchFound = True
                Exit Do
            End If

        Loop

        dbReader.Close()

        dbConnect.close()

        If matchFound = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The dialog stays open and the cleared box is refocused for another try.
            MsgBox("Invalid password", Microsoft.VisualBasic.MsgBoxStyle.Information)
            Me.tbPassword.Text = ""
            Me.tbPassword.Focus()
        End If

    End Sub

End Class
