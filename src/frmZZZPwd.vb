''' <summary>
''' Modal password prompt: the OK button, or Enter in the text box, compares the typed text with a
''' fixed string. On a match, DialogResult stays OK. On a mismatch, it becomes Cancel and the form
''' closes. The Cancel button also returns Cancel.
''' </summary>
Public Class frmZZZPwd

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        processOK()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub frmZZZPwd_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        tbPwd.Text = ""
        tbPwd.Focus()
    End Sub

    Private Sub tbPwd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbPwd.KeyDown

        If e.KeyValue = Keys.Enter Then
            processOK()
            e.Handled = True
        End If

    End Sub

    Private Sub processOK()
        ' OK is set first, so a match needs no further step; only the mismatch branch overrides
        ' it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        If tbPwd.Text = "PASSWORD_PLACEHOLDER" Then

        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

End Class
