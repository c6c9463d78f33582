''' <summary>
''' Opens frmChaperones twice from frmMenu, once for each of two events, and the Modals callback
''' works each dialog with the grid. Because the callback captures name, changing name between the
''' two clicks makes each event's dialog enter a different teacher. The table is then read in key
''' order to show that each event got exactly its own two rows.
''' </summary>
Public Class ChaperonesTests

    <Fact>
    Public Sub EachEventsChaperonesAreSavedForThatEvent()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        ' The mode is copied and restored after the database is disposed, because the test sets it
        ' to FULL.
        Dim mode As String = s.Mode
        Using TestDb.Fresh()
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Prom', 'TA', 5)")
            TestDb.Sql("INSERT INTO tblEvent (chrEventName, chrEventType, curFees1) VALUES ('Ball', 'TA', 5)")
            s.Mode = "FULL"
            Dim name As String = "SMITH"
            Using m As New Modals(Sub(f)
                                      Dim c As Tickets.frmChaperones = f
                                      ' The program joins each open form to its binding shim (ApplicationEvents.vb).
                                      Tickets.My.MyApplication.writeOnChange(c)
                                      Dim g As DataGridView = c.TblChaperoneDataGridView
                                      ' Selecting the button first gives it focus, as a real click
                                      ' would, before the grid is expected to take focus.
                                      c.btnAdd.Select() ' as a click on it does
                                      c.btnAdd.PerformClick()
                                      ' What is typed at once goes into the new row's Teacher Name.
                                      Assert.True(g.Focused)
                                      ' The new row is the binding source's current row, and the
                                      ' cursor is in column 0, Teacher Name.
                                      Assert.Equal({c.bsChaperones.Position, 0}, {g.CurrentCell.RowIndex, g.CurrentCell.ColumnIndex})
                                      ' The name is typed into the editing control and not
                                      ' committed before Add is clicked.
                                      g.BeginEdit(True)
                                      g.EditingControl.Text = name
                                      ' Add with the name still in edit keeps it and adds one row, current in the grid.
                                      c.btnAdd.PerformClick()
                                      ' The grid and the binding source hold the same number of
                                      ' rows, so the second Add added exactly one row.
                                      Assert.Equal(c.bsChaperones.Count, g.Rows.Count)
                                      Assert.Equal(c.bsChaperones.Position, g.CurrentCell.RowIndex)
                                      ' The second row is given "MR " plus the name so that the
                                      ' two saved rows can be told apart.
                                      g.CurrentCell.Value = "MR " & name
                                      c.btnSave.PerformClick()
                                  End Sub)
                Using menu As New Tickets.frmMenu
                    menu.Show()
                    menu.btnChaperones.PerformClick()
                    ' Position 1 is Ball, event 2, so the second dialog saves against that event.
                    menu.bsEvents.Position = 1
                    name = "JONES"
                    menu.btnChaperones.PerformClick()
                End Using
            End Using
            Dim r As Object = TestDb.Sql("SELECT nbrEventID, chrTeacherName FROM tblChaperone ORDER BY ChaperoneKey")
            For Each expected As String In {"1 SMITH", "1 MR SMITH", "2 JONES", "2 MR JONES"}
                Assert.True(r.Read())
                Assert.Equal(expected, r(0) & " " & r(1))
            Next
            ' No further rows, such as empty ones, were saved.
            Assert.False(r.Read())
        End Using
        s.Mode = mode
    End Sub

End Class
