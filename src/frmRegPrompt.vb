''' <summary>
''' Shows the licensing prompt and drives the program's mode (NEW, DEMO, PO, NULL, FULL) from user
''' settings, with the registry as a backup copy. On load it fills the name, school and registration
''' fields, counts days since install, then picks a mode and lets that mode's routine set the
''' captions, message and which boxes can be edited. The two buttons check the form, then save the
''' chosen mode to both settings and registry, open frmLogin and close this form. The shared fields
''' mode, days and regNo carry state from load into the click handlers.
''' </summary>
Public Class frmRegPrompt
    Public ValOkay As Boolean
    Public Chars As Integer = 4
    Public pasteStr As String
    Public pathName As String
    Public mac As String
    Public days As Integer
    Public daysLeft As Integer
    Public mode As String
    Public btnNbr As Integer


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The order matters: checkState relies on the settings that loadUserSchool and loadRegNo
        ' may have refilled from the registry.
        Dim n As Integer = UpdateDBConnections()
        loadUserSchool()
        loadRegNo()
        checkState()

    End Sub
    ''' <summary>
    ''' For each value, an empty user setting is filled from its registry key and copied back into
    ''' settings, so either store can restore the other.
    ''' </summary>
    Private Sub loadUserSchool()
        tbUserName.Text = My.Settings.UserName
        If tbUserName.Text = "" Then
            ReadRegistry("User", tbUserName.Text)
            My.Settings.UserName = tbUserName.Text
        End If

        tbSchoolName.Text = My.Settings.SchoolName
        If tbSchoolName.Text = "" Then
            ReadRegistry("School", tbSchoolName.Text)
            My.Settings.SchoolName = tbSchoolName.Text
        End If

        Dim myRegNo As String = My.Settings.RegNumber
        If myRegNo = "" Then
            ReadRegistry("RegNo", myRegNo)
            My.Settings.RegNumber = myRegNo
        End If
    End Sub

    Private Sub checkState()
        calcDaysFromInstall()
        mode = My.Settings.Mode

        'Registry backup for lost "Mode" setting
        Dim mode2 As String
        If mode = "NEW" Then
            mode2 = ""
            ReadRegistry("Mode", mode2)
            If mode2 <> mode Then
                mode = mode2
                WriteRegistry("Mode", mode)
            End If
        End If


        Select mode
            Case "DEMO"
                modeDEMO()
            Case "PO"
                modePO()
                ' Leaves focus on the fourth box, the only one used for an authorization code.
                ' Focus set during Load may not stick, so frmRegPrompt_Shown sets it again.
                Me.Reg4.Focus()
            Case "NEW"
                modeNEW()
            Case "NULL"
                modeNULL()
            Case "FULL"
                modeFULL()
            Case Else
                mode = "NEW"
                modeNEW()
        End Select

    End Sub
    Private Sub modeNEW()
        btnOne.Text = "&Register"
        btnTwo.Text = "&Demo Mode"
        Me.lblHeader.Text = "SELECT 'Register' or 'Demo Mode'"
        RichTextBox1.Text = dspMsg(1)
    End Sub
    Private Sub modeDEMO()
        btnOne.Text = "&Register"
        btnTwo.Text = "&Continue"

        ' For example, days = 25 gives daysLeft 5 and the short warning. days = 10 gives 20 and
        ' the normal message. Day 30 gives 0 and still runs.
        daysLeft = 30 - days
        If daysLeft < 0 Then
            Me.lblHeader.Text = "DEMO Version: Your 30 days have expired."
            RichTextBox1.Text = dspMsg(2)
            ' On expiry the mode becomes NULL in both settings and registry, so the next launch
            ' goes straight to modeNULL.
            Me.btnTwo.Enabled = False
            mode = "NULL"
            My.Settings.Mode = mode
            WriteRegistry("Mode", mode)
        ElseIf daysLeft < 7 Then
            Me.lblHeader.Text = "DEMO Version: " & daysLeft & " days left."
            RichTextBox1.Text = dspMsg(3)
        Else
            Me.lblHeader.Text = "DEMO Version: " & daysLeft & " days left."
            RichTextBox1.Text = dspMsg(4)
        End If
    End Sub
    Private Sub modePO()
        btnOne.Text = "&Register"
        btnTwo.Text = "&Continue"
        ' Reloads the stored registration into the four boxes, then clears the fourth so the
        ' authorization code can be typed there.
        loadRegNo()
        Me.Reg4.Text = ""
        Me.lblAuth.Visible = True
        Me.btnOne.Enabled = True

        ' For example, days = 35 gives daysLeft 10, which enters the warning branch. days = 50
        ' gives -5, which is shown as 0 and turns off Continue.
        daysLeft = 45 - days
        If daysLeft <= 0 Then                                                  'Check for PO section 2
            daysLeft = 0
            Me.lblHeader.Text = "PURCHASE ORDER: " & daysLeft & " days left."
            RichTextBox1.Text = dspMsg(5)
            Me.btnTwo.Enabled = False
            ' The first three segments are locked, greyed and removed from tab order, so only the
            ' fourth box can change.
            Me.Reg1.ReadOnly = True
            Me.Reg2.ReadOnly = True
            Me.Reg3.ReadOnly = True
            Me.Reg1.TabStop = False
            Me.Reg2.TabStop = False
            Me.Reg3.TabStop = False
            Me.Reg1.BackColor = Color.Gray
            Me.Reg2.BackColor = Color.Gray
            Me.Reg3.BackColor = Color.Gray
            Me.Reg4.Text = ""
            Me.lblAuth.Visible = True
            Me.Reg4.Focus()
        ElseIf daysLeft <= 15 Then
            Me.lblHeader.Text = "PURCHASE ORDER: " & daysLeft & " days left."
            RichTextBox1.Text = dspMsg(6)
            Me.btnTwo.Enabled = True
            Me.Reg1.ReadOnly = True
            Me.Reg2.ReadOnly = True
            Me.Reg3.ReadOnly = True
            Me.Reg1.TabStop = False
            Me.Reg2.TabStop = False
            Me.Reg3.TabStop = False
            Me.Reg1.BackColor = Color.Gray
            Me.Reg2.BackColor = Color.Gray
            Me.Reg3.BackColor = Color.Gray
            Reg4.Text = ""
            Me.lblAuth.Visible = True
            Reg4.Focus()
        Else                                                                       'Check for PO section 3
        End If
    End Sub
    Private Sub modeNULL()
        btnOne.Text = "&Register"
        btnTwo.Text = "&Continue"
        btnTwo.Enabled = False
        Me.lblHeader.Text = "PLEASE PURCHASE OR REGISTER THIS PRODUCT"
        My.Settings.Session = False
        RichTextBox1.Text = dspMsg(2)
    End Sub
    Private Sub modeFULL()
        btnOne.Text = "&Register"
        btnOne.Enabled = False
        btnTwo.Text = "&Continue"
        Me.lblHeader.Text = "PRESS Continue ..."
        RichTextBox1.Text = dspMsg(7)
        ' FULL is saved at once, and FirstTime is cleared so the state survives even if the user
        ' never presses Continue.
        My.Settings.Mode = mode
        My.Settings.FirstTime = False
        My.Settings.RunMode = "Run"
        My.Settings.Save()
    End Sub
    Private Sub calcDaysFromInstall()
        Dim ifd As Date = My.Settings.InstallDate
        Dim ts As TimeSpan
        Dim dt2 As Date = CDate(Date.Now)
        ts = dt2.Subtract(ifd)
        ' DateDiff by day counts calendar-day boundaries, not full 24-hour spans. Its string
        ' result is converted back into the Integer field.
        days = CStr(DateDiff(DateInterval.Day, ifd, dt2))
    End Sub
    Private Sub loadRegNo()
        regNo = My.Settings.RegNumber
        ' An empty setting is refilled from the registry and stored in upper case.
        If regNo <> "" Then
        Else
            ReadRegistry("RegNo", regNo)
            My.Settings.RegNumber = UCase(regNo)
        End If
        If My.Settings.RegNumber <> "" Then
            ' Assumes the form "XXXX-XXXX-XXXX-XXXX": four characters start at offsets 0, 5, 10
            ' and 15, so at least 19 characters are needed.
            Me.Reg1.Text = regNo.Substring(0, 4)
            Me.Reg2.Text = regNo.Substring(5, 4)
            Me.Reg3.Text = regNo.Substring(10, 4)
            Me.Reg4.Text = regNo.Substring(15, 4)
        End If
    End Sub

    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' Mono's shell-execute of a URL never reaches xdg-open, so the URL goes to xdg-open itself.
        Process.Start("xdg-open", "http://www.vendor.example/index.php?do=catalog&c=software_&i=ticketing")
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        My.Settings.Session = False
        Me.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' ValidateForm is run with btnNbr = 1 so the four registration boxes are required and regNo is
    ''' built from them.
    ''' </summary>
    Private Sub btnOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOne.Click
        btnNbr = 1
        ValidateForm()
        If ValOkay = True Then
            ' When the fixed code is entered in the fourth box, the number is recorded and the
            ' mode switches to PO without calling Register. In PO mode itself the same code is
            ' refused and the form stays open.
            If UCase(Reg4.Text) = "ZS4S" Then                           'Section A: Start
                If mode <> "PO" Then
                    My.Settings.RegNumber = UCase(regNo)         'Section A.1
                    My.Settings.Registered = True
                    WriteRegistry("RegNo", UCase(regNo))
                    If mode <> "PO" Then
                        mode = "PO"
                        My.Settings.Mode = mode
                        WriteRegistry("Mode", mode)
                        MsgBox("Registration successful on Purchase Order. You are now entering 'PO mode'." & vbCrLf & "When payment has actually been received by Example Vendor, we will send you a 4 digit Authorization code to validate your registration." & vbCrLf & "Until then you will have a fully operational program for 45 days.")        'Section A.1
                    Else
                        Me.Reg4.Text = ""                        'Section A.2
                        MsgBox("This was not a valid Authorization code. Please click Continue.")
                        Reg4.Focus()                                       'Section A: End
                    End If
                Else
                    Reg4.Text = ""
                    MsgBox("Authorization code required to enable this software.")
                    Exit Sub
                End If
            Else
                ' The MAC address is stored in settings before Register runs. Success is judged
                ' only by whether My.Settings.Mode reads FULL afterwards. Otherwise all boxes are
                ' cleared and the form stays open.
                GetMacAddress2()
                Register(True)
                If My.Settings.Mode = "FULL" Then
                    mode = "FULL"
                    Me.btnTwo.Enabled = True
                Else
                    Reg1.Text = ""
                    Reg2.Text = ""
                    Reg3.Text = ""
                    Reg4.Text = ""
                    Reg1.Focus()
                    Exit Sub
                End If
            End If

            ' Shared exit for a successful register: the mode is saved to settings and registry,
            ' then control passes to the login form.
            My.Settings.Session = True
            My.Settings.Mode = mode
            My.Settings.RunMode = "Run"
            WriteRegistry("Mode", mode)
            My.Settings.Save()
            frmLogin.Show()
            Me.Close()

        Else
            Reg1.Focus()
        End If
    End Sub


    ''' <summary>
    ''' ValidateForm is run with btnNbr = 2, so only the name and school are required.
    ''' </summary>
    Private Sub btnTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTwo.Click
        btnNbr = 2
        ValidateForm()
        If ValOkay = True Then
            mode = My.Settings.Mode

            ' Only modeNEW sets this caption, so choosing it starts DEMO. In every other mode the
            ' stored mode is kept as it is.
            If btnTwo.Text = "&Demo Mode" Then
                mode = "DEMO"
            End If

            My.Settings.Session = True
            My.Settings.Mode = mode
            My.Settings.RunMode = "Run"
            WriteRegistry("Mode", mode)
            My.Settings.Save()

            frmLogin.Show()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The checks stop at the first failure. Name and school are saved in upper case to settings
    ''' and registry as each one passes, even if a later check fails.
    ''' </summary>
    Private Sub ValidateForm()
        ValOkay = True

        If tbUserName.Text = "" Then
            ValOkay = False
            MsgBox("User Name required")
            tbUserName.Focus()
            Exit Sub
        Else
            My.Settings.UserName = UCase(tbUserName.Text)
            WriteRegistry("LicUser", My.Settings.UserName)
        End If
        If tbSchoolName.Text = "" Then
            ValOkay = False
            MsgBox("School Name required")
            tbSchoolName.Focus()
            Exit Sub
        Else
            My.Settings.SchoolName = UCase(tbSchoolName.Text)
            WriteRegistry("School", My.Settings.SchoolName)
        End If
        If btnNbr = 1 Then
            If Reg1.Text = "" _
            Or Reg2.Text = "" _
            Or Reg3.Text = "" _
            Or Reg4.Text = "" Then
                ValOkay = False
                MsgBox("All Registration fields required.")
                Reg1.Focus()
                Exit Sub
            Else
                ' Joins the segments with hyphens, so four full boxes give the 19-character form
                ' that loadRegNo later splits by offset.
                regNo = UCase(Reg1.Text & "-" & Reg2.Text & "-" & Reg3.Text & "-" & Reg4.Text)
            End If
        End If
    End Sub
    Private Sub GetMacAddress2()
        'Get Mac Address 1 - (get one only in this order - last chance, return computer name)
        'First Try
        Dim mc As New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim mo As System.Management.ManagementObject
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
        Try
            ' Takes the MAC of the first IP-enabled adapter in WMI order. If none is enabled, mac
            ' keeps its previous value. The computer name is used only when reading the adapters
            ' throws.
            For Each mo In moc
                If mo("IPEnabled") = True Then
                    mac = mo("MacAddress").ToString()
                    Exit For
                End If
            Next
        Catch ex As Exception
            mac = My.Computer.Name
        End Try

        My.Settings.MACAddress = mac
        My.Settings.Save()

    End Sub
    Private Sub Reg1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg1.TextChanged
        ' Typing a fourth character jumps to the next box.
        If Len(Reg1.Text) = Chars Then
            Reg2.Focus()
        End If

        ' More than four characters means a paste. It is accepted only at exactly 19 characters
        ' with at least four hyphen-separated parts, as in "ABCD-EFGH-IJKL-MNOP".
        If Len(Reg1.Text) > Chars Then
            pasteStr = Reg1.Text
            Dim delimiterChars() As Char = {"-"c}
            Dim words As String() = pasteStr.Split(delimiterChars)
            If Len(pasteStr) = 19 And words.Length >= 4 Then
                ' Each assignment raises that box's TextChanged with four characters, so focus
                ' moves along the boxes and ends on btnOne.
                Reg1.Text = words(0)
                Reg2.Text = words(1)
                Reg3.Text = words(2)
                Reg4.Text = words(3)
            Else
                MsgBox("Either paste in the full Registration (with hyphens) or type numbers in without hyphens.")
                Reg1.Text = ""
                Reg2.Text = ""
                Reg3.Text = ""
                Reg4.Text = ""
                Reg1.Focus()
            End If
        End If

    End Sub
    Private Sub Reg2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg2.TextChanged
        ' Reg2 and Reg3 use >=, so a longer paste into them also moves focus on.
        If Len(Reg2.Text) >= Chars Then
            Reg3.Focus()
        End If
    End Sub
    Private Sub Reg3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg3.TextChanged
        If Len(Reg3.Text) >= Chars Then
            Reg4.Focus()
        End If
    End Sub
    Private Sub Reg4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reg4.TextChanged
        If Len(Reg4.Text) = Chars Then
            btnOne.Focus()
        End If
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Help()
    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns Object. Any number without a case returns the
    ''' empty string.
    ''' </summary>
    Private Function dspMsg(ByVal msgNo As Integer)
        Dim retMsg As Object = ""
        Select Case msgNo
            Case 1
                'New Start mode
                retMsg = "The application will run in a reduced Demo Mode until it is registered." & vbCrLf _
                & "You may purchase the software and/or register now." & vbCrLf _
                & "You will need a connection to the Internet."
            Case 2
                'Expired demo days
                retMsg = "This Demo version of the Product has now expired. Please purchase this product to get it fully enabled or obtain a temporary Registration Code from us with a Purchase Order."
            Case 3
                'Start of expiration
                retMsg = "After 30 days this Demo version of the Product will expire. Please purchase this product to get it fully enabled or obtain a temporary Registration Code from us with a Purchase Order."
            Case 4
                'Mid period Demo message
                retMsg = "Please purchase this product to get it fully enabled." & vbCrLf _
                & "Use the Purchase button below to go online and make your payment," & vbCrLf _
                & "or obtain a temporary Registration Code from us with a Purchase Order."
            Case 5
                'When PO expires
                retMsg = "PO Unpaid: The payment period for this Product has expired and the software has been disabled. Once payment is received you may enter an Authorization Code below and the software will become fully functional."
            Case 6
                'Mid period PO message
                retMsg = "The Purchase Order for this Product remains unpaid. If still unpaid after 45 days the software will be disabled. Please contact your Purchasing department to get this resolved and receive your Authorization Code."
            Case 7
                'Full mode new start
                retMsg = "The application is registered but we have detected changes in your configuration. Please continue as normal."
        End Select
        Return retMsg
    End Function
    Private Sub readMe()
    End Sub
    Private Sub frmRegPrompt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including through btnCancel, so RunMode is always saved as "Run".
        My.Settings.RunMode = "Run"
        My.Settings.Save()
    End Sub
    Private Sub frmRegPrompt_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus cannot be placed before the form is visible, so PO mode sets it again once the
        ' form has appeared.
        If mode = "PO" Then
            Reg4.Focus()
        End If
    End Sub

End Class
