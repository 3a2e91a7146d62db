''' <summary>
''' Copies each saved path collection from My.Settings into the pathCB combo box on MainForm that
''' has the same suffix. There are sixteen pairs: twelve numbered slots plus intro, bump, sponsors
''' and exit. The boxes are appended to and not cleared first, so a second call adds every saved
''' entry again. Each collection keeps its stored order.
''' </summary>
Module LoadHiddenComboboxes

    Public Sub LoadHiddenComboboxContents()

        ' Each loop follows the same pattern: setting pathCBnCollection feeds MainForm.pathCBn.
        ' The loop variable is inferred from the collection's element type.
        For Each item In My.Settings.pathCB1Collection
            MainForm.pathCB1.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB2Collection
            MainForm.pathCB2.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB3Collection
            MainForm.pathCB3.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB4Collection
            MainForm.pathCB4.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB5Collection
            MainForm.pathCB5.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB6Collection
            MainForm.pathCB6.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB7Collection
            MainForm.pathCB7.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB8Collection
            MainForm.pathCB8.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB9Collection
            MainForm.pathCB9.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB10Collection
            MainForm.pathCB10.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB11Collection
            MainForm.pathCB11.Items.Add(item)
        Next

        For Each item In My.Settings.pathCB12Collection
            MainForm.pathCB12.Items.Add(item)
        Next

        ' The named slots use the same mapping, but the combo box names are lower case ("intro",
        ' "bump" and so on) while the settings names are capitalised.
        For Each item In My.Settings.pathCBIntroCollection
            MainForm.pathCBintro.Items.Add(item)
        Next

        For Each item In My.Settings.pathCBBumpCollection
            MainForm.pathCBbump.Items.Add(item)
        Next

        For Each item In My.Settings.pathCBSponsorsCollection
            MainForm.pathCBsponsors.Items.Add(item)
        Next

        For Each item In My.Settings.pathCBExitCollection
            MainForm.pathCBexit.Items.Add(item)
        Next

    End Sub

End Module
