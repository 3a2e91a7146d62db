''' <summary>
''' Empties the sixteen hidden path lists before LoadHiddenComboboxContents appends the saved
''' paths, so the load gives exactly what was saved. My.Settings is left alone: the load reads it.
''' </summary>
Module ClearPath

    Sub ClearPathFromSettings()
        MainForm.pathCB1.Items.Clear()
        MainForm.pathCB2.Items.Clear()
        MainForm.pathCB3.Items.Clear()
        MainForm.pathCB4.Items.Clear()
        MainForm.pathCB5.Items.Clear()
        MainForm.pathCB6.Items.Clear()
        MainForm.pathCB7.Items.Clear()
        MainForm.pathCB8.Items.Clear()
        MainForm.pathCB9.Items.Clear()
        MainForm.pathCB10.Items.Clear()
        MainForm.pathCB11.Items.Clear()
        MainForm.pathCB12.Items.Clear()
        MainForm.pathCBintro.Items.Clear()
        MainForm.pathCBbump.Items.Clear()
        MainForm.pathCBsponsors.Items.Clear()
        MainForm.pathCBexit.Items.Clear()
    End Sub

End Module
