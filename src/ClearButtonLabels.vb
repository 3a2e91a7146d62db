''' <summary>
''' Blanks every play button's label, on the main form and in its saved setting, and puts Setup's
''' list back to its default names.
''' </summary>
Module ClearButtonLabels

    Sub ClearAllButtonLabels()
        ' The buttons have no designer text, so blank is their default label.
        MainForm.btnPlay1.Text = ""
        My.Settings.btn1Text = ""
        MainForm.btnPlay2.Text = ""
        My.Settings.btn2Text = ""
        MainForm.btnPlay3.Text = ""
        My.Settings.btn3Text = ""
        MainForm.btnPlay4.Text = ""
        My.Settings.btn4Text = ""
        MainForm.btnPlay5.Text = ""
        My.Settings.btn5Text = ""
        MainForm.btnPlay6.Text = ""
        My.Settings.btn6Text = ""
        MainForm.btnPlay7.Text = ""
        My.Settings.btn7Text = ""
        MainForm.btnPlay8.Text = ""
        My.Settings.btn8Text = ""
        MainForm.btnPlay9.Text = ""
        My.Settings.btn9Text = ""
        MainForm.btnPlay10.Text = ""
        My.Settings.btn10Text = ""
        MainForm.btnPlay11.Text = ""
        My.Settings.btn11Text = ""
        MainForm.btnPlay12.Text = ""
        My.Settings.btn12Text = ""
        MainForm.btnPlayIntro.Text = ""
        My.Settings.btnIntroText = ""
        MainForm.btnPlayBump.Text = ""
        My.Settings.btnBumpText = ""
        MainForm.btnPlaySponsors.Text = ""
        My.Settings.btnSponsorsText = ""
        MainForm.btnPlayExit.Text = ""
        My.Settings.btnExitText = ""

        ' A fresh value of the setting holds its default: the sixteen names that Setup lists.
        My.Settings.ListBoxSetupCollection = New Configuration.SettingsPropertyValue(My.Settings.Properties("ListBoxSetupCollection")).PropertyValue
        LoadButtonTextIntoListBox.LoadButtonTextIntoList()

        My.Settings.Save()
    End Sub

End Module
