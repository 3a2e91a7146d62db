''' <summary>
''' Copies the items of the main form's fifteen combo boxes (ComboBox1 to ComboBox12, Intro, Bump,
''' Sponsors and Exit) into the matching string collections in My.Settings. It reads MainForm
''' through its default instance and writes only the in-memory settings. Nothing here calls
''' My.Settings.Save, so the copied lists reach disk only when settings are saved. Each box is
''' handled by the same clear-then-refill block, in a fixed order.
''' </summary>
Module SaveVisibleComboboxes
    ''' <summary>
    ''' Each call fully replaces every saved collection, so calling it repeatedly never builds up
    ''' duplicate entries.
    ''' </summary>
    Public Sub SaveVisibleComboBoxContents()

        ' Both branches start with Clear, so an empty combo box leaves an empty saved collection
        ' rather than stale entries. For example, if the saved list held "x" and the box holds
        ' "a","b", the result is "a","b". The settings collection must already exist, because
        ' Clear on Nothing throws.
        If MainForm.ComboBox1.Items.Count > 0 Then
            My.Settings.ComboBox1Collection.Clear()
            ' Add appends in enumeration order, so the saved list keeps the combo box's display
            ' order, duplicates included.
            For Each item As String In MainForm.ComboBox1.Items
                My.Settings.ComboBox1Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox1Collection.Clear()
        End If

        ' The same pattern repeats for each remaining box, and each box writes only to its own
        ' collection.
        If MainForm.ComboBox2.Items.Count > 0 Then
            My.Settings.ComboBox2Collection.Clear()
            For Each item As String In MainForm.ComboBox2.Items
                My.Settings.ComboBox2Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox2Collection.Clear()
        End If

        If MainForm.ComboBox3.Items.Count > 0 Then
            My.Settings.ComboBox3Collection.Clear()
            For Each item As String In MainForm.ComboBox3.Items
                My.Settings.ComboBox3Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox3Collection.Clear()
        End If

        If MainForm.ComboBox4.Items.Count > 0 Then
            My.Settings.ComboBox4Collection.Clear()
            For Each item As String In MainForm.ComboBox4.Items
                My.Settings.ComboBox4Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox4Collection.Clear()
        End If

        If MainForm.ComboBox5.Items.Count > 0 Then
            My.Settings.ComboBox5Collection.Clear()
            For Each item As String In MainForm.ComboBox5.Items
                My.Settings.ComboBox5Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox5Collection.Clear()
        End If

        If MainForm.ComboBox6.Items.Count > 0 Then
            My.Settings.ComboBox6Collection.Clear()
            For Each item As String In MainForm.ComboBox6.Items
                My.Settings.ComboBox6Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox6Collection.Clear()
        End If

        ' A failure partway through, such as a missing settings collection, stops the method
        ' there. Boxes handled earlier are already updated and later ones are left unchanged.
        If MainForm.ComboBox7.Items.Count > 0 Then
            My.Settings.ComboBox7Collection.Clear()
            For Each item As String In MainForm.ComboBox7.Items
                My.Settings.ComboBox7Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox7Collection.Clear()
        End If

        If MainForm.ComboBox8.Items.Count > 0 Then
            My.Settings.ComboBox8Collection.Clear()
            For Each item As String In MainForm.ComboBox8.Items
                My.Settings.ComboBox8Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox8Collection.Clear()
        End If

        If MainForm.ComboBox9.Items.Count > 0 Then
            My.Settings.ComboBox9Collection.Clear()
            For Each item As String In MainForm.ComboBox9.Items
                My.Settings.ComboBox9Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox9Collection.Clear()
        End If

        If MainForm.ComboBox10.Items.Count > 0 Then
            My.Settings.ComboBox10Collection.Clear()
            For Each item As String In MainForm.ComboBox10.Items
                My.Settings.ComboBox10Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox10Collection.Clear()
        End If

        If MainForm.ComboBox11.Items.Count > 0 Then
            My.Settings.ComboBox11Collection.Clear()
            For Each item As String In MainForm.ComboBox11.Items
                My.Settings.ComboBox11Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox11Collection.Clear()
        End If

        If MainForm.ComboBox12.Items.Count > 0 Then
            My.Settings.ComboBox12Collection.Clear()
            For Each item As String In MainForm.ComboBox12.Items
                My.Settings.ComboBox12Collection.Add(item)
            Next
        Else
            My.Settings.ComboBox12Collection.Clear()
        End If

        ' The four named boxes follow the same rules as the numbered ones, each paired with the
        ' settings entry of the same name.
        If MainForm.ComboBoxIntro.Items.Count > 0 Then
            My.Settings.ComboBoxIntroCollection.Clear()
            For Each item As String In MainForm.ComboBoxIntro.Items
                My.Settings.ComboBoxIntroCollection.Add(item)
            Next
        Else
            My.Settings.ComboBoxIntroCollection.Clear()
        End If

        If MainForm.ComboBoxBump.Items.Count > 0 Then
            My.Settings.ComboBoxBumpCollection.Clear()
            For Each item As String In MainForm.ComboBoxBump.Items
                My.Settings.ComboBoxBumpCollection.Add(item)
            Next
        Else
            My.Settings.ComboBoxBumpCollection.Clear()
        End If

        If MainForm.ComboBoxSponsors.Items.Count > 0 Then
            My.Settings.ComboBoxSponsorsCollection.Clear()
            For Each item As String In MainForm.ComboBoxSponsors.Items
                My.Settings.ComboBoxSponsorsCollection.Add(item)
            Next
        Else
            My.Settings.ComboBoxSponsorsCollection.Clear()
        End If

        ' ComboBoxExit is processed last, so once this block finishes, all fifteen saved
        ' collections mirror the form's current items.
        If MainForm.ComboBoxExit.Items.Count > 0 Then
            My.Settings.ComboBoxExitCollection.Clear()
            For Each item As String In MainForm.ComboBoxExit.Items
                My.Settings.ComboBoxExitCollection.Add(item)
            Next
        Else
            My.Settings.ComboBoxExitCollection.Clear()
        End If

    End Sub
End Module
