''' <summary>
''' Collects report parameters in a dialog and hands them back through shared variables rather than
''' a return value. On load it reads wReportName to prefill the name and description for "Library"
''' and lock the report drop-down. OK stores both dates as "yyyy,m,d" strings, the description and
''' return code "OK" before closing. Cancel sets only the return code. Each control's Enter handler
''' swaps the status-strip hint as focus moves.
''' </summary>
Public Class frmReportParms
    Private Sub frmReportParms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tsMsg.Text = "Select/Enter Report parameters"
        ' Any other report name leaves the name and description blank and the drop-down enabled.
        Select Case wReportName
            Case "Library"
                txtReportName.Text = "Attendees by Time"
                txtDesc.Text = txtReportName.Text
                cboReport.Enabled = False
            Case Else
        End Select
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Both picker texts go through cvtDate, which throws if the text is not a date, leaving
        ' the return code unchanged.
        wDtFrom = cvtDate(dpFrom.Text)
        wDtTo = cvtDate(dpTo.Text)
        wDesc = txtDesc.Text
        wReturnCode = "OK"
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Dates and description keep whatever they held before, so callers must check the return
        ' code first.
        wReturnCode = "Cancel"
        Me.Close()
    End Sub

    Private Sub dpFrom_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dpFrom.Enter
        tsMsg.Text = "Select Start Date"
    End Sub

    Private Sub dpTo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dpTo.Enter
        tsMsg.Text = "Select End Date"
    End Sub

    Private Sub txtDesc_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDesc.Enter
        tsMsg.Text = "Custom Report Description"
    End Sub

    Private Sub cboReport_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReport.Enter
        tsMsg.Text = "Select value from drop down box"
    End Sub

    Private Sub btnOK_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Enter
        tsMsg.Text = "RUN report"
    End Sub

    Private Sub btnCancel_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Enter
        tsMsg.Text = "CANCEL operation"
    End Sub

    ''' <summary>
    ''' Turns the picker's short-date text into "yyyy,m,d" without adding zero padding, so
    ''' "m/d/yyyy" becomes "yyyy,m,d". It reads the text in the current culture's date format;
    ''' text that is not a date throws when parsed.
    ''' </summary>
    Private Function cvtDate(ByVal dt As String) As String
        Dim dSF As Char() = New Char(0) {}
        dSF(0) = "/"c
        Dim dVals() As String
        Dim wMM, wDD, wYYYY As String
        ' The invariant culture guarantees "/" separators, so Split yields month, day, year in
        ' that order whatever the user's locale.
        dVals = Date.Parse(dt).ToString("M/d/yyyy", System.Globalization.CultureInfo.InvariantCulture).Split(dSF)
        wMM = dVals(0)
        wDD = dVals(1)
        wYYYY = dVals(2)
        Return wYYYY & "," & wMM & "," & wDD
    End Function

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ShowTopicID(1, 14)
    End Sub
End Class
