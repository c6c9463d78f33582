' A test form whose buttons each try one part of the program by itself: sending a registration
' request as an HTTP GET and showing the status and body, fetching a fixed XML file, getting the
' next guest ID from a student object, reading a registry value, and changing a database column.
' During each web call the form is disabled, and a Finally block enables it again even if the call
' fails. The handlers share no fields, and their results go to TextBox1 or TextBox2. One button
' opens the login form and closes this one.
Imports System.Net
Imports System.IO


Public Class frmTest

    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim registrationnumber As String
        Dim schoolname As String
        Dim mac As String
        Dim mySR As StreamReader = Nothing
        Dim response As String
        Dim myStream As Stream = Nothing
        Dim myReq As WebRequest
        Dim myHttpWebResponse As HttpWebResponse = Nothing
        Dim strMyHttpResponseMessages As String
        ' The settings values and the fixed code set below are all replaced by the text box values
        ' before the URL is built, so the request carries only what the user typed.
        registrationnumber = My.Settings.RegNumber

        schoolname = My.Settings.SchoolName
        mac = My.Settings.MACAddress
        strMyHttpResponseMessages = ""

        registrationnumber = "XXXX-XXXX-XXXX-XXXX"
        schoolname = txtSchool.Text
        mac = txtmac.Text
        registrationnumber = txtregistration.Text


        ' Disabling the whole form blocks further clicks while the request runs, and the Finally
        ' block restores it.
        Me.Enabled = False
        ' Only the registration code and school name are trimmed; the mac value goes into the
        ' query untrimmed.
        Dim myUrl As String = "http://registration.example/scripts/registration_code.php?install_regcode=" & Uri.EscapeDataString(Trim(registrationnumber)) & "&install_computer=" & Uri.EscapeDataString(mac) & "&install_school=" & Uri.EscapeDataString(Trim(schoolname)) & " "

        ' The full URL is shown first, so the request is not sent until this box is dismissed.
        MsgBox(myUrl)
        Try
            myReq = WebRequest.Create(myUrl) 'create
            ' GetResponse throws a WebException both for an error status and when no connection
            ' can be made, and the Catch shows that message in place of the body.
            myHttpWebResponse = CType(myReq.GetResponse(), HttpWebResponse)  'response

            TextBox1.Text = myHttpWebResponse.StatusDescription 'status code (ex: ok)
            myStream = myHttpWebResponse.GetResponseStream()
            mySR = New StreamReader(myStream)  'read the web page
            response = mySR.ReadToEnd()
            TextBox1.Text = TextBox1.Text & vbCrLf & "Response:" & response
        Catch ex As WebException
            TextBox1.Text = ex.Message
        Finally
            ' Each object is checked for Nothing because an exception can occur before it is
            ' assigned, and they are closed in the reverse of the order they were opened.
            If mySR IsNot Nothing Then mySR.Close()
            If myStream IsNot Nothing Then myStream.Close()
            If myHttpWebResponse IsNot Nothing Then myHttpWebResponse.Close()
            Me.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Fetches a fixed XML document with the same request pattern as Button1 and shows the status
    ''' line and body in TextBox2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim response As String
        Dim myReq As WebRequest
        Dim myStream As Stream
        Dim mySR As StreamReader
        Dim myHttpWebResponse As HttpWebResponse
        Dim strMyHttpResponseMessages As String = ""
        Me.Enabled = False
        Dim myUrl As String = "http://registration.example/scripts/xml/transaction.xml"


        Try
            myReq = WebRequest.Create(myUrl)
            myHttpWebResponse = CType(myReq.GetResponse(), HttpWebResponse)

            TextBox2.Text = myHttpWebResponse.StatusDescription
            myStream = myHttpWebResponse.GetResponseStream()
            mySR = New StreamReader(myStream)
            response = mySR.ReadToEnd()

            TextBox2.Text = TextBox2.Text & vbCrLf & "Response:" & response
            mySR.Close()
            myStream.Close()
            myHttpWebResponse.Close()
        Catch ex As WebException
            TextBox2.Text = ex.Message
        Finally
            Me.Enabled = True
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim s As New Tickets.clsStudent

        s.GetNextGuestID()
        TextBox2.Text = s.GuestID

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmLogin.Show()
        Me.Close()


    End Sub
    ''' <summary>
    ''' Writes a fixed key and data pair through clsValues.writeValue.
    ''' </summary>
    Private Sub valuesTest()
        Dim v As New clsValues

        v.key = "testKey"
        v.data = "testDataDescriptionUpdated"
        v.writeValue()
    End Sub
    Private Sub btnValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValues.Click
        ReadRegistry("connString", TextBox2.Text)
    End Sub

    Private Sub btnSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSQL.Click
        Dim m_cnDatabase
        Dim sqlString As String
        Dim s = My.Settings.TicketDBConnectionString1

        ' Changes the Data column of tblValues to a text type of length 255.
        sqlString = "ALTER TABLE tblValues ALTER COLUMN [Data] TEXT(255)"

        m_cnDatabase = New OleDb.OleDbConnection(s)

        ' The connection is opened before the Try, so a failed open throws without reaching Close.
        ' Once it is open, the Finally block closes it even if the command fails.
        m_cnDatabase.open()
        Try
            Dim cmdToExecute As OleDb.OleDbCommand

            cmdToExecute = New OleDb.OleDbCommand(sqlString, m_cnDatabase)
            cmdToExecute.ExecuteNonQuery()
            cmdToExecute.CommandText = sqlString
        Finally
            m_cnDatabase.Close()
        End Try
    End Sub
End Class
