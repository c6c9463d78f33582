''' <summary>
''' Shows one report, chosen by name, for a date range. ShowReport pairs the name with a report
''' document and a source table, then collects the ticket IDs whose dtmTxCreated falls in the range
''' from dsTicketDBDataSet7's qryAttendees. It strips the source table's rows for other tickets,
''' binds the table and the Descr parameter, gives the report to crvReport and shows the form.
''' </summary>
Public Class frmReport

    ''' <summary>
    ''' Shows the report named in frmReportParms' list for the current event, limited to the tickets
    ''' made from wDtFrom to wDtTo ("yyyy,m,d"), with wDesc as its Descr parameter.
    ''' </summary>
    Public Sub ShowReport(ByVal name As String)
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim table As DataTable
        Select Case name
            Case "Attendees by Time" : rpt = New Library : table = TicketDBDataSet.dsTicketDBDataSet2.Tables("qryAttendees")
            Case "Attendees by Last Name" : rpt = New AttendeesByLast : table = TicketDBDataSet.dsTicketDBDataSet5.Tables("qryAttendees")
            Case "Detention Reminder" : rpt = New DetentionRem : table = TicketDBDataSet.dsTicketDBDataSet.Tables("qryAttendees")
            ' Any name not matched above falls through to the guest list.
            Case Else : rpt = New guestList : table = TicketDBDataSet.dsTicketDBDataSet6.Tables("qryGuestList") ' "Guest List"
        End Select
        Dim dtFrom As Date = Date.ParseExact(wDtFrom, "yyyy,M,d", Globalization.CultureInfo.InvariantCulture)
        ' Adding a day makes the upper bound exclusive, so tickets created at any time on the
        ' wDtTo day still pass the < test.
        Dim dtTo As Date = Date.ParseExact(wDtTo, "yyyy,M,d", Globalization.CultureInfo.InvariantCulture).AddDays(1)
        Dim tickets As New List(Of Integer)
        For Each r As DataRow In TicketDBDataSet.dsTicketDBDataSet7.Tables("qryAttendees").Rows
            If r("dtmTxCreated") >= dtFrom And r("dtmTxCreated") < dtTo Then tickets.Add(r("lngzTicketId"))
        Next
        ' Select() returns a separate array, so removing rows during the loop is allowed; the
        ' removed rows stay gone from the shared dataset table.
        For Each r As DataRow In table.Select()
            If Not tickets.Contains(r("lngzTicketId")) Then table.Rows.Remove(r)
        Next
        rpt.SetDataSource(table)
        rpt.SetParameterValue("Descr", wDesc)
        crvReport.ReportSource = rpt
        Me.Text = name
        Me.Show()
    End Sub

End Class
