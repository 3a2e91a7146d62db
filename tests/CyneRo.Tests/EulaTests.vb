Imports CyneRo.My

''' <summary>
''' Each window a call brings up is answered by a WhenShown timer that is set up before that call.
''' The answer runs on this thread while the window is up.
''' </summary>
Public Class EulaTests

    <Fact>
    Sub FirstRunShowsTheEulaBeforeTheMainWindowAndRunProgramSavesThatItWasAccepted()
        ' With firstRun:=True, Fresh keeps the reloaded default for firstRun, so MainForm's load
        ' treats this as a first start and shows the EULA.
        Fresh(firstRun:=True)
        ' These flags are set inside the answer and checked only after Start returns.
        Dim shownDuringLoad, runLockedBeforeAccept, unlockedByAccept As Boolean
        WhenShown(Function() MyProject.Forms.EULA,
                  Sub(eula)
                      Dim e = MyProject.Forms.EULA
                      ' The load enables Timer1 right after the EULA, so it is still off while the EULA is up.
                      shownDuringLoad = Not MyProject.Forms.MainForm.Timer1.Enabled
                      ' Before acceptance, both Run Program and the desktop shortcut box are
                      ' expected to be disabled.
                      runLockedBeforeAccept = Not e.btnRunProgram.Enabled AndAlso Not e.CheckBoxDesktopShortcut.Enabled
                      e.CheckBoxAcceptEULA.Checked = True
                      ' Ticking accept should enable both of them and hide Quit.
                      unlockedByAccept = e.btnRunProgram.Enabled AndAlso e.CheckBoxDesktopShortcut.Enabled AndAlso Not e.btnQuit.Visible
                      e.btnRunProgram.PerformClick()
                  End Sub)

        Dim main = Start()

        Assert.True(shownDuringLoad)
        Assert.True(runLockedBeforeAccept)
        Assert.True(unlockedByAccept)
        Assert.True(main.Visible)
        Assert.True(main.Enabled)
        Assert.False(MyProject.Forms.EULA.Visible)
        ' Reload reads user.config back from disk, so the assert checks what Run Program saved,
        ' not only the value held in memory.
        MySettings.Default.Reload()
        Assert.False(MySettings.Default.firstRun)
        main.Hide()
    End Sub

    <Fact>
    Sub QuitLeavesTheEulaDueAtTheNextStart()
        Fresh(firstRun:=True)
        ' This writes firstRun True to disk, so the Reload below reads whatever Quit leaves there.
        MySettings.Default.Save()
        ' Never shown, so its Close disposes it without raising FormClosed, which would run End.
        Dim eula = MyProject.Forms.EULA

        ' The EULA was never shown, so its button can't be selected and PerformClick would not
        ' fire. OnClick is raised directly instead.
        Raise(eula.btnQuit, "OnClick", EventArgs.Empty)

        Assert.True(eula.IsDisposed)
        MySettings.Default.Reload()
        ' firstRun is still True, so the EULA is due again at the next start.
        Assert.True(MySettings.Default.firstRun)
    End Sub

    <Fact>
    Sub ViewEulaShowsItAcceptedWithCloseInPlaceOfQuit()
        Fresh(firstRun:=True)
        ' The first EULA is accepted here, so the later menu view finds firstRun already False.
        WhenShown(Function() MyProject.Forms.EULA,
                  Sub(eula)
                      MyProject.Forms.EULA.CheckBoxAcceptEULA.Checked = True
                      MyProject.Forms.EULA.btnRunProgram.PerformClick()
                  End Sub)
        Dim main = Start()
        Dim state As String = Nothing
        WhenShown(Function() MyProject.Forms.EULA,
                  Sub(eula)
                      Dim e = MyProject.Forms.EULA
                      ' The flags are joined in the same order as the expected string below: Quit,
                      ' Close, Run and shortcut box visibility, then accept checked and accept
                      ' enabled.
                      state = String.Join(",", e.btnQuit.Visible, e.btnClose.Visible, e.btnRunProgram.Visible,
                                          e.CheckBoxDesktopShortcut.Visible, e.CheckBoxAcceptEULA.Checked, e.CheckBoxAcceptEULA.Enabled)
                      e.btnClose.PerformClick()
                  End Sub)

        main.ViewEULAToolStripMenuItem.PerformClick()

        Assert.Equal("False,True,False,False,True,False", state)
        Assert.False(MyProject.Forms.EULA.Visible)
        ' After Close, MainForm is expected to be usable again.
        Assert.True(main.Enabled)

        ' A second view of the same EULA; were its Hide taken for a close, End would stop the test run.
        WhenShown(Function() MyProject.Forms.EULA, Sub(eula) MyProject.Forms.EULA.btnClose.PerformClick())
        main.ViewEULAToolStripMenuItem.PerformClick()

        Assert.False(MyProject.Forms.EULA.Visible)
        Assert.True(main.Enabled)
        ' Viewing the EULA leaves the saved first-run state alone.
        Assert.False(MySettings.Default.firstRun)
        main.Hide()
    End Sub

End Class
