''' <summary>
''' Shows and edits the students of one school year, bound through bsStudents to the tblStudent
''' table of TicketDBDataSet, which daStudent fills and saves. Loading reads every student once;
''' setFilter then rebuilds the BindingSource filter from the record status, the selected year and
''' an optional prefix search, and displayName refreshes the name and picture. The toggle buttons
''' write into bound text boxes, stamp the update time and call EndEdit so the change reaches the
''' row; Save writes all rows back through daStudent. CloseBtn is shared with FormClosing: the
''' navigation buttons set it before Close, so FormClosing reopens frmMenu only when the form is
''' closed some other way.
''' </summary>
Public Class frmStudents
    Public strSQL As String
    Public CloseBtn As Boolean
    ''' <summary>
    ''' Holds either ACTIVE or INACTIVE; btnActive flips it and setFilter compares chrRecStatus with
    ''' it.
    ''' </summary>
    Public stuStatus As String = "ACTIVE"
    Public vFilter As String

    Private Sub Students_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The year must be set before GetData, whose filter reads cboSelYear.Text.
        cboSelYear.Text = SchoolYear()
        Me.Text = My.Settings.SchoolName

        GetData()
        CloseBtn = False

        If My.Settings.UsePictures = True Then
            Me.Width = 831
        Else
            Me.Width = 654
        End If

        If wChkAdmin = True Then
            btnMass.Enabled = True
        Else
            btnMass.Enabled = False
        End If

        ' The filter from GetData tests only the year, not chrRecStatus; the status test is added
        ' only once setFilter runs.
        cboFilter.Text = "Show all"
    End Sub

    Private Sub frmStudents_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        displayName()
    End Sub

    Private Sub frmStudents_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If CloseBtn = False Then
            frmMenu.Show()
        End If
    End Sub

    Private Sub btnType_Click(sender As System.Object, e As System.EventArgs) Handles btnType.Click
        ' Cycles STUDENT to ASB to OTHER and back to STUDENT; any other value is left as it is but
        ' is still stamped and committed.
        Select Case ChrStudentTypeTextBox.Text
            Case "STUDENT"
                ChrStudentTypeTextBox.Text = "ASB"

            Case "ASB"
                ChrStudentTypeTextBox.Text = "OTHER"

            Case "OTHER"
                ChrStudentTypeTextBox.Text = "STUDENT"

        End Select

        ' EndEdit commits the edited text boxes to the current row so the grid shows the change
        ' before Save.
        DtmStuUpdatedTextBox.Text = Now()
        bsStudents.EndEdit()
        TblStudentDataGridView.Refresh()
        TblStudentDataGridView.Focus()


    End Sub

    Private Sub btnPermission_Click(sender As System.Object, e As System.EventArgs) Handles btnPermission.Click
        ' Any value other than YES, empty included, becomes YES.
        If ChrPermissionTextBox.Text = "YES" Then
            ChrPermissionTextBox.Text = "NO"
        Else
            ChrPermissionTextBox.Text = "YES"
        End If

        DtmStuUpdatedTextBox.Text = Now()
        bsStudents.EndEdit()
        TblStudentDataGridView.Refresh()
        TblStudentDataGridView.Focus()

    End Sub

    Private Sub btnAddStu_Click(sender As System.Object, e As System.EventArgs) Handles btnAddStu.Click
        ' Pending edits are saved before leaving, and CloseBtn stops FormClosing from also opening
        ' the menu.
        Save()
        CloseBtn = True
        prevPgm = "frmStudents"
        frmAddStu.Show()
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Save()
        CloseBtn = True
        frmMenu.Show()
        Me.Close()
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        ' No Save happens on this path, so edits are not written to the database.
        frmMenu.Show()
        CloseBtn = True
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        moduleHelp.ShowTopicID(1, 11)
    End Sub

    Private Sub bsStudents_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsStudents.PositionChanged
        ' Builds "Last, First" with trimmed parts, while displayName writes "FIRST LAST" in
        ' capitals; whichever runs last sets txtName.
        txtName.Text = Trim(ChrLastNameTextBox.Text) + ", " + Trim(ChrFirstNameTextBox.Text)

        PictureBox1.ImageLocation = picLocation(NbrBarcodeTextBox.Text, False, cboSelYear.Text)
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click

        If stuStatus = "ACTIVE" Then
            btnActive.Text = "Show Active"
            lblActiveSts.Text = "INACTIVE STUDENTS"
            stuStatus = "INACTIVE"
            btnStatus.Text = "Make Active"
        Else
            btnActive.Text = "Show Inactive"
            stuStatus = "ACTIVE"
            lblActiveSts.Text = "ACTIVE STUDENTS"
            btnStatus.Text = "Make Inactive"
        End If

        setFilter()

    End Sub

    Private Sub btnMass_Click(sender As System.Object, e As System.EventArgs) Handles btnMass.Click
        CloseBtn = True
        prevPgm = "frmStudents"
        TabPage = 5
        frmAdmin.Show()
        Me.Close()
    End Sub


    Private Sub GetData()
        ' Every year's students are loaded and the year is applied on the client through
        ' bsStudents.Filter, so changing the year later needs no new query.
        strSQL = "SELECT * FROM tblStudent ORDER BY chrLastName, chrFirstName"
        bsStudents.Filter = "chrSchoolYear = '" & cboSelYear.Text & "'"
        cnStudent.ConnectionString = My.Settings.TicketDBConnectionString1
        daStudent.SelectCommand.CommandText = strSQL
        daStudent.Fill(Me.TicketDBDataSet.tblStudent)
    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        displayName()
    End Sub


    Private Sub Save()
        ' Validate pushes the focused control's pending value into its binding before the current
        ' row is ended.
        Me.Validate()
        Me.bsStudents.EndEdit()
        ' Under Mono a row edited in the grid stays in edit when a Find leaves it out; it is ended too.
        For Each student As DataRow In Me.TicketDBDataSet.tblStudent.Rows
            student.EndEdit()
        Next
        ' The adapter writes back the added, changed and deleted rows of the table.
        Me.daStudent.Update(Me.TicketDBDataSet.tblStudent)

    End Sub

    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged
        ' "Show all" refilters at once; the other choices only clear the search box and wait for
        ' Enter in tbFindVal.
        If cboFilter.Text = "Show all" Then
            tbFindVal.Text = ""
            setFilter()
            TblStudentDataGridView.Focus()
        Else
            tbFindVal.Text = ""
            tbFindVal.Focus()
        End If

    End Sub


    Private Sub setFilter()

        ' This base expression stays in force when cboFilter holds text that matches no case
        ' below.
        vFilter = "chrRecStatus = '" & stuStatus & "' AND chrSchoolYear = '" & cboSelYear.Text & "'"

        Select Case cboFilter.Text
            Case "Show all"
                vFilter = "chrRecStatus = '" & stuStatus & "' AND chrSchoolYear = '" & cboSelYear.Text & "'"
            Case "Student ID"
                ' Quotes are doubled because setFilter is also reached from the status, year and
                ' filter handlers, which skip the stripping done on Enter; for example, the search
                ' O'Ne becomes like 'O''Ne%'.
                vFilter = "chrRecStatus = '" & stuStatus & "' AND chrSchoolYear = '" & cboSelYear.Text & "'" & "AND nbrBarcode like '" & tbFindVal.Text.Replace("'", "''") & "%' "
            Case "Last Name"
                vFilter = "chrRecStatus = '" & stuStatus & "' AND chrSchoolYear = '" & cboSelYear.Text & "'" & "AND chrLastName like '" & tbFindVal.Text.Replace("'", "''") & "%' "
            Case "First Name"
                vFilter = "chrRecStatus = '" & stuStatus & "' AND chrSchoolYear = '" & cboSelYear.Text & "'" & "AND chrFirstName like '" & tbFindVal.Text.Replace("'", "''") & "%' "
        End Select

        ' A new filter can move the current position, so the name and picture are refreshed
        ' afterwards.
        bsStudents.Filter = vFilter
        displayName()
    End Sub

    Private Sub ChrFirstNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChrFirstNameTextBox.TextChanged
        ' The focus test stamps the time only when the user types, not when the binding loads the
        ' field for another row.
        If ChrFirstNameTextBox.Focused Then
            DtmStuUpdatedTextBox.Text = Now()
        End If
    End Sub

    Private Sub ChrLastNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChrLastNameTextBox.TextChanged
        If ChrLastNameTextBox.Focused Then
            DtmStuUpdatedTextBox.Text = Now()
        End If
    End Sub

    Private Sub ChangeYear(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelYear.SelectedIndexChanged
        setFilter()
        displayName()
    End Sub

    Private Sub tbFindVal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbFindVal.KeyDown
        ' Apostrophes are removed from the box itself before filtering, and Handled keeps the
        ' Enter key from going further.
        If e.KeyValue = Keys.Enter Then
            tbFindVal.Text = tbFindVal.Text.Replace("'", "")
            setFilter()
            e.Handled = True
        End If
    End Sub
    Private Sub displayName()
        Dim sTempStr As String

        sTempStr = Me.ChrFirstNameTextBox.Text & " " & Me.ChrLastNameTextBox.Text
        Me.txtName.Text = UCase(sTempStr)
        PictureBox1.ImageLocation = picLocation(NbrBarcodeTextBox.Text, False, cboSelYear.Text)

    End Sub

    Private Sub btnStatus_Click(sender As System.Object, e As System.EventArgs) Handles btnStatus.Click
        ' Any status other than ACTIVE, empty included, becomes ACTIVE.
        If ChrRecStatusTextBox.Text = "ACTIVE" Then
            ChrRecStatusTextBox.Text = "INACTIVE"
        Else
            ChrRecStatusTextBox.Text = "ACTIVE"
        End If

        DtmStuUpdatedTextBox.Text = Now
        bsStudents.EndEdit()

        ' Refiltering drops the row from the current view, since its new status no longer matches
        ' stuStatus.
        setFilter()
        TblStudentDataGridView.Refresh()
        TblStudentDataGridView.Focus()


    End Sub
End Class
