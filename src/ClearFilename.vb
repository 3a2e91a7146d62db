''' <summary>
''' Empties the sixteen visible name lists before LoadVisibleComboboxContents appends the saved
''' names, so the load gives exactly what was saved. My.Settings is left alone: the load reads it.
''' </summary>
Module ClearFilename

    Sub ClearFilenameFromSettings()
        MainForm.ComboBox1.Items.Clear()
        MainForm.ComboBox2.Items.Clear()
        MainForm.ComboBox3.Items.Clear()
        MainForm.ComboBox4.Items.Clear()
        MainForm.ComboBox5.Items.Clear()
        MainForm.ComboBox6.Items.Clear()
        MainForm.ComboBox7.Items.Clear()
        MainForm.ComboBox8.Items.Clear()
        MainForm.ComboBox9.Items.Clear()
        MainForm.ComboBox10.Items.Clear()
        MainForm.ComboBox11.Items.Clear()
        MainForm.ComboBox12.Items.Clear()
        MainForm.ComboBoxIntro.Items.Clear()
        MainForm.ComboBoxBump.Items.Clear()
        MainForm.ComboBoxSponsors.Items.Clear()
        MainForm.ComboBoxExit.Items.Clear()
    End Sub

End Module
