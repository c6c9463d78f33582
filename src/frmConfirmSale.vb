''' <summary>
''' Shows a sale for confirmation, filling the student name, amount due and printer from shared
''' values and settings, then either confirms it or prints a receipt ticket. In reprint mode OK
''' stays disabled until a page has been drawn, so the ticket must print before the dialog can close
''' with OK. Printing goes through the print document's page handler. That handler picks the ticket
''' number, either a stored reprint number or one past the highest in the transaction table, and
''' draws the receipt from top to bottom. OK, Cancel and a successful print each set both the dialog
''' result and the shared confirmed flag before closing.
''' </summary>
Public Class frmConfirmSale

#Region "Confirm"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' The shared flag mirrors the dialog result, so code outside the form can see the outcome
        ' after it closes.
        wConfirmed = True

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        ' Cancel clears the shared flag as well as setting the Cancel result.
        wConfirmed = False

        Me.Close()
    End Sub

#End Region


    Private Sub frmConfirmSale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtStuName.Text = wStuName
        ' CDec followed by the "C" format gives currency text for the current culture, e.g. 5
        ' becomes "$5.00" under US settings; the receipt later prints this same text.
        txtAmountDue.Text = CDec(wAmountDue).ToString("C")
        txtPrinter.Text = My.Settings.Printer

        ' In reprint mode OK is disabled, leaving only Print or Cancel; the page handler or a
        ' print failure enables it again.
        If printReceipt Then
            Me.Text = " REPRINT RECEIPT"
            TextBox1.Text = "Print receipt/ticket only" & vbCrLf & "Make sure printer is attached."
            btnOK.Enabled = False
        Else
            Me.Text = " CONFIRM SALE"
            btnOK.Enabled = True
        End If


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim p As Boolean

        ' can be used to check printer is valid
        With PrintDocument1.PrinterSettings
            p = .IsValid
        End With


        ' send to print queue
        Try
            ' An empty printer setting leaves the document on its default printer.
            If My.Settings.Printer <> "" Then PrintDocument1.PrinterSettings.PrinterName = My.Settings.Printer
            ' Print raises PrintPage, which assigns the ticket number and draws the receipt before
            ' control returns here.
            PrintDocument1.Print()
        Catch ex As Exception
            ' On failure the form leaves reprint mode and enables OK, so the sale can still be
            ' confirmed without a ticket; the dialog stays open.
            printReceipt = False
            btnOK.Enabled = True
            MsgBox("Problem with printer")
            Return
        End Try


        ' The dialog closes with OK once printing has gone through.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        wConfirmed = True

        Me.Close()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' -------  Print Document

        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias

        'Printing Fonts
        Dim fPrintSchool As New Font("Arial Narrow", 11, FontStyle.Bold)
        Dim fPrintName As New Font("Times New Roman", 16, FontStyle.Bold)
        Dim fPrintText As New Font("Arial", 11)
        Dim fPrintFooter As New Font("Arial", 8)
        Dim fPrintBarcode As New Font("IDAutomationHC39M", 14)

        Dim marginLeft, x, y, w, h, marginRight, marginTop, marginBottom As Integer
        Dim liPrint As String
        Dim liTopMargin, liLeftMargin As Integer

        liTopMargin = 0
        liLeftMargin = 0

        ' retrieve info from displayed items
        liPrint = My.Settings.SchoolName
        ' The asterisks are the Code 39 start and stop characters that the barcode font needs to
        ' render a scannable code.
        Dim pcBarcode As String = "*" & wBarcode & "*"


        ' get next ticket Id
        If wReprintTicket > 0 Then
            ' A pending reprint number is used once and then cleared, so the next print draws a
            ' fresh number.
            wTicket = wReprintTicket
            wReprintTicket = 0
        Else
            ' GetMaxKey stores the highest recorded ticket in wTicket, and adding one gives the
            ' next, so an empty table yields ticket 1.
            GetMaxKey()
            wTicket += 1

        End If

        ' -------- print receipt


        e.Graphics.DrawString(liPrint, fPrintSchool, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        ' Rows stack by adding to the top offset: school at 0, event at 36, event date at 60, name
        ' at 96, paid at 114, type at 132, print time at 150 and ticket at 168.
        liTopMargin = liTopMargin + 36

        ' Event
        e.Graphics.DrawString(wEventName, fPrintName, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        liTopMargin = liTopMargin + 24

        ' "Date"
        e.Graphics.DrawString(wEventDate, fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        liTopMargin = liTopMargin + 36

        ' "Name:"
        e.Graphics.DrawString("NAME:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
        ' student name from database
        e.Graphics.DrawString(wStuName, fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)

        liTopMargin = liTopMargin + 18

        ' "Paid:"
        e.Graphics.DrawString("PAID:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
        ' amount value
        e.Graphics.DrawString(txtAmountDue.Text, fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)

        liTopMargin = liTopMargin + 18

        ' "Type:"
        e.Graphics.DrawString("TYPE:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
        ' student type
        e.Graphics.DrawString(wStuType, fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)

        liTopMargin = liTopMargin + 18

        ' date
        e.Graphics.DrawString("DATE:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
        ' date
        e.Graphics.DrawString(CStr(Now), fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)

        liTopMargin = liTopMargin + 18

        'ticket id
        e.Graphics.DrawString("TICKET:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
        ' Values are drawn at x 75 throughout, forming a second column beside the labels.
        e.Graphics.DrawString(CStr(wTicket), fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)


        ' With a host name, the guest label and the name take two more rows, which puts the
        ' barcode at 222; without one the offset skips 36 and the barcode sits at 204.
        If Not wHostName = "" Then
            liTopMargin = liTopMargin + 18
            e.Graphics.DrawString("GUEST OF:", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)
            liTopMargin = liTopMargin + 18
            e.Graphics.DrawString(wHostName, fPrintText, System.Drawing.Brushes.Black, 75, liTopMargin)
            liTopMargin = liTopMargin + 18
        Else
            'advance margin
            liTopMargin = liTopMargin + 36
        End If

        ' bar code
        ' student id code
        e.Graphics.DrawString(pcBarcode, fPrintBarcode, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        ' The 84 gap leaves room for the taller barcode glyphs before the closing lines.
        liTopMargin = liTopMargin + 84

        ' "Keep this"
        e.Graphics.DrawString("Please keep this ticket", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        liTopMargin = liTopMargin + 18

        ' line
        e.Graphics.DrawString("++++++++++++++++++++++++", fPrintText, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        ' footer

        liTopMargin = liTopMargin + 24
        e.Graphics.DrawString("vendorsite.example", fPrintFooter, System.Drawing.Brushes.Black, liLeftMargin, liTopMargin)

        With PrintDocument1.DefaultPageSettings.Margins
            x = .Left
            y = .Right
            w = .Top
            h = .Bottom
        End With


        With PrintDocument1.DefaultPageSettings.PaperSize
            marginLeft = .Width - x - y
            marginRight = .Height - w - h
        End With


        ' ----
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        If PrintDocument1.DefaultPageSettings.Landscape Then
            With PrintDocument1.DefaultPageSettings.PaperSize

                'switch margin lengths due to layout reversal

                marginLeft = .Height - w - h
                marginRight = .Width - y - x

                marginBottom = .Height
                marginTop = .Width

            End With


            ' -------------------

        End If

        ' Once a page is drawn, reprint mode ends and OK is enabled, matching the failure path in
        ' btnPrint_Click.
        printReceipt = False
        btnOK.Enabled = True

        ' The fonts are created on every page call, so they are released here.
        fPrintSchool.Dispose()
        fPrintName.Dispose()
        fPrintText.Dispose()
        fPrintFooter.Dispose()
        fPrintBarcode.Dispose()


    End Sub

    Private Sub GetMaxKey()
        'This code gets the highest ticket id recorded
        Dim connectionString As String = My.Settings.TicketDBConnectionString1
        Dim sqlQuery As String = "SELECT MAX(lngzTicketID) from tblTransaction"

        Dim dbCon As New System.Data.OleDb.OleDbConnection(connectionString)
        Try

            dbCon.Open()
            Dim dbCmd As New System.Data.OleDb.OleDbCommand(sqlQuery, dbCon)
            ' An empty table, whose MAX comes back null, counts as 0; any other error is
            ' passed on so no ticket is printed with a stale number.
            Dim maxId As Object = dbCmd.ExecuteScalar
            If maxId Is Nothing OrElse IsDBNull(maxId) Then
                wTicket = 0
            Else
                ' CLng converts the provider's numeric result into the shared ticket counter.
                wTicket = CLng(maxId)
            End If

        Finally
            ' Closing in Finally releases the connection even when the query throws, and the
            ' exception still propagates out of GetMaxKey.
            dbCon.Close()
        End Try
    End Sub

    Private Sub frmConfirmSale_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' For the GUEST name the print button takes focus, otherwise OK does, so pressing Enter
        ' triggers the matching action.
        If wStuName = "GUEST" Then
            btnPrint.Focus()
        Else
            btnOK.Focus()
        End If

    End Sub
End Class
