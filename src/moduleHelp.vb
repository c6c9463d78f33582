Module moduleHelp

    ''' <summary>
    ''' Shows the help topic: the tblHelp row whose HelpKey is topicID. Any open help window is
    ''' closed first so the new topic takes effect. helpSet named the help file of the older
    ''' help system and is not used.
    ''' </summary>
    Public Sub ShowTopicID(ByVal helpSet As Integer, ByVal topicID As Integer)
        Try
            frmHelp.Close()
        Catch ex As Exception

        End Try
        wHelpKey = topicID
        frmHelp.Show()
    End Sub

    ''' <summary>
    ''' Help for registration.
    ''' </summary>
    Public Sub Help()
        ShowTopicID(1, 12)
    End Sub

End Module
