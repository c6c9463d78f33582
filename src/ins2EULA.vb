Public Class ins2EULA
    Private Sub ins2EULA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'fills the richtext box with data from the EULA file
        Dim aFile As String = "eula.rtf"
        Dim aessentials As String = My.Settings.FilesPathName & aFile
        'read eula data from file
        RichTextBox1.LoadFile(aFile)
        btnAgree.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'user wants out
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Settings set here are written only by the save in FormClosing, so they must all be assigned
    ''' before Me.Close.
    ''' </summary>
    Private Sub btnAgree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgree.Click
        'user wants to agree
        'stores the EULA value in the settings
        My.Settings.EULA = "Agree"
        My.Settings.InstallDate = Now
        WriteRegistry("Install_Date", Now)
        WriteRegistry("Name", "Ticketing 4 Schools")
        'bring up the Register General Menu
        frmRegPrompt.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Decline also sets RunMode back to Install before returning to the welcome step.
    ''' </summary>
    Private Sub btnDisagree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisagree.Click
        'user does not agree.  No CD Key given
        'stores the Disagree value in the settings
        My.Settings.EULA = "Disagree"
        My.Settings.RunMode = "Install"
        ins1Welcome.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Agree and Disagree both end with Me.Close, so this is where their settings reach disk.
    ''' </summary>
    Private Sub ins2EULA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub
End Class
