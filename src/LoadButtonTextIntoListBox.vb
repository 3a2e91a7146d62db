''' <summary>
''' Rebuilds the Setup list box from the saved ListBoxSetupCollection, clearing it first so entries
''' never double.
''' </summary>
Module LoadButtonTextIntoListBox

    Public Sub LoadButtonTextIntoList()
        Setup.ListBoxSetupButtons.Items.Clear()
        For Each itm As String In My.Settings.ListBoxSetupCollection
            Setup.ListBoxSetupButtons.Items.Add(itm)
        Next
    End Sub

End Module
