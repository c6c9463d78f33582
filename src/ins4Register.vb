' Runs the registration form, which records a user name, school name and a four-part registration
' number in application settings, or starts a demo run instead. Both paths validate the form,
' write settings, then call GetMacAddress2, which stores an adapter identifier and saves every
' pending setting before the login form replaces this one. The four Reg boxes work together: each
' moves focus to the next once it holds Chars characters, and Reg1 also splits a pasted full
' number across all four.
Imports System.Management

Public Class ins4Register
    Public ValOkay As Boolean
    Public Chars As Integer = 4
    Public pasteStr As String
    Public pathName As String
    Public mac As String

    Private Sub ins4Register_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ir As Integer = UpdateDBConnections()
        tbUserName.Text = My.Settings.UserName
        tbSchoolName.Text = My.Settings.SchoolName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Checks only the name fields, with no registration fields, then marks the install as an
    ''' unregistered DEMO run and stamps its install time.
    ''' </summary>
    Private Sub btnDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLater.Click
        If tbUserName.Text = "" Then
            ValOkay = False
            MsgBox("User Name required")
            tbUserName.Focus()
            Exit Sub
        End If

        If tbSchoolName.Text = "" Then
            ValOkay = False
            MsgBox("School Name required")
            tbSchoolName.Focus()
            Exit Sub
        End If

        My.Settings.Registered = False
        My.Settings.RunMode = "Run"
        My.Settings.SchoolName = UCase(tbSchoolName.Text)
        My.Settings.UserName = UCase(tbUserName.Text)
        My.Settings.Mode = "DEMO"
        My.Settings.InstallDate = Now

        ' The settings changes above persist only because GetMacAddress2 ends with
        ' My.Settings.Save.
        GetMacAddress2()

        frmLogin.Show()
        Close()
    End Sub


    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        ValidateForm()

        If ValOkay = True Then
            ' The stored number is the four boxes joined by hyphens and upper-cased, for example
            ' "ab12-cd34-ef56-gh78" becomes "AB12-CD34-EF56-GH78".
            My.Settings.RegNumber = UCase(Reg1.Text & "-" & Reg2.Text & "-" & Reg3.Text & "-" & Reg4.Text)
            My.Settings.SchoolName = UCase(tbSchoolName.Text)
            My.Settings.UserName = UCase(tbUserName.Text)

            GetMacAddress2()

            frmLogin.Show()
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Sets ValOkay, which btnRegister_Click reads afterwards, and stops at the first failed check
    ''' so only one message shows.
    ''' </summary>
    Private Sub ValidateForm()
        ValOkay = True

        If tbUserName.Text = "" Then
            ValOkay = False
            MsgBox("User Name required")
            tbUserName.Focus()
            Exit Sub
        End If

        If tbSchoolName.Text = "" Then
            ValOkay = False
            MsgBox("School Name required")
            tbSchoolName.Focus()
            Exit Sub
        End If

        If Reg1.Text = "" Or Reg2.Text = "" Or Reg3.Text = "" Or Reg4.Text = "" Then
            ValOkay = False
            MsgBox("All Registration fields required")
            Reg1.Focus()
            Exit Sub
        End If

    End Sub


    Private Sub Reg1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reg1.TextChanged
        If Len(Reg1.Text) = Chars Then
            Reg2.Focus()
        End If

        ' A length above Chars is taken as a paste. For "ABCD-EFGH-IJKL-MNOP" (19 characters, 4
        ' parts), the parts go to Reg1 through Reg4. Setting Reg1 to 4 characters fires this
        ' handler again, and it moves focus on. Each later box's handler then passes focus along
        ' to btnRegister.
        If Len(Reg1.Text) > Chars Then
            pasteStr = Reg1.Text
            If Len(pasteStr) = 19 AndAlso pasteStr.Split("-"c).Length = 4 Then
                Dim strArr() As String
                Dim charsepr() As Char = {"-"c}

                strArr = pasteStr.Split(charsepr)
                Reg1.Text = strArr(0)
                Reg2.Text = strArr(1)
                Reg3.Text = strArr(2)
                Reg4.Text = strArr(3)
            Else
                MsgBox("Either paste in the full Registration (with hyphens) or type numbers in without hyphens.")
                ' Clearing Reg1 fires this handler again with length 0, which does nothing.
                Reg1.Text = ""
                Reg2.Text = ""
                Reg3.Text = ""
                Reg4.Text = ""
                Reg1.Focus()
            End If
        End If
    End Sub
    Private Sub Reg2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reg2.TextChanged
        If Len(Reg2.Text) >= Chars Then
            Reg3.Focus()
        End If
    End Sub

    Private Sub Reg3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reg3.TextChanged
        If Len(Reg3.Text) >= Chars Then
            Reg4.Focus()
        End If
    End Sub

    Private Sub Reg4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reg4.TextChanged
        If Len(Reg4.Text) = Chars Then
            btnRegister.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Reads the first line containing "Physical" and takes the 17 characters starting two past its
    ''' first colon. If no line matches, or the substring throws (an error the Catch swallows), ok
    ''' stays False and the computer name is used.
    ''' </summary>
    Private Sub getMACAddress()
        Dim pos As Integer = 0
        Dim ok As Boolean = False

        Dim splitChar() As Char = {CChar(",")}

        pathName = "C:\temp\macfile.txt"

        Dim fs As New IO.FileStream(pathName, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)
        Dim sr As New IO.StreamReader(fs)
        Dim lineStr As String
        Dim boolRslt As Boolean

        Try
            Do
                lineStr = sr.ReadLine()
                If lineStr Is Nothing Then Exit Do
                boolRslt = lineStr Like "*Physical*"
                If boolRslt = True Then
                    pos = lineStr.IndexOf(":")
                    mac = lineStr.Substring(pos + 2, 17)
                    My.Settings.MACAddress = mac
                    ok = True
                    Exit Do
                End If
            Loop
        Catch ex As Exception

        End Try

        sr.Close()

        If ok = False Then
            mac = My.Computer.Name
            My.Settings.MACAddress = mac
        End If
    End Sub

    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' Mono's shell-execute of a URL never reaches xdg-open, so the URL goes to xdg-open itself.
        System.Diagnostics.Process.Start("xdg-open", "http://www.vendor.example/index.php?do=catalog&c=apps&i=ticketing")
    End Sub

    ''' <summary>
    ''' Takes MacAddress from the first WMI network configuration whose IPEnabled is True. If the
    ''' query throws, the computer name is used. If no adapter matches, mac keeps whatever value it
    ''' already held.
    ''' </summary>
    Private Sub GetMacAddress2()
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim x As ManagementObject
        Try
            For Each x In moc
                If x("IPEnabled") = True Then
                    mac = x("MacAddress").ToString()
                    Exit For
                End If
            Next x
        Catch ex As Exception
            mac = My.Computer.Name
        End Try

        My.Settings.MACAddress = mac
        ' Persists every setting changed so far, not only MACAddress.
        My.Settings.Save()

    End Sub
End Class
