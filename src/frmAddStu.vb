' Collects a new student's barcode, names, type, grade, permission and school year, then saves the
' student if no record exists for that barcode and year. Load and Shown fill defaults and the
' barcode from shared state, and Shown may close the form at once when the demo limit is reached.
' The Okay button runs validateInput, which sets ValOkay, then uses clsStudent to check for a
' duplicate and create the record. Every close reopens the form named by prevPgm. wAddStuReturn
' tells the caller "Save" or "Cancel".
Imports System.Data.OleDb
Public Class frmAddStu
    ''' <summary>
    ''' Set by validateInput and read by btnOkay_Click straight after it returns.
    ''' </summary>
    Public ValOkay As Boolean  'whether current record passes basic validation
    Private Sub frmAddStu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tbBarcode.Text = wAddStuBarcode
        ' Defaults. Grade stays blank, so validateInput will ask for it unless the type is changed
        ' to OTHER.
        Me.ChrPermissionComboBox.Text = "YES"
        Me.ChrStudentTypeComboBox.Text = "STUDENT"
        Me.tbFirstName.Text = ""
        Me.tbLastName.Text = ""
        Me.cboGrade.Text = ""
        Me.ChrSchoolYearComboBox.Text = SchoolYear()

        Me.Text = My.Settings.SchoolName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        wAddStuReturn = "Cancel"

        Me.Close()
    End Sub

    Private Sub btnOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkay.Click
        validateInput()
        If ValOkay = False Then
            Exit Sub
        End If
        '    Code to check for existing student- already on file
        'the create is rejected if record already on file

        Dim wStudent As New clsStudent
        wStudent.Barcode = Trim(Me.tbBarcode.Text)
        wStudent.SchoolYear = Me.ChrSchoolYearComboBox.Text
        ' Duplicates are keyed on barcode plus school year. A returnCode of zero is taken to mean
        ' none was found.
        wStudent.CheckStudentExists()

        If wStudent.returnCode = 0 Then
            With wStudent
                .SchoolYear = Me.ChrSchoolYearComboBox.Text
                .Barcode = Trim(Me.tbBarcode.Text)
                .FirstName = Me.tbFirstName.Text
                .LastName = Me.tbLastName.Text
                .StudentType = Me.ChrStudentTypeComboBox.Text
                .Grade = Me.cboGrade.Text
                .Permission = Me.ChrPermissionComboBox.Text
                .Host = ""
                .RecStatus = "ACTIVE"

                .CreateStudent()
            End With
        Else
            MsgBox("Student with this ID, for this year, already on file")
            Me.tbBarcode.Focus()
            Exit Sub
        End If
        ' Reached only after CreateStudent. A duplicate leaves the form open and wAddStuReturn
        ' unchanged.
        wAddStuReturn = "Save"

        Me.Close()
    End Sub
    Private Sub oldCode()

        MsgBox("Student with this ID, for this year, already on file")
        wAddStuReturn = "Save"
    End Sub

    Private Sub frmAddStu_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The barcode is read again here. Focus goes to the barcode when it is empty, otherwise to
        ' the first name.
        Me.tbBarcode.Text = wAddStuBarcode
        If Me.tbBarcode.Text = "" Then
            Me.tbBarcode.Focus()
        Else
            Me.tbFirstName.Focus()
        End If
        'limits demo student entry to 25
        DemoMax()

    End Sub
    Private Sub validateInput()
        ' Reset on every call. Each check exits at its first failure, so the user sees one message
        ' and the focus moves to that field.
        ValOkay = True
        'check for complete entry
        If Me.tbBarcode.Text = "" Then
            ValOkay = False
            MsgBox("Barcode required")
            Me.tbBarcode.Focus()
            Exit Sub
        Else
            ' Single quotes are removed from the barcode and both names, but not from the combo
            ' box values.
            Me.tbBarcode.Text = Me.tbBarcode.Text.Replace("'", "")
        End If
        ' Upper-cased before the empty test. Nothing is trimmed, so only a truly empty box fails.
        Me.tbFirstName.Text = UCase(Me.tbFirstName.Text)
        If Me.tbFirstName.Text = "" Then
            ValOkay = False
            MsgBox("First Name required")
            Me.tbFirstName.Focus()
            Exit Sub
        Else
            Me.tbFirstName.Text = Me.tbFirstName.Text.Replace("'", "")
        End If
        Me.tbLastName.Text = UCase(Me.tbLastName.Text)
        If Me.tbLastName.Text = "" Then
            ValOkay = False
            MsgBox("Last Name required")
            Me.tbLastName.Focus()
            Exit Sub
        Else
            Me.tbLastName.Text = Me.tbLastName.Text.Replace("'", "")
        End If
        Me.ChrStudentTypeComboBox.Text = UCase(Me.ChrStudentTypeComboBox.Text)
        If Me.ChrStudentTypeComboBox.Text = "" Then
            ValOkay = False
            MsgBox("StudentType required")
            Me.ChrStudentTypeComboBox.Focus()
            Exit Sub
        End If
        Me.ChrPermissionComboBox.Text = UCase(ChrPermissionComboBox.Text)
        If Me.ChrPermissionComboBox.Text = "" Then
            ValOkay = False
            MsgBox("Permission value required")
            Me.ChrPermissionComboBox.Focus()
            Exit Sub
        End If
        ' A blank grade is accepted only for type OTHER. For example, STUDENT with no grade fails,
        ' and OTHER with no grade passes.
        If Me.cboGrade.Text = "" Then
            If Me.ChrStudentTypeComboBox.Text <> "OTHER" Then
                ValOkay = False
                MsgBox("Grade required")
                Me.cboGrade.Focus()
                Exit Sub
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Runs on every close, including Cancel, Okay and the DemoMax close. An unmatched prevPgm
    ''' reopens no form.
    ''' </summary>
    Private Sub frmAddStu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'return to the calling form
        Select Case prevPgm
            Case "frmStudents"
                frmStudents.Show()
            Case "frmMenu"
                frmMenu.Show()
            Case "frmCheckIn"
                frmCheckIn.Show()
            Case Else
        End Select
    End Sub
    Private Sub DemoMax()
        'limit on student entry in Demo mode
        Dim Count As Integer = 0

        ' Outside DEMO mode nothing is counted and there is no limit.
        If My.Settings.Mode = "DEMO" Then
            Try
                Dim connection As OleDbConnection
                connection = New OleDbConnection(My.Settings.TicketDBConnectionString1)
                connection.Open()
                Dim SQLStr As String
                SQLStr = "SELECT COUNT(lngzStuKey) from tblStudent"
                Dim myCmd As New OleDbCommand(SQLStr, connection)

                ' Counts rows in tblStudent across every school year, not just the selected one.
                Dim comCount As Integer = CInt(myCmd.ExecuteScalar())
                Count = comCount
                connection.Close()
            Catch ex As Exception
                ' On failure Count stays 0, so entry is still allowed.
                MsgBox("Could not count students - Contact Vendor")
            End Try
            ' With 24 rows the form stays open. At 25 or more it sets Cancel and closes.
            If Count < 25 Then
            Else
                MsgBox("Maximum number of students" & vbCrLf & "already added in Demo Mode - 25")
                wAddStuReturn = "Cancel"
                Me.Close()
            End If
        End If
    End Sub
End Class
