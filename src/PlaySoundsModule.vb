''' <summary>
''' Turns a selection in one of the visible lists into playback on the main form's single media
''' player. Each routine pairs a visible ComboBox with a hidden path list that has the same suffix.
''' It copies the visible selection index onto the hidden list, reads the file path stored there
''' into the form's SoundPath, and hands that path to the player's URL. The two lists are kept
''' index-aligned, so entry n in the visible list names the file at entry n in the hidden one. All
''' routines share SoundPath and the one player, so each successful call replaces whatever was
''' loaded before.
''' </summary>
Public Module PlaySoundsModule
    'PlaySound Module for loading media on double click functions

    'To Play The Sound Attached To The Corresponding Button:

    Public Sub PlaySound1()
        ' SelectedIndex is -1 when nothing is chosen; in that case nothing is cleared or loaded,
        ' so acting on an empty selection leaves the current sound as it was.
        If Not MainForm.ComboBox1.SelectedIndex = -1 Then
            ' The form's ClearSoundPath runs first on every valid selection, before SoundPath is
            ' overwritten two lines below.
            MainForm.ClearSoundPath()
            ' Selecting by index relies on the hidden list holding at least as many items as the
            ' visible one; for example, visible index 3 picks the fourth path, and a hidden list
            ' with only three items would make this assignment raise ArgumentOutOfRangeException.
            MainForm.pathCB1.SelectedIndex = MainForm.ComboBox1.SelectedIndex
            ' SelectedItem is the path stored at that index, and it can only be read correctly
            ' after the index is set on the previous line.
            MainForm.SoundPath = MainForm.pathCB1.SelectedItem
            ' Assigning URL hands the path to the Windows Media Player control, which loads that
            ' file in place of any media it currently holds.
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub


    ''' <summary>
    ''' Same steps as PlaySound1 with ComboBox2 and pathCB2 as the pair; the numbered routines up to
    ''' 12 follow this pattern.
    ''' </summary>
    Public Sub PlaySound2()
        If Not MainForm.ComboBox2.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB2.SelectedIndex = MainForm.ComboBox2.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB2.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound3()
        If Not MainForm.ComboBox3.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB3.SelectedIndex = MainForm.ComboBox3.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB3.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub


    Public Sub PlaySound4()
        If Not MainForm.ComboBox4.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB4.SelectedIndex = MainForm.ComboBox4.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB4.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub


    Public Sub PlaySound5()
        If Not MainForm.ComboBox5.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB5.SelectedIndex = MainForm.ComboBox5.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB5.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound6()
        If Not MainForm.ComboBox6.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB6.SelectedIndex = MainForm.ComboBox6.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB6.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound7()
        If Not MainForm.ComboBox7.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB7.SelectedIndex = MainForm.ComboBox7.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB7.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound8()
        If Not MainForm.ComboBox8.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB8.SelectedIndex = MainForm.ComboBox8.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB8.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound9()
        If Not MainForm.ComboBox9.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB9.SelectedIndex = MainForm.ComboBox9.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB9.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound10()
        If Not MainForm.ComboBox10.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB10.SelectedIndex = MainForm.ComboBox10.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB10.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound11()
        If Not MainForm.ComboBox11.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB11.SelectedIndex = MainForm.ComboBox11.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB11.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    Public Sub PlaySound12()
        If Not MainForm.ComboBox12.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCB12.SelectedIndex = MainForm.ComboBox12.SelectedIndex
            MainForm.SoundPath = MainForm.pathCB12.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    ''' <summary>
    ''' The named routines use the same index pairing, but the hidden list's suffix is lowercase
    ''' (pathCBintro) while the visible one is ComboBoxIntro.
    ''' </summary>
    Public Sub PlaySoundIntro()
        If Not MainForm.ComboBoxIntro.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCBintro.SelectedIndex = MainForm.ComboBoxIntro.SelectedIndex
            MainForm.SoundPath = MainForm.pathCBintro.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub


    Public Sub PlaySoundBump()
        If Not MainForm.ComboBoxBump.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCBbump.SelectedIndex = MainForm.ComboBoxBump.SelectedIndex
            MainForm.SoundPath = MainForm.pathCBbump.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub


    Public Sub PlaySoundSponsors()
        If Not MainForm.ComboBoxSponsors.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCBsponsors.SelectedIndex = MainForm.ComboBoxSponsors.SelectedIndex
            MainForm.SoundPath = MainForm.pathCBsponsors.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub

    ''' <summary>
    ''' This is the last pair: ComboBoxExit selects from pathCBexit, and like the others it does
    ''' nothing when no entry is selected.
    ''' </summary>
    Public Sub PlaySoundExit()
        If Not MainForm.ComboBoxExit.SelectedIndex = -1 Then
            MainForm.ClearSoundPath()
            MainForm.pathCBexit.SelectedIndex = MainForm.ComboBoxExit.SelectedIndex
            MainForm.SoundPath = MainForm.pathCBexit.SelectedItem
            MainForm.AxWindowsMediaPlayer1.URL = MainForm.SoundPath
        End If
    End Sub
End Module
