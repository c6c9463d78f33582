''' <summary>
''' Shows the trial days left since the saved install date and stores the user's choice of Purchase,
''' Register or Demo in RegDlgResponse before closing.
''' </summary>
Public Class dlgRegNow

  Private Sub dlgRegNow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim d As New DateTime
    d = My.Settings.InstallDate
    Dim tdiff As TimeSpan
    Dim today As DateTime = DateTime.Now
    tdiff = today.Subtract(d)
    Dim daysleft As Integer
    ' Counts day boundaries crossed since installation, so installing ten days ago gives 30 - 10 =
    ' 20.
    daysleft = 30 - CDbl(CStr(DateDiff(DateInterval.Day, d, today)))
    tbDays.Text = daysleft
    ' At zero or fewer days, only Purchase and Register stay usable.
    If daysleft < 1 Then
      btnDemo.Enabled = False
      RichTextBox1.Text = "The 30 day Demo period has expired. Please click Purchase; or Register with a valid Registration number - which you should have received in an email from RalriVex."
    End If
  End Sub

  Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
    ' No DialogResult is set here, so callers can tell Purchase apart only through RegDlgResponse.
    RegDlgResponse = "Purchase"
    Me.Close()
  End Sub

  Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
    Me.DialogResult = Windows.Forms.DialogResult.OK
    RegDlgResponse = "Register"
    Me.Close()
  End Sub

  Private Sub btnDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDemo.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    RegDlgResponse = "Demo"
    Me.Close()
  End Sub
End Class
