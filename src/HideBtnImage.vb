''' <summary>
''' Clears the image from each of the sixteen play buttons on MainForm's default instance (the
''' twelve numbered ones plus the intro, bump, sponsors and exit buttons), leaving each showing only
''' its text.
''' </summary>
Module HideBtnImage

    Sub HideButtonImage()
        MainForm.btnPlay1.Image = Nothing
        MainForm.btnPlay2.Image = Nothing
        MainForm.btnPlay3.Image = Nothing
        MainForm.btnPlay4.Image = Nothing
        MainForm.btnPlay5.Image = Nothing
        MainForm.btnPlay6.Image = Nothing
        MainForm.btnPlay7.Image = Nothing
        MainForm.btnPlay8.Image = Nothing
        MainForm.btnPlay9.Image = Nothing
        MainForm.btnPlay10.Image = Nothing
        MainForm.btnPlay11.Image = Nothing
        MainForm.btnPlay12.Image = Nothing

        ' The four named buttons are cleared just like the numbered ones.
        MainForm.btnPlayIntro.Image = Nothing
        MainForm.btnPlayBump.Image = Nothing
        MainForm.btnPlaySponsors.Image = Nothing
        MainForm.btnPlayExit.Image = Nothing
    End Sub

End Module
