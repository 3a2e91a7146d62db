Imports CyneRo.My

Public Class SlotTests

    ''' <summary>Each name in a slot's list stands beside its own path.</summary>
    Private Shared Sub AssertPaired(names As ComboBox, paths As ComboBox)
        ' Counts must match, and at each index the name must be the file name of the path beside
        ' it.
        Assert.Equal(names.Items.Count, paths.Items.Count)
        For i = 0 To names.Items.Count - 1
            Assert.Equal(names.Items(i), Path.GetFileName(paths.Items(i)))
        Next
    End Sub

    <Fact>
    Sub DroppingAFolderAndAFileAddsEachNameBesideItsOwnPathAndCountsThem()
        Fresh()
        Dim main = Start()
        ' Four empty files: three in zz, in non-alphabetical order, and one in aa.
        Dim root = SoundFolder("zz/a.wav", "zz/c.wav", "zz/b.wav", "aa/d.wav")

        ' A folder drop adds the files inside it. Dropping the folder and a file together gives 3
        ' + 1 = 4 items, with d.wav last at index 3, after the folder's files.
        Drop(main.ComboBox1, Path.Combine(root, "zz"), Path.Combine(root, "aa", "d.wav"))
        Drop(main.ComboBox2, Path.Combine(root, "zz"))

        Assert.Equal(4, main.ComboBox1.Items.Count)
        Assert.Equal(Path.Combine(root, "aa", "d.wav"), main.pathCB1.Items(3))
        AssertPaired(main.ComboBox1, main.pathCB1)
        AssertPaired(main.ComboBox2, main.pathCB2)
        ' The label should count across all slots: 4 in slot 1 plus 3 in slot 2 gives 7. WaitFor
        ' pumps messages until it shows that total or five seconds pass.
        Assert.True(WaitFor(Function() main.ToolStripStatusLabel1.Text = "Total Sound Files Available 7"))
        main.Hide()
    End Sub

    <Fact>
    Sub PlayHandsTheChosenNamesOwnPathToThePlayerAndNothingWhenNoneIsChosen()
        Fresh()
        Dim main = Start()
        Dim root = SoundFolder("zz/a.wav", "aa/b.wav")
        Drop(main.ComboBox1, Path.Combine(root, "zz"), Path.Combine(root, "aa", "b.wav"))

        ' With no name selected, Play hands nothing over, and URL keeps its initial empty value.
        main.btnPlay1.PerformClick()
        Assert.Equal("", main.AxWindowsMediaPlayer1.URL)

        ' Once a name is selected, Play should pass the path stored at the same index in pathCB1.
        main.ComboBox1.SelectedItem = "a.wav"
        main.btnPlay1.PerformClick()
        Assert.Equal(Path.Combine(root, "zz", "a.wav"), main.AxWindowsMediaPlayer1.URL)
        main.Hide()
    End Sub

    <Fact>
    Sub ClearAllSoundsEmptiesEveryListOnOkOnly()
        Fresh()
        Dim main = Start()
        Dim root = SoundFolder("a.wav")
        Drop(main.ComboBox1, Path.Combine(root, "a.wav"))
        Drop(main.ComboBoxExit, Path.Combine(root, "a.wav"))

        ' Cancel must leave every list as it was.
        Dim said = AnswerMessageBox("Cancel")
        main.ClearAllSoundsToolStripMenuItem.PerformClick()
        Assert.Contains("clear ALL sound lists", said())
        ' TotalSounds(0) is 2, one for each slot that had a file dropped on it.
        Assert.Equal(2, main.TotalSounds(0))
        Assert.Single(main.ComboBoxExit.Items)

        ' Only the OK answer matters now, so the box's text is ignored.
        AnswerMessageBox("OK")
        main.ClearAllSoundsToolStripMenuItem.PerformClick()
        Assert.Equal(0, main.TotalSounds(0))
        Assert.Empty(main.ComboBox1.Items)
        Assert.Empty(main.ComboBoxExit.Items)
        main.Hide()
    End Sub

    <Fact>
    Sub SoundsSavedOnCloseComeBackInTheirOwnSlotsAtTheNextStart()
        Fresh()
        Dim main = Start()
        Dim root = SoundFolder("one.wav", "intro.wav")
        Drop(main.ComboBox1, Path.Combine(root, "one.wav"))
        Drop(main.ComboBoxIntro, Path.Combine(root, "intro.wav"))

        ' What Close runs before it ends the program.
        SaveHiddenComboboxes.SaveHiddenComboboxContents()
        SaveVisibleComboboxes.SaveVisibleComboBoxContents()
        ' Settings are written to disk so that Restart's Reload finds the saved collections.
        MySettings.Default.Save()
        main.Hide()
        main = Restart()

        ' Each slot gets back only its own entry, in both the name list and the path list.
        Assert.Equal({Path.Combine(root, "one.wav")}, main.pathCB1.Items.Cast(Of String)())
        Assert.Equal({"one.wav"}, main.ComboBox1.Items.Cast(Of String)())
        Assert.Equal({Path.Combine(root, "intro.wav")}, main.pathCBintro.Items.Cast(Of String)())
        Assert.Equal({"intro.wav"}, main.ComboBoxIntro.Items.Cast(Of String)())
        main.Hide()
    End Sub

    <Fact>
    Sub RunningTheLoadSequenceAgainDoesNotDoubleAnyList()
        Fresh()
        ' One saved entry per exit list is set before Start, so the load fills them.
        MySettings.Default.pathCBExitCollection = New Specialized.StringCollection From {"/s/a.wav"}
        MySettings.Default.ComboBoxExitCollection = New Specialized.StringCollection From {"a.wav"}
        Dim main = Start()

        ' This repeats the clear-then-load order. The clears empty the lists, so the appending
        ' loads don't double them.
        ClearFilename.ClearFilenameFromSettings()
        ClearPath.ClearPathFromSettings()
        LoadVisibleComboboxes.LoadVisibleComboboxContents()
        LoadHiddenComboboxes.LoadHiddenComboboxContents()

        Assert.Equal({"a.wav"}, main.ComboBoxExit.Items.Cast(Of String)())
        Assert.Equal({"/s/a.wav"}, main.pathCBexit.Items.Cast(Of String)())
        ' Loading reads the setting without adding to it.
        Assert.Single(MySettings.Default.pathCBExitCollection)
        main.Hide()
    End Sub

End Class
