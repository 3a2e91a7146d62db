''' <summary>
''' Resets every sound list on MainForm after the user confirms a warning dialog. ClearAllSounds
''' asks with an OK/Cancel box and changes the form only when the answer is OK. In that case it
''' empties the items of the sixteen sound combo boxes, blanks their text, and empties the sixteen
''' pathCB lists. Any other answer, including closing the box, leaves the form as it was.
''' </summary>
Module ClearSounds

    ''' <summary>
    ''' Clears all sounds listed in all combo lists in the Main Form.
    ''' </summary>
    Sub ClearAllSounds()
        'Define variables
        Dim IntResponse As MsgBoxResult
        ' str holds the warning text and str2 the dialog caption, and both are passed to MsgBox
        ' below.
        Dim str, str2 As String
        ' Iconst combines MsgBoxStyle flags with Or, so the buttons, the icon and the default
        ' button all travel in one Integer argument.
        Dim Iconst As Integer

        str = "Warning - This will clear ALL sound lists! Select OK to continue or else select CANCEL to abort this operation."
        str2 = "Clear All Sound Files From Lists"
        ' Cancel, the second button, is the default, so pressing Enter clears nothing by accident.
        Iconst = MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2
        ' MsgBox blocks until the user answers. With OkCancel the result is OK or Cancel, and
        ' closing the box from the title bar or with Esc counts as Cancel.
        IntResponse = MsgBox(str, Iconst, str2)
        Select Case IntResponse
            Case vbOK
                ' Each combo box gets the same Clear, Add("null"), Clear sequence. The final Clear
                ' means every box ends with zero items, whatever it held before, even if it was
                ' already empty.
                MainForm.ComboBox1.Items.Clear()
                MainForm.ComboBox1.Items.Add("null")
                MainForm.ComboBox1.Items.Clear()

                MainForm.ComboBox2.Items.Clear()
                MainForm.ComboBox2.Items.Add("null")
                MainForm.ComboBox2.Items.Clear()

                MainForm.ComboBox3.Items.Clear()
                MainForm.ComboBox3.Items.Add("null")
                MainForm.ComboBox3.Items.Clear()

                MainForm.ComboBox4.Items.Clear()
                MainForm.ComboBox4.Items.Add("null")
                MainForm.ComboBox4.Items.Clear()

                MainForm.ComboBox5.Items.Clear()
                MainForm.ComboBox5.Items.Add("null")
                MainForm.ComboBox5.Items.Clear()

                MainForm.ComboBox6.Items.Clear()
                MainForm.ComboBox6.Items.Add("null")
                MainForm.ComboBox6.Items.Clear()

                MainForm.ComboBox7.Items.Clear()
                MainForm.ComboBox7.Items.Add("null")
                MainForm.ComboBox7.Items.Clear()

                MainForm.ComboBox8.Items.Clear()
                MainForm.ComboBox8.Items.Add("null")
                MainForm.ComboBox8.Items.Clear()

                MainForm.ComboBox9.Items.Clear()
                MainForm.ComboBox9.Items.Add("null")
                MainForm.ComboBox9.Items.Clear()

                MainForm.ComboBox10.Items.Clear()
                MainForm.ComboBox10.Items.Add("null")
                MainForm.ComboBox10.Items.Clear()

                MainForm.ComboBox11.Items.Clear()
                MainForm.ComboBox11.Items.Add("null")
                MainForm.ComboBox11.Items.Clear()

                MainForm.ComboBox12.Items.Clear()
                MainForm.ComboBox12.Items.Add("null")
                MainForm.ComboBox12.Items.Clear()

                ' The four named lists (Intro, Bump, Sponsors, Exit) are cleared the same way as
                ' the twelve numbered ones. A new sound list added to MainForm needs its own block
                ' here, or it keeps its items.
                MainForm.ComboBoxIntro.Items.Clear()
                MainForm.ComboBoxIntro.Items.Add("null")
                MainForm.ComboBoxIntro.Items.Clear()

                MainForm.ComboBoxBump.Items.Clear()
                MainForm.ComboBoxBump.Items.Add("null")
                MainForm.ComboBoxBump.Items.Clear()

                MainForm.ComboBoxSponsors.Items.Clear()
                MainForm.ComboBoxSponsors.Items.Add("null")
                MainForm.ComboBoxSponsors.Items.Clear()

                MainForm.ComboBoxExit.Items.Clear()
                MainForm.ComboBoxExit.Items.Add("null")
                MainForm.ComboBoxExit.Items.Clear()


                'set combobox text to blank in case clear sounds is chosen after setting language
                '-------------------------------------------------------------------------------------
                MainForm.ComboBox1.Text = ""
                MainForm.ComboBox2.Text = ""
                MainForm.ComboBox3.Text = ""
                MainForm.ComboBox4.Text = ""
                MainForm.ComboBox5.Text = ""
                MainForm.ComboBox6.Text = ""
                MainForm.ComboBox7.Text = ""
                MainForm.ComboBox8.Text = ""
                MainForm.ComboBox9.Text = ""
                MainForm.ComboBox10.Text = ""
                MainForm.ComboBox11.Text = ""
                MainForm.ComboBox12.Text = ""
                ' Emptying Items does not by itself guarantee an empty edit box, so Text is reset
                ' for all sixteen boxes, numbered and named alike.
                MainForm.ComboBoxIntro.Text = ""
                MainForm.ComboBoxBump.Text = ""
                MainForm.ComboBoxSponsors.Text = ""
                MainForm.ComboBoxExit.Text = ""
                '-------------------------------------------------------------------------------------

                'Clear all path strings
                MainForm.pathCB1.Items.Clear()
                ' The pathCB lists are emptied with a single Clear each, so they end empty along
                ' with the combo boxes whose names share their suffix.
                MainForm.pathCB2.Items.Clear()
                MainForm.pathCB3.Items.Clear()
                MainForm.pathCB4.Items.Clear()
                MainForm.pathCB5.Items.Clear()
                MainForm.pathCB6.Items.Clear()
                MainForm.pathCB7.Items.Clear()
                MainForm.pathCB8.Items.Clear()
                MainForm.pathCB9.Items.Clear()
                MainForm.pathCB10.Items.Clear()
                MainForm.pathCB11.Items.Clear()
                MainForm.pathCB12.Items.Clear()
                ' As with the combo boxes, the named path lists are cleared one by one. A new pair
                ' must be added both here and in the blocks above.
                MainForm.pathCBintro.Items.Clear()
                MainForm.pathCBbump.Items.Clear()
                MainForm.pathCBsponsors.Items.Clear()
                MainForm.pathCBexit.Items.Clear()
            Case vbCancel
                'Closed or cancelled, nothing occurs.
        End Select

    End Sub

End Module
'*End of module*
