Imports CyneRo.My

Public Class MainWindowTests

    <Fact>
    Sub ChoosingDarkInTheThemesWindowRecoloursTheMainWindowAndIsAppliedAtTheNextStart()
        Fresh()
        Dim main = Start()
        ' Silver is the main window's colour when no theme has been saved.
        Assert.Equal(Color.Silver, main.BackColor)

        main.ThemesToolStripMenuItem.PerformClick()
        ' Ticking the radio button recolours MainForm at once, before Button1 is pressed.
        MyProject.Forms.frmThemes.darkTheme.Checked = True

        Assert.Equal(Color.Black, main.BackColor)
        Assert.Equal(Color.Silver, main.MenuStrip1.ForeColor)
        ' The asserts after Restart show that Button1 stores lastTheme as "dark".
        MyProject.Forms.frmThemes.Button1.PerformClick()
        main.Hide()
        ' Restart reloads settings from disk. The dark colour can only come back if it was saved,
        ' not just held in memory.
        main = Restart()
        Assert.Equal("dark", MySettings.Default.lastTheme)
        Assert.Equal(Color.Black, main.BackColor)
        main.Hide()
    End Sub

    <Fact>
    Sub TheAboutBoxShowsTheVersion()
        Fresh()
        Dim main = Start()
        Dim version As String = Nothing
        WhenShown(Function() MyProject.Forms.AboutBox1,
                  Sub(about)
                      version = MyProject.Forms.AboutBox1.LabelVersion.Text
                      MyProject.Forms.AboutBox1.OKButton.PerformClick()
                  End Sub)

        main.AboutToolStripMenuItem.PerformClick()

        ' AboutBox1 shows My.Application.Info.Version, which is the program assembly's version, so
        ' the test compares it with MainForm's assembly.
        Assert.Equal("Version " & GetType(MainForm).Assembly.GetName().Version.ToString(), version)
        main.Hide()
    End Sub

    <Fact>
    Sub ShowHiddenComboboxesShowsThePathListsAndWidensTheWindowThenHidesThem()
        Fresh()
        Dim main = Start()

        ' The first click shows the path lists and widens the window to 850. The second click
        ' narrows it back to 580, the width StartSizePosition sets.
        main.Button1.PerformClick()
        Assert.True(main.HiddenComboBoxes.Visible)
        Assert.Equal(850, main.Width)
        Assert.Equal("Hide Hidden Comboboxes", main.Button1.Text)

        main.Button1.PerformClick()
        Assert.False(main.HiddenComboBoxes.Visible)
        Assert.Equal(580, main.Width)
        main.Hide()
    End Sub

    <Fact>
    Sub CreateDesktopShortcutMakesNothingWhereOneIsAlreadyOnTheDesktop()
        Fresh()
        Dim main = Start()
        ' Only the file name is checked here. A file called Soundboard.lnk with any content counts
        ' as an existing shortcut.
        Dim link = Path.Combine(Desktop(), "Soundboard.lnk")
        Directory.CreateDirectory(Desktop())
        File.WriteAllText(link, "mine")

        ' The answer is armed before the click, and said() is read after it, once the box has
        ' gone.
        Dim said = AnswerMessageBox("OK")
        main.CreateDesktopShortcutToolStripMenuItem.PerformClick()

        Assert.Contains("Shortcut already exists!", said())
        ' The existing file is left untouched.
        Assert.Equal("mine", File.ReadAllText(link))
        Assert.False(MySettings.Default.shortcutCreated)

        ' Without one, the shell object can't be had here (no COM), and the failure is reported.
        File.Delete(link)
        said = AnswerMessageBox("OK")
        ' ToolStripItem.PerformClick does nothing on a disabled item, so the item is enabled again
        ' before the second try.
        main.CreateDesktopShortcutToolStripMenuItem.Enabled = True
        main.CreateDesktopShortcutToolStripMenuItem.PerformClick()
        Assert.Contains("Could not create the shortcut.", said())
        Assert.False(MySettings.Default.shortcutCreated)
        ' When creation fails, neither the flag nor a file is left behind.
        Assert.False(File.Exists(link))
        main.Hide()
    End Sub

    <Fact>
    Sub AtStartASavedShortcutFlagWithoutTheFileOffersTheMenuItemAgain()
        Fresh()
        ' The flag is saved True, but Fresh removed any shortcut file.
        MySettings.Default.shortcutCreated = True
        Dim main = Start()
        Assert.True(main.CreateDesktopShortcutToolStripMenuItem.Enabled)
        ' At start, a flag without its file is reset and the menu item is offered again.
        Assert.False(MySettings.Default.shortcutCreated)
        main.Hide()

        Directory.CreateDirectory(Desktop())
        File.WriteAllText(Path.Combine(Desktop(), "Soundboard.lnk"), "")
        MySettings.Default.shortcutCreated = True
        ' NewForms without Reload keeps the in-memory flag set just above for the new window's
        ' load.
        NewForms()
        main = Start()
        Assert.False(main.CreateDesktopShortcutToolStripMenuItem.Enabled)
        Assert.True(MySettings.Default.shortcutCreated)
        main.Hide()
    End Sub

End Class
