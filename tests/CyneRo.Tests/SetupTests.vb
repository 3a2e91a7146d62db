Imports CyneRo.My

Public Class SetupTests

    ''' <summary>Types a label for the list item at index in Setup and accepts it with Enter.</summary>
    Private Shared Sub TypeLabel(index As Integer, text As String)
        Dim setup = MyProject.Forms.Setup
        setup.ListBoxSetupButtons.SelectedIndex = index
        ' Enter is raised first, as focusing the box would do before the user types.
        Raise(setup.txtButtonText, "OnEnter", EventArgs.Empty)
        setup.txtButtonText.Text = text
        ' The KeyDown handler is called directly with Enter, so it must be reachable from the test
        ' assembly.
        setup.txtButtonText_KeyDown(setup.txtButtonText, New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Sub ALabelAcceptedWithEnterGoesOnTheButtonAndComesBackAtTheNextStart()
        Fresh()
        Dim main = Start()
        MyProject.Forms.Setup.Show()

        ' Index 2 is the third play button (btnPlay3). Index 12 is the first entry after the
        ' twelve play buttons (0 to 11): Intro.
        TypeLabel(2, "Jingle")
        TypeLabel(12, "Welcome")

        Assert.Equal("Jingle", main.btnPlay3.Text)
        Assert.Equal("Welcome", main.btnPlayIntro.Text)
        Assert.Equal("Jingle", MyProject.Forms.Setup.ListBoxSetupButtons.Items(2))
        ' An item that was never typed over keeps its default name.
        Assert.Equal("Play Button 4", MyProject.Forms.Setup.ListBoxSetupButtons.Items(3))
        main.Hide()
        MyProject.Forms.Setup.Close()
        main = Restart()
        Assert.Equal("Jingle", main.btnPlay3.Text)
        Assert.Equal("Welcome", main.btnPlayIntro.Text)
        ' btnPlay4 was never labelled, so it comes back blank.
        Assert.Equal("", main.btnPlay4.Text)
        ' Setup's list is also rebuilt from the saved collection, with the typed name in place.
        Assert.Equal("Jingle", MyProject.Forms.Setup.ListBoxSetupButtons.Items(2))
        main.Hide()
    End Sub

    <Fact>
    Sub UpOnTheFirstItemWrapsToOutroDownOnOutroToTheFirstAndKeysStepFromAClickedItem()
        Fresh()
        Dim main = Start()
        Dim setup = MyProject.Forms.Setup
        setup.Show()

        ' Up on the first item wraps to Outro, the last of the sixteen entries (index 15).
        setup.ListBoxSetupButtons_KeyDown(setup.ListBoxSetupButtons, New KeyEventArgs(Keys.Up))
        Assert.Equal("Outro", setup.ListBoxSetupButtons.SelectedItem)
        setup.ListBoxSetupButtons_KeyDown(setup.ListBoxSetupButtons, New KeyEventArgs(Keys.Down))
        ' Down on Outro wraps back to index 0.
        Assert.Equal(0, setup.ListBoxSetupButtons.SelectedIndex)
        setup.ListBoxSetupButtons_KeyDown(setup.ListBoxSetupButtons, New KeyEventArgs(Keys.Down))
        Assert.Equal(1, setup.ListBoxSetupButtons.SelectedIndex)
        ' A click moves the selection; the next key steps on from there.
        setup.ListBoxSetupButtons.SelectedIndex = 5
        ' From index 5, Down moves to 6.
        setup.ListBoxSetupButtons_KeyDown(setup.ListBoxSetupButtons, New KeyEventArgs(Keys.Down))
        Assert.Equal(6, setup.ListBoxSetupButtons.SelectedIndex)
        setup.Close()
        main.Hide()
    End Sub

    <Fact>
    Sub ClearAllButtonLabelsAndResetToDefaultBlankEveryLabelAndRestoreSetupsList()
        Fresh()
        Dim main = Start()
        Dim setup = MyProject.Forms.Setup
        setup.Show()
        ' The loop runs twice. The first pass clears through the main menu item; the second pass
        ' (Nothing) clears through Setup's reset button. Both must give the same result.
        For Each clear As ToolStripItem In {main.ClearAllButtonLabelsToolStripMenuItem, Nothing}
            TypeLabel(0, "Jingle")
            ' Index 15 is the Outro entry, whose label belongs to btnPlayExit.
            TypeLabel(15, "Goodbye")

            If clear IsNot Nothing Then clear.PerformClick() Else setup.btnResetBtnDefault.PerformClick()

            Assert.Equal("", main.btnPlay1.Text)
            Assert.Equal("", main.btnPlayExit.Text)
            ' Reload shows the blank labels were saved, not only shown.
            MySettings.Default.Reload()
            Assert.Equal("", MySettings.Default.btn1Text)
            Assert.Equal("", MySettings.Default.btnExitText)
            ' The collection is back to its default names, which start with "Play Button 1".
            Assert.Equal("Play Button 1", MySettings.Default.ListBoxSetupCollection(0))
            Assert.Equal("Outro", setup.ListBoxSetupButtons.Items(15))
            ' Reset replaces the list rather than appending to it, so the count stays at sixteen.
            Assert.Equal(16, setup.ListBoxSetupButtons.Items.Count)
        Next
        setup.Close()
        main.Hide()
    End Sub

    <Fact>
    Sub TheImagesBoxPutsThePictureOnOrOffEveryButtonAndSavesTheChoice()
        Fresh()
        Dim main = Start()
        Dim buttons = {main.btnPlay1, main.btnPlay12, main.btnPlayIntro, main.btnPlayBump, main.btnPlaySponsors, main.btnPlayExit}
        ' Pictures are on by default for every play button.
        Assert.All(buttons, Sub(b) Assert.NotNull(b.Image))

        ' Unticking the box strips the pictures from MainForm straight away, without closing
        ' Setup.
        MyProject.Forms.Setup.CheckBoxBtnImagesOn.Checked = False
        Assert.All(buttons, Sub(b) Assert.Null(b.Image))
        main.Hide()
        main = Restart()
        ' Restart made a new MainForm, so the buttons are read again from the new instance.
        Assert.All({main.btnPlay1, main.btnPlay12, main.btnPlayIntro, main.btnPlayBump, main.btnPlaySponsors, main.btnPlayExit}, Sub(b) Assert.Null(b.Image))
        ' The box reflects the saved choice.
        Assert.False(MyProject.Forms.Setup.CheckBoxBtnImagesOn.Checked)

        MyProject.Forms.Setup.CheckBoxBtnImagesOn.Checked = True
        ' btnPlay7 is outside the checked array, which shows that re-ticking reaches every button.
        Assert.NotNull(main.btnPlay7.Image)
        MySettings.Default.Reload()
        ' The choice is saved at once, so Reload already sees it.
        Assert.True(MySettings.Default.showBtnImages)
        main.Hide()
    End Sub

End Class
