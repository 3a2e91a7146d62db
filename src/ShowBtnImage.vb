''' <summary>
''' Assigns the soundgraph resource image to each of MainForm's sixteen play buttons: btnPlay1 to
''' btnPlay12 plus Intro, Bump, Sponsors and Exit. Setup calls it when the image checkbox is
''' checked. It does not store the choice itself; Setup sets showBtnImages and saves the settings.
''' </summary>
Public Module ShowBtnImage
    Public Sub ShowButtonImage()

        MainForm.btnPlay1.Image = My.Resources.soundgraph
        MainForm.btnPlay2.Image = My.Resources.soundgraph
        MainForm.btnPlay3.Image = My.Resources.soundgraph
        MainForm.btnPlay4.Image = My.Resources.soundgraph
        MainForm.btnPlay5.Image = My.Resources.soundgraph
        MainForm.btnPlay6.Image = My.Resources.soundgraph
        MainForm.btnPlay7.Image = My.Resources.soundgraph
        MainForm.btnPlay8.Image = My.Resources.soundgraph
        MainForm.btnPlay9.Image = My.Resources.soundgraph
        MainForm.btnPlay10.Image = My.Resources.soundgraph
        MainForm.btnPlay11.Image = My.Resources.soundgraph
        MainForm.btnPlay12.Image = My.Resources.soundgraph
        MainForm.btnPlayIntro.Image = My.Resources.soundgraph
        MainForm.btnPlayBump.Image = My.Resources.soundgraph
        MainForm.btnPlaySponsors.Image = My.Resources.soundgraph
        MainForm.btnPlayExit.Image = My.Resources.soundgraph

    End Sub

End Module
