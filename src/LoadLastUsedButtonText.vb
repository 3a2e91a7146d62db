''' <summary>
''' Restores each MainForm play button's caption from its saved btn…Text setting. The twelve
''' numbered buttons and the intro, bump, sponsors and exit buttons are each read from their own
''' setting, so a button whose setting is empty shows no caption.
''' </summary>
Module LoadLastUsedButtonText

    Public Sub LoadButtonText()
        MainForm.btnPlay1.Text = My.Settings.btn1Text
        MainForm.btnPlay2.Text = My.Settings.btn2Text
        MainForm.btnPlay3.Text = My.Settings.btn3Text
        MainForm.btnPlay4.Text = My.Settings.btn4Text
        MainForm.btnPlay5.Text = My.Settings.btn5Text
        MainForm.btnPlay6.Text = My.Settings.btn6Text
        MainForm.btnPlay7.Text = My.Settings.btn7Text
        MainForm.btnPlay8.Text = My.Settings.btn8Text
        MainForm.btnPlay9.Text = My.Settings.btn9Text
        MainForm.btnPlay10.Text = My.Settings.btn10Text
        MainForm.btnPlay11.Text = My.Settings.btn11Text
        MainForm.btnPlay12.Text = My.Settings.btn12Text

        ' The named buttons map to btnIntroText, btnBumpText, btnSponsorsText and btnExitText.
        MainForm.btnPlayIntro.Text = My.Settings.btnIntroText
        MainForm.btnPlayBump.Text = My.Settings.btnBumpText
        MainForm.btnPlaySponsors.Text = My.Settings.btnSponsorsText
        MainForm.btnPlayExit.Text = My.Settings.btnExitText
    End Sub

End Module
