''' <summary>
''' Fills each visible ComboBox on MainForm from the saved setting with the matching name
''' (ComboBox1Collection to ComboBox1, and so on). This covers all sixteen slots: twelve numbered
''' ones and intro, bump, sponsors and exit. Items are only appended and nothing is cleared
''' beforehand, so calling this again after the boxes are filled duplicates their entries. The order
''' within each box matches the stored collection.
''' </summary>
Module LoadVisibleComboboxes

    Public Sub LoadVisibleComboboxContents()

        ' This pattern repeats for every slot. If one setting's collection holds several items,
        ' its box gets all of them in stored order.
        For Each item In My.Settings.ComboBox1Collection
            MainForm.ComboBox1.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox2Collection
            MainForm.ComboBox2.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox3Collection
            MainForm.ComboBox3.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox4Collection
            MainForm.ComboBox4.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox5Collection
            MainForm.ComboBox5.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox6Collection
            MainForm.ComboBox6.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox7Collection
            MainForm.ComboBox7.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox8Collection
            MainForm.ComboBox8.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox9Collection
            MainForm.ComboBox9.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox10Collection
            MainForm.ComboBox10.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox11Collection
            MainForm.ComboBox11.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBox12Collection
            MainForm.ComboBox12.Items.Add(item)
        Next

        ' The named slots follow the same rule: the setting name is the box name with "Collection"
        ' appended.
        For Each item In My.Settings.ComboBoxIntroCollection
            MainForm.ComboBoxIntro.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBoxBumpCollection
            MainForm.ComboBoxBump.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBoxSponsorsCollection
            MainForm.ComboBoxSponsors.Items.Add(item)
        Next

        For Each item In My.Settings.ComboBoxExitCollection
            MainForm.ComboBoxExit.Items.Add(item)
        Next

    End Sub

End Module
