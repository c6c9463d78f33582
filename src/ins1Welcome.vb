Imports System.IO
Public Class ins1Welcome

    ''' <summary>
    ''' Ends the whole application, not only this form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Application.Exit()
    End Sub

    Private Sub ins1Welcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnBack.Enabled = False
        ' Update the two connection strings just in case the .config file has been upgraded from an earlier version.
        Dim rc As Integer
        ' A nonzero result is a failure. The user is warned, but loading continues and the folder
        ' is still created.
        rc = UpdateDBConnections()
        If rc <> 0 Then
            MsgBox("Connection String swap FAILED! Call vendor", MsgBoxStyle.OkOnly)
        Else
            'no message to user necessary
        End If

        CreateDir()

        btnNext.Focus()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' for fresh install, remove registry settings to ensure ins2 and ins4 will be set up.
        Call WriteRegistry("Mode", "")
        Call WriteRegistry("RegNo", "")
        Call WriteRegistry("School", "")
        Call WriteRegistry("LicUser", "") 'block the update control limiting process.
        ' Saved before ins2EULA is shown so FirstTime is persisted even if the application exits
        ' during later steps.
        My.Settings.FirstTime = True
        My.Settings.Save()
        With ins2EULA
            .Show()
        End With
        Me.Close()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

    End Sub

    Private Sub CreateDir()
        ' ensure the Deletions folder exists under the files path (first run up)
        Dim scriptPath As Object = My.Settings.FilesPathName
        ' FilesPathName is joined to "Deletions" directly, so it must end with a separator; for
        ' example "C:\Data\" gives "C:\Data\Deletions".
        Dim scriptDirInfo As DirectoryInfo = New DirectoryInfo(scriptPath & "Deletions")
        If Not scriptDirInfo.Exists Then
            ' Skipped when the folder already exists, so repeated runs leave it unchanged.
            scriptDirInfo.Create()
        End If
    End Sub


End Class
