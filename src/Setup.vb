''' <summary>
''' Setup is a form for renaming the sixteen play buttons on MainForm and for turning their images
''' on or off. The list box holds one label per button, and Up and Down move through it with
''' wrap-around. When the text box gains focus it records the selected position in tmpIndex.
''' Pressing Enter then writes the new text at that position into the list box, into the
''' ListBoxSetupCollection setting and onto the matching MainForm button, saves the settings and
''' returns focus to the list. Panel1 is visible while the list box has focus and Panel2 while the
''' text box has it. MySelectedIndex is the position shared by the handlers, and saveButtonText
''' reads it to choose which button to change.
''' </summary>
Public Class Setup

    ''' <summary>
    ''' The list position captured when the text box gains focus. The Enter key writes at this
    ''' position, and Leave restores the selection to it, so an edit always targets the item that
    ''' was selected before typing began.
    ''' </summary>
    Public tmpIndex As Integer
    Public StayInListbox As Boolean
    ''' <summary>
    ''' The position shared by the handlers. saveButtonText chooses its button from this value
    ''' alone, so it must be set to the edited item before that call.
    ''' </summary>
    Public MySelectedIndex As Integer
    Public lastKey As Keys
    Public listboxFocus As Boolean


    Private Sub btnCloseSetup_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseSetup.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter commits the typed label. Up and Down only hand focus back to the list without saving,
    ''' and the resulting Leave clears the typed text.
    ''' </summary>
    Public Sub txtButtonText_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtButtonText.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' Copy the captured position so that saveButtonText, which reads MySelectedIndex,
                ' changes the same button as the list edits below.
                MySelectedIndex = tmpIndex
                ' Removing and then inserting at the same index replaces the label while keeping
                ' the count and order. For example, editing item 3 leaves the new text at position
                ' 3, in step with the settings collection.
                Me.ListBoxSetupButtons.Items.RemoveAt(MySelectedIndex)
                Me.ListBoxSetupButtons.Items.Insert(MySelectedIndex, Me.txtButtonText.Text)
                My.Settings.ListBoxSetupCollection.RemoveAt(MySelectedIndex)
                My.Settings.ListBoxSetupCollection.Insert(MySelectedIndex, Me.txtButtonText.Text)
                ' This runs before My.Settings.Save so that the updated btnNText setting is
                ' included in what gets saved.
                saveButtonText()
                My.Settings.Save()
                ' Reselecting and refocusing the list moves focus out of the text box, which fires
                ' txtButtonText_Leave and clears the box.
                Me.ListBoxSetupButtons.SelectedIndex = MySelectedIndex
                Me.ListBoxSetupButtons.Focus()

            Case Keys.Up, Keys.Down
                Me.ListBoxSetupButtons.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' Maps positions 0 to 11 onto btnPlay1 to btnPlay12, and 12 to 15 onto Intro, Bump, Sponsors
    ''' and Exit. It sets the button text and then copies it into the matching setting. Any other
    ''' index changes nothing, and this method does not save the settings itself.
    ''' </summary>
    Private Sub saveButtonText()
    
        Select Case MySelectedIndex
            Case 0
                MainForm.btnPlay1.Text = Me.txtButtonText.Text
                My.Settings.btn1Text = MainForm.btnPlay1.Text
            Case 1
                MainForm.btnPlay2.Text = Me.txtButtonText.Text
                My.Settings.btn2Text = MainForm.btnPlay2.Text
            Case 2
                MainForm.btnPlay3.Text = Me.txtButtonText.Text
                My.Settings.btn3Text = MainForm.btnPlay3.Text
            Case 3
                MainForm.btnPlay4.Text = Me.txtButtonText.Text
                My.Settings.btn4Text = MainForm.btnPlay4.Text
            Case 4
                MainForm.btnPlay5.Text = Me.txtButtonText.Text
                My.Settings.btn5Text = MainForm.btnPlay5.Text
            Case 5
                MainForm.btnPlay6.Text = Me.txtButtonText.Text
                My.Settings.btn6Text = MainForm.btnPlay6.Text
            Case 6
                MainForm.btnPlay7.Text = Me.txtButtonText.Text
                My.Settings.btn7Text = MainForm.btnPlay7.Text
            Case 7
                MainForm.btnPlay8.Text = Me.txtButtonText.Text
                My.Settings.btn8Text = MainForm.btnPlay8.Text
            Case 8
                MainForm.btnPlay9.Text = Me.txtButtonText.Text
                My.Settings.btn9Text = MainForm.btnPlay9.Text
            Case 9
                MainForm.btnPlay10.Text = Me.txtButtonText.Text
                My.Settings.btn10Text = MainForm.btnPlay10.Text
            Case 10
                MainForm.btnPlay11.Text = Me.txtButtonText.Text
                My.Settings.btn11Text = MainForm.btnPlay11.Text
            Case 11
                MainForm.btnPlay12.Text = Me.txtButtonText.Text
                My.Settings.btn12Text = MainForm.btnPlay12.Text
            Case 12
                MainForm.btnPlayIntro.Text = Me.txtButtonText.Text
                My.Settings.btnIntroText = MainForm.btnPlayIntro.Text
            Case 13
                MainForm.btnPlayBump.Text = Me.txtButtonText.Text
                My.Settings.btnBumpText = MainForm.btnPlayBump.Text
            Case 14
                MainForm.btnPlaySponsors.Text = Me.txtButtonText.Text
                My.Settings.btnSponsorsText = MainForm.btnPlaySponsors.Text
            Case 15
                MainForm.btnPlayExit.Text = Me.txtButtonText.Text
                My.Settings.btnExitText = MainForm.btnPlayExit.Text
        End Select
    End Sub

    ''' <summary>
    ''' Either state is applied to the buttons at once and persisted straight away, so the choice
    ''' survives a restart without further action.
    ''' </summary>
    Private Sub CheckBoxBtnImagesOn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxBtnImagesOn.CheckedChanged
        If CheckBoxBtnImagesOn.Checked = True Then
            ShowButtonImage()
            My.Settings.showBtnImages = True
            My.Settings.Save()
        End If
        If CheckBoxBtnImagesOn.Checked = False Then 
            HideButtonImage()
            My.Settings.showBtnImages = False
            My.Settings.Save()
        End If
    End Sub 

    ''' <summary>
    ''' Moves the selection by one with wrap-around across the sixteen items, positions 0 to 15.
    ''' </summary>
    Sub ListBoxSetupButtons_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ListBoxSetupButtons.KeyDown

        ' A mouse click moves the selection without updating MySelectedIndex.
        MySelectedIndex = Me.ListBoxSetupButtons.SelectedIndex
        Select Case e.KeyCode

            Case Keys.Up
                ' At the top, 0 becomes 16 and the decrement gives 15, the last item. From 5, the
                ' result is 4.
                If MySelectedIndex <= 0 Then
                    MySelectedIndex = 16
                End If
                MySelectedIndex -= 1
                StayInListbox = True
                Me.ListBoxSetupButtons.SelectedIndex = MySelectedIndex
                ' Marking the key handled keeps the list box from also applying its own arrow
                ' movement, so the selection moves only once.
                e.Handled = True
            Case Keys.Down
                ' At the bottom, 15 becomes -1 and the increment gives 0, the first item.
                If MySelectedIndex = 15 Then
                    MySelectedIndex = -1
                End If
                MySelectedIndex += 1
                StayInListbox = True
                Me.ListBoxSetupButtons.SelectedIndex = MySelectedIndex
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Panel1 is visible only while the list box has focus.
    ''' </summary>
    Private Sub ListBoxSetupButtons_Enter(sender As System.Object, e As System.EventArgs) Handles ListBoxSetupButtons.Enter
     Me.Panel1.Visible = True
    End Sub
    Private Sub ListBoxSetupButtons_Leave(sender As System.Object, e As System.EventArgs) Handles ListBoxSetupButtons.Leave
        Me.Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Selecting the first item and syncing MySelectedIndex gives the arrow keys a valid starting
    ''' position. Panel2 stays hidden until the text box gains focus.
    ''' </summary>
    Private Sub Setup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ListBoxSetupButtons.Focus()
        Me.ListBoxSetupButtons.SelectedIndex = 0
        MySelectedIndex = Me.ListBoxSetupButtons.SelectedIndex
        Me.Panel1.Visible = True
        Me.Panel2.Visible = False
    
    End Sub

    ''' <summary>
    ''' The box is emptied so that typed text replaces the old label entirely instead of being
    ''' appended to it.
    ''' </summary>
    Private Sub txtButtonText_Enter(sender As Object, e As System.EventArgs) Handles txtButtonText.Enter
        Me.Panel2.Visible = True
        tmpIndex = Me.ListBoxSetupButtons.SelectedIndex
        Me.txtButtonText.Text = Nothing
    End Sub

    ''' <summary>
    ''' Nothing is saved here, so text left without pressing Enter is discarded, and the list goes
    ''' back to the captured item.
    ''' </summary>
    Private Sub txtButtonText_Leave(sender As Object, e As System.EventArgs) Handles txtButtonText.Leave
        Me.Panel2.Visible = False
        Me.ListBoxSetupButtons.SelectedIndex = tmpIndex
        Me.txtButtonText.Text = Nothing
    End Sub

    Private Sub btnResetBtnDefault_Click(sender As System.Object, e As System.EventArgs) Handles btnResetBtnDefault.Click
        ClearAllButtonLabels()
    End Sub
End Class
