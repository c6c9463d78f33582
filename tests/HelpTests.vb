''' <summary>
''' Checks the help window against a fresh test database. Every listed topic number opened through
''' ShowTopicID must fill the key, header and detail boxes. A detail saved in the edit form must
''' then show when that topic is opened again.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub EveryTopicShowsItsTextAndAnEditShowsNext()
        Using TestDb.Fresh()
            For Each topic As Integer In New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 10, 11, 12, 14, 24, 25}
                Tickets.moduleHelp.ShowTopicID(1, topic)
                Dim help As Tickets.frmHelp = Application.OpenForms.OfType(Of Tickets.frmHelp)().Single()
                Assert.Equal(CStr(topic), help.HelpKeyTextBox.Text)
                Assert.NotEqual("", help.HeaderTextBox.Text)
                Assert.NotEqual("", help.DetailTextBox.Text)
            Next
            ' The loop ends on topic 25, so the one help window still shows that topic's header.
            Assert.Equal("Check-In", Application.OpenForms.OfType(Of Tickets.frmHelp)().Single().HeaderTextBox.Text)
            Using edit As New Tickets.frmHelpEdit
                edit.Show()
                edit.TicketDBDataSet.tblHelp.FindByHelpKey(24).Detail = "Scan, then pick the price."
                edit.TblHelpBindingNavigatorSaveItem.PerformClick()
            End Using
            Tickets.moduleHelp.ShowTopicID(1, 24)
            Dim shown As Tickets.frmHelp = Application.OpenForms.OfType(Of Tickets.frmHelp)().Single()
            Assert.Equal("Ticketing", shown.HeaderTextBox.Text)
            Assert.Equal("Scan, then pick the price.", shown.DetailTextBox.Text)
            shown.Close()
        End Using
    End Sub

End Class
