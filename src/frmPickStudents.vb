' On form load, fills ListView1 with the barcode of each student whose school year matches
' wEventYear, read over an OleDb connection taken from the application settings.
Option Explicit On

Imports System.Data.OleDb
Public Class frmPickStudents

    Private Sub frmPickStudents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadListBox()
    End Sub
    Private Sub loadListBox()
        Dim cnString As String = My.Settings.TicketDBConnectionString1
        Dim strSQL As String = "SELECT nbrBarcode, chrLastName, chrFirstName " & _
                               "FROM tblStudent WHERE chrSchoolYear = ?"
        Dim oleCNT As OleDbConnection = New OleDbConnection(cnString)
        Dim cmdSelect As OleDbCommand = New OleDbCommand(strSQL, oleCNT)
        ' OleDb binds "?" placeholders by position, so the parameter name does not matter;
        ' appending "" passes the year as a string.
        cmdSelect.Parameters.AddWithValue("@SchoolYear", wEventYear & "")
        Dim drResults As OleDbDataReader = Nothing    ' Declaring an OleDbDataReader Object
        Try
        oleCNT.Open()                       ' Opening The Database Connection
        drResults = cmdSelect.ExecuteReader ' Getting Results
        While drResults.Read()  ' Execute the Code While There Are More Rows
            ' Only column 0, nbrBarcode, becomes item text.
            ListView1.Items.Add(drResults(0))
        End While

        Finally
            ' drResults stays Nothing if Open or ExecuteReader throws, hence the check before
            ' closing it ahead of the connection.
            If drResults IsNot Nothing Then drResults.Close()
            oleCNT.Close()                   ' Close the Database Connection
        End Try
    End Sub
End Class
