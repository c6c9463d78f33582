''' <summary>
''' On load, shows the default My.Forms instance of frmLogin beside this form; Button1 exits the
''' whole application.
''' </summary>
Public Class frmAAA


    Private Sub frmAAA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Forms.frmLogin.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub
End Class
