Imports System.IO

''' <summary>
''' Main soundboard window. Each of the sixteen slots pairs a visible ComboBox of file names with a
''' hidden pathCB ComboBox of full paths. Drops fill both, and the shared fields below carry drop
''' state between handlers.
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Shared by all drop handlers; holds the path list of the most recent drop.
    ''' </summary>
    Public Shared MyFiles() As String
    Public Shared FolderPath As String
    ''' <summary>
    ''' Shared result of ProcessDirectory; replaced for every folder processed.
    ''' </summary>
    Public Shared FolderFiles() As String
    Public Shared SoundPath As String
    ''' <summary>
    ''' Last total written by countSoundFiles, refreshed on load and on each Timer1 tick.
    ''' </summary>
    Public Shared fileCount As Integer
    Public Shared TotalSoundFiles As Integer


    'When the form loads
    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

       'When the program is run for the first time show the EULA
       If My.Settings.firstRun = True Then EULA.ShowDialog()
        ' Mono leaves the owner disabled when a modal form is hidden rather than closed.
        Me.Enabled = True

        'Enable the timer to update the total number of sound files used
        Timer1.Enabled = True

        'Set the forms size
        SetStartupSizePosition.StartSizePosition()

        'Set the Sound buttons images
        'If the conditions are false the system defaults
        If My.Settings.showBtnImages = True Then
            ' Keeps the Setup dialog's checkbox matching the saved setting, so the dialog opens
            ' showing the current state.
            Setup.CheckBoxBtnImagesOn.Checked = True
            ShowBtnImage.ShowButtonImage()
        Else
            Setup.CheckBoxBtnImagesOn.Checked = False
            HideBtnImage.HideButtonImage()
        End If

        'Load the last used Button Text
        LoadLastUsedButtonText.LoadButtonText()

        'Load the Button text to test them against for saving the theme
        LoadButtonTextIntoListBox.LoadButtonTextIntoList()

        'Clear the Filenames
        ClearFilename.ClearFilenameFromSettings()

        'Clear the Paths
        ClearPath.ClearPathFromSettings()

        'Load the visible comboboxes based on the last saved contents
        LoadVisibleComboboxes.LoadVisibleComboboxContents()

        'Load the hidden comboboxes based on the last saved contents
        LoadHiddenComboboxes.LoadHiddenComboboxContents()

        'Count the sound files in the folder
        countSoundFiles()

        'Set the theme using the last saved theme
        ' setTheme only reads themes.theme, so the saved theme name is handed to defaultTheme
        ' first. Calling setTheme earlier would paint the form with whatever themes.theme held
        ' before.
        themes.defaultTheme(My.Settings.lastTheme)
        setTheme()

        'Check if the shortcut has already been created by checking the Boolean variable
        If My.Settings.shortcutCreated Then
            'Check if the shortcut file actually exists
            If Not File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Soundboard.lnk") Then
                ' The saved flag alone is not relied on. If the shortcut was deleted from the
                ' desktop, the menu item is offered again and the flag is reset.
                CreateDesktopShortcutToolStripMenuItem.Enabled = True
                My.Settings.shortcutCreated = False
            Else : CreateDesktopShortcutToolStripMenuItem.Enabled = False
            End If
        End If

    End Sub

    'Put all file paths in an array
    Public Shared Sub ProcessDirectory(ByVal targetDirectory As String)
        ' Only files directly inside the folder are listed. Subfolders are not entered and no
        ' extension filter is applied, so every file there, sound or not, is added to the slot. An
        ' empty folder gives an empty array and adds nothing.
        ' FolderFiles is shared and replaced on each call, so the caller must read it before the
        ' next folder is processed.
        FolderFiles = Directory.GetFiles(targetDirectory)
    End Sub

    'EVENT HANDLERS
    'Play Sound Buttons
    Sub btnPlay1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay1.Click
        ' Each play button calls its own routine in PlaySoundsModule. The slot is fixed by the
        ' routine, not by sender.
        PlaySoundsModule.PlaySound1()
    End Sub
    Sub btnPlay2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay2.Click
        PlaySoundsModule.PlaySound2()
    End Sub
    Sub btnPlay3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay3.Click
        PlaySoundsModule.PlaySound3()
    End Sub
    Sub btnPlay4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay4.Click
        PlaySoundsModule.PlaySound4()
    End Sub
    Sub btnPlay5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay5.Click
        PlaySoundsModule.PlaySound5()
    End Sub
    Sub btnPlay6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay6.Click
        PlaySoundsModule.PlaySound6()
    End Sub
    Sub btnPlay7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay7.Click
        PlaySoundsModule.PlaySound7()
    End Sub
    Sub btnPlay8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay8.Click
        PlaySoundsModule.PlaySound8()
    End Sub
    Sub btnPlay9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay9.Click
        PlaySoundsModule.PlaySound9()
    End Sub
    Sub btnPlay10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay10.Click
        PlaySoundsModule.PlaySound10()
    End Sub
    Sub btnPlay11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay11.Click
        PlaySoundsModule.PlaySound11()
    End Sub
    Sub btnPlay12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlay12.Click
        PlaySoundsModule.PlaySound12()
    End Sub
    Sub btnPlayIntro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlayIntro.Click
        PlaySoundsModule.PlaySoundIntro()
    End Sub
    Sub btnPlayBump_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlayBump.Click
        PlaySoundsModule.PlaySoundBump()
    End Sub
    Sub btnPlaySponsors_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlaySponsors.Click
        PlaySoundsModule.PlaySoundSponsors()
    End Sub
    ''' <summary>
    ''' The exit slot is the one labelled Outro.
    ''' </summary>
    Sub btnPlayExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlayExit.Click
        PlaySoundsModule.PlaySoundExit()
    End Sub

    ''' <summary>
    ''' Same save sequence as ExitToolStripMenuItem_Click. Both must stay in step so that either way
    ''' out stores the lists.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        'Save the contents of the hidden comboboxes into the settings file
        SaveHiddenComboboxes.SaveHiddenComboboxContents()

        'Save the contents of the visible comboboxes into the settings file
        SaveVisibleComboboxes.SaveVisibleComboBoxContents()

        'Save the Setting if any changes have occured since loading
        My.Settings.Save()
        ' Settings are saved here before Close because MainForm_FormClosed ends the process with
        ' End; it saves them the same way for a close from the title bar.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Mirrors btnClose_Click; see the note there on why saving comes before Close.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

       'Save the contents of the hidden comboboxes into the settings file
       SaveHiddenComboboxes.SaveHiddenComboboxContents()

       'Save the contents of the visible comboboxes into the settings file
       SaveVisibleComboboxes.SaveVisibleComboBoxContents()

       'Save the Setting if any changes have occured since loading
       My.Settings.Save()
       Me.Close()

    End Sub

    Private Sub CustomizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click

        Setup.ShowDialog()

    End Sub

    Private Sub ThemesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemesToolStripMenuItem.Click

        themes.showThemesForm()

    End Sub

    Private Sub ClearAllSoundsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllSoundsToolStripMenuItem.Click

        ClearSounds.ClearAllSounds()

    End Sub

    Private Sub ClearAllButtonLabelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllButtonLabelsToolStripMenuItem.Click

        ClearButtonLabels.ClearAllButtonLabels()

    End Sub

    Private Sub CreateDesktopShortcutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateDesktopShortcutToolStripMenuItem.Click

        ' The file name must stay "Soundboard.lnk" to match the check in Main_Load.
        EULA.CreateShortCut(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "Soundboard.lnk"), "RentaVan Soundboard")

        ' This disables the item for the current session only. On the next start Main_Load changes
        ' the item only when the saved shortcut flag is set.
        CreateDesktopShortcutToolStripMenuItem.Enabled = False
    End Sub

    Private Sub HelpFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpFileToolStripMenuItem.Click

        Dim hf As String = Path.Combine(Application.StartupPath, "Help_Soundboard.chm")
        ' The help file is looked up beside the executable, not in the current directory.
        Help.ShowHelp(Me.ParentForm, hf, HelpNavigator.TableOfContents)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.ShowDialog()

    End Sub

    Public Sub ClearSoundPath()

        SoundPath = ""

    End Sub

    ''' <summary>
    ''' No Interval is set in the designer, so this fires at the Timer default of 100 ms. Each tick
    ''' recounts and keeps the status label in step with the path lists.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        countSoundFiles()

    End Sub

    ''' <summary>
    ''' Writes the shared fileCount and the status label together, so both always show the same
    ''' number.
    ''' </summary>
    Public Sub countSoundFiles()

        ' TotalSounds discards the argument passed in; the count is rebuilt from the sixteen path
        ' lists on every call.
        fileCount = TotalSounds(fileCount)
        ' For example, three files on button 1 and two on Intro show "Total Sound Files Available
        ' 5".
        ToolStripStatusLabel1.Text = "Total Sound Files Available " & Trim(fileCount.ToString)

    End Sub

    ''' <summary>
    ''' Applies the current theme colours to the form, menu strip and status strip. The status
    ''' strip's text colour is left as it is.
    ''' </summary>
    Public Sub setTheme()

        Me.BackColor = themes.theme.themeFormColor
        Me.ForeColor = themes.theme.themeFormTextColor
        MenuStrip1.BackColor = themes.theme.themeMenuBackColor
        MenuStrip1.ForeColor = themes.theme.themeMenuTextColor
        StatusStrip1.BackColor = themes.theme.themeStatusStripBackColor
    End Sub

    ''' <summary>
    ''' Sums the item counts of the sixteen hidden path lists: twelve numbered slots plus intro,
    ''' bump, sponsors and exit. The visible name lists are not counted. Empty lists add zero, so
    ''' with every list empty the result is 0.
    ''' </summary>
    Public Function TotalSounds(count As Integer)
        Dim total As Integer = 0

        'Add all sounds for all buttons
        total = total + pathCB1.Items.Count
        total = total + pathCB2.Items.Count
        total = total + pathCB3.Items.Count
        total = total + pathCB4.Items.Count
        total = total + pathCB5.Items.Count
        total = total + pathCB6.Items.Count
        total = total + pathCB7.Items.Count
        total = total + pathCB8.Items.Count
        total = total + pathCB9.Items.Count
        total = total + pathCB10.Items.Count
        total = total + pathCB11.Items.Count
        total = total + pathCB12.Items.Count
        total = total + pathCBintro.Items.Count
        total = total + pathCBbump.Items.Count
        total = total + pathCBsponsors.Items.Count
        total = total + pathCBexit.Items.Count

        count = total
        Return count
    End Function

    'DragEvents

    'Button 1
    Public Sub ComboBox1_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox1.DragEnter

        ' Only file drops are accepted. For anything else Effect stays None and DragDrop is not
        ' raised. AllowDrop is set on each slot ComboBox in the designer.
        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            ' On drop only the paths are read; this code neither copies nor moves the dropped
            ' files.
            e.Effect = DragDropEffects.All
        End If

    End Sub

    Public Sub ComboBox1_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox1.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            ' GetData returns an Object holding the dropped paths in drop order. It is stored in
            ' the shared MyFiles, so that field always holds the latest drop.
            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                ' A dropped folder expands to its files. Any other path, including one that no
                ' longer exists, falls to the single-file branch and is added as is.
                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    ' With several folders in one drop, each call replaces FolderFiles. The loop
                    ' below adds that folder's files before the next dropped item is looked at.
                    ProcessDirectory(FolderPath)

                    'Add All Sound Paths to Hidden ComboBox
                    'Add All Sound Paths to Display ComboBox
                    For k = 0 To FolderFiles.Length - 1
                        ' Each file goes into two lists: pathCB1 keeps the full path and ComboBox1
                        ' only the file name. The total on the status strip is taken from the
                        ' pathCB lists.
                        pathCB1.Items.Add(FolderFiles(k))
                        ComboBox1.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB1.Items.Add(MyFiles(i))
                    ' No check is made that the file exists or is a sound. A file already in the
                    ' list is added again and raises the total.
                    ComboBox1.Items.Add(Path.GetFileName(MyFiles(i)))

                End If
            Next
        End If

        MyFiles.Initialize()
    End Sub

    'Button 2
    Public Sub ComboBox2_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox2.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ComboBox1_DragDrop for slot 2, with pathCB2 and ComboBox2 as the targets.
    ''' </summary>
    Public Sub ComboBox2_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox2.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB2.Items.Add(FolderFiles(k))
                        ComboBox2.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB2.Items.Add(MyFiles(i))
                    ComboBox2.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 3
    Public Sub ComboBox3_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox3.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox3_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox3.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB3.Items.Add(FolderFiles(k))
                        ComboBox3.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB3.Items.Add(MyFiles(i))
                    ComboBox3.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 4
    Public Sub ComboBox4_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox4.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Public Sub ComboBox4_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox4.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB4.Items.Add(FolderFiles(k))
                        ComboBox4.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB4.Items.Add(MyFiles(i))
                    ComboBox4.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 5
    Public Sub ComboBox5_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox5.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox5_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox5.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB5.Items.Add(FolderFiles(k))
                        ComboBox5.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB5.Items.Add(MyFiles(i))
                    ComboBox5.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 6
    Public Sub ComboBox6_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox6.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox6_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox6.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB6.Items.Add(FolderFiles(k))
                        ComboBox6.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB6.Items.Add(MyFiles(i))
                    ComboBox6.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 7
    Public Sub ComboBox7_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox7.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox7_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox7.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB7.Items.Add(FolderFiles(k))
                        ComboBox7.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB7.Items.Add(MyFiles(i))
                    ComboBox7.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 8
    Public Sub ComboBox8_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox8.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox8_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox8.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB8.Items.Add(FolderFiles(k))
                        ComboBox8.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB8.Items.Add(MyFiles(i))
                    ComboBox8.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 9
    Public Sub ComboBox9_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox9.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox9_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox9.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB9.Items.Add(FolderFiles(k))
                        ComboBox9.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB9.Items.Add(MyFiles(i))
                    ComboBox9.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 10
    Public Sub ComboBox10_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox10.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox10_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox10.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB10.Items.Add(FolderFiles(k))
                        ComboBox10.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB10.Items.Add(MyFiles(i))
                    ComboBox10.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 11
    Public Sub ComboBox11_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox11.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox11_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox11.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB11.Items.Add(FolderFiles(k))
                        ComboBox11.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB11.Items.Add(MyFiles(i))
                    ComboBox11.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Button 12
    Public Sub ComboBox12_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBox12.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Public Sub ComboBox12_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBox12.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCB12.Items.Add(FolderFiles(k))
                        ComboBox12.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCB12.Items.Add(MyFiles(i))
                    ComboBox12.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Intro Button 
    Public Sub ComboBoxIntro_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBoxIntro.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Same steps for the Intro slot; paths go to pathCBintro.
    ''' </summary>
    Public Sub ComboBoxIntro_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBoxIntro.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCBintro.Items.Add(FolderFiles(k))
                        ComboBoxIntro.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCBintro.Items.Add(MyFiles(i))
                    ComboBoxIntro.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Bump Button 
    Public Sub ComboBoxBump_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBoxBump.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Same steps for the Bump slot; paths go to pathCBbump.
    ''' </summary>
    Public Sub ComboBoxBump_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBoxBump.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCBbump.Items.Add(FolderFiles(k))
                        ComboBoxBump.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCBbump.Items.Add(MyFiles(i))
                    ComboBoxBump.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Sponsors Button
    Public Sub ComboBoxSponsors_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBoxSponsors.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Same steps for the Sponsors slot; paths go to pathCBsponsors.
    ''' </summary>
    Public Sub ComboBoxSponsors_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBoxSponsors.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCBsponsors.Items.Add(FolderFiles(k))
                        ComboBoxSponsors.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCBsponsors.Items.Add(MyFiles(i))
                    ComboBoxSponsors.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Exit Button
    Public Sub ComboBoxExit_DragEnter(sender As Object, e As DragEventArgs) Handles ComboBoxExit.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Same steps for the slot behind the Outro button; paths go to pathCBexit.
    ''' </summary>
    Public Sub ComboBoxExit_DragDrop(sender As Object, e As DragEventArgs) Handles ComboBoxExit.DragDrop

        Dim i, k As Integer

        'Do All Sound Files (May Occur Only Once/Contained in Every Drop
        'Event (target directory is part of the subject as it did not 
        'occur physically)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            'Get Path of Item Dragged to ComboBox
            'Check Flags For Directory Or File
            For i = 0 To MyFiles.Length - 1

                If Directory.Exists(MyFiles(i)) Then

                    'Store Path To Variable
                    FolderPath = MyFiles(i)

                    'Add All Sound Paths to Comboboxes
                    ProcessDirectory(FolderPath)

                    For k = 0 To FolderFiles.Length - 1
                        pathCBexit.Items.Add(FolderFiles(k))
                        ComboBoxExit.Items.Add(Path.GetFileName(FolderFiles(k)))
                    Next

                Else

                    'Add Singular Selected File Path to Hidden ComboBox
                    pathCBexit.Items.Add(MyFiles(i))
                    ComboBoxExit.Items.Add(Path.GetFileName(MyFiles(i)))

                End If

            Next

        End If

        MyFiles.Initialize()
    End Sub

    'Force app shutdown 
    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The title bar's close comes here without the Close button's save, so the lists are saved
        ' here too before End.
        SaveHiddenComboboxes.SaveHiddenComboboxContents()
        SaveVisibleComboboxes.SaveVisibleComboBoxContents()
        My.Settings.Save()
        End
    End Sub

    ''' <summary>
    ''' Toggles the panel that shows the hidden path lists and resizes the window to fit it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The path group starts at x 564 and is 229 wide, ending at 793. A width of 850 keeps it
        ' in view, while 580 cuts it off. The height of 565 is the same in both states.
        If HiddenComboBoxes.Visible = False Then
            Me.Size = New System.Drawing.Size(850, 565)
            HiddenComboBoxes.Visible = True
            Button1.Text = "Hide Hidden Comboboxes"

        Else
            Me.Size = New System.Drawing.Size(580, 565)
            HiddenComboBoxes.Visible = False
            Button1.Text = "Show Hidden Comboboxes"
        End If

    End Sub

    Private Sub ViewEULAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEULAToolStripMenuItem.Click

        'Show the Close button instead of Quit
        EULA.btnQuit.Visible = False
        EULA.btnClose.Enabled = True
        EULA.btnClose.Visible = True
        EULA.btnRunProgram.Visible = False
        EULA.CheckBoxDesktopShortcut.Visible = False
        EULA.RichTextBoxEULA.Enabled = True
        ' The agreement is shown as already accepted, and the box cannot be unticked from this
        ' view.
        EULA.CheckBoxAcceptEULA.Checked = True
        EULA.CheckBoxAcceptEULA.Enabled = False
        ' Mono keeps a hidden dialog's DialogResult, so its next Hide would close it and end the
        ' program, and it leaves the owner disabled.
        EULA.DialogResult = DialogResult.None
        EULA.ShowDialog()
        Me.Enabled = True

    End Sub

End Class
