''' <summary>
''' Copies the entries of the main form's sixteen hidden path lists into matching string collections
''' in My.Settings so they can be restored later. Each list is handled the same way: the target
''' collection is emptied and then refilled item by item. The original order is kept, so stored
''' index n still lines up with entry n of the visible list used for playback. An empty list leaves
''' its collection empty. Only the in-memory settings change here; they reach disk when My.Settings
''' is saved.
''' </summary>
Module SaveHiddenComboboxes
    ''' <summary>
    ''' Each of the sixteen blocks is independent, so their order does not matter. A repeated call
    ''' gives the same settings because every collection is cleared before it is refilled.
    ''' </summary>
    Sub SaveHiddenComboboxContents()

        'Save hidden combobox contents for future use
        If MainForm.pathCB1.Items.Count > 0 Then
            ' Clearing first stops a second save from appending duplicates: with five paths
            ' already stored and the list holding A and B, the result is exactly A, B.
            My.Settings.pathCB1Collection.Clear()
            ' Items holds Objects, and the As String loop variable means every entry must be a
            ' string; otherwise the loop raises InvalidCastException partway through, leaving the
            ' collection only partly refilled.
            For Each item As String In MainForm.pathCB1.Items
                My.Settings.pathCB1Collection.Add(item)
            Next
        Else
            ' An empty hidden list still clears its collection, so removing every entry on the
            ' form is saved as an empty list rather than keeping the old paths.
            My.Settings.pathCB1Collection.Clear()
        End If
        If MainForm.pathCB2.Items.Count > 0 Then
            My.Settings.pathCB2Collection.Clear()
            For Each item As String In MainForm.pathCB2.Items
                My.Settings.pathCB2Collection.Add(item)
            Next
        Else
            My.Settings.pathCB2Collection.Clear()
        End If
        If MainForm.pathCB3.Items.Count > 0 Then
            My.Settings.pathCB3Collection.Clear()
            For Each item As String In MainForm.pathCB3.Items
                My.Settings.pathCB3Collection.Add(item)
            Next
        Else
            My.Settings.pathCB3Collection.Clear()
        End If
        If MainForm.pathCB4.Items.Count > 0 Then
            My.Settings.pathCB4Collection.Clear()
            For Each item As String In MainForm.pathCB4.Items
                My.Settings.pathCB4Collection.Add(item)
            Next
        Else
            My.Settings.pathCB4Collection.Clear()
        End If
        If MainForm.pathCB5.Items.Count > 0 Then
            My.Settings.pathCB5Collection.Clear()
            For Each item As String In MainForm.pathCB5.Items
                My.Settings.pathCB5Collection.Add(item)
            Next
        Else
            My.Settings.pathCB5Collection.Clear()
        End If
        If MainForm.pathCB6.Items.Count > 0 Then
            My.Settings.pathCB6Collection.Clear()
            For Each item As String In MainForm.pathCB6.Items
                My.Settings.pathCB6Collection.Add(item)
            Next
        Else
            My.Settings.pathCB6Collection.Clear()
        End If
        If MainForm.pathCB7.Items.Count > 0 Then
            My.Settings.pathCB7Collection.Clear()
            For Each item As String In MainForm.pathCB7.Items
                My.Settings.pathCB7Collection.Add(item)
            Next
        Else
            My.Settings.pathCB7Collection.Clear()
        End If
        If MainForm.pathCB8.Items.Count > 0 Then
            My.Settings.pathCB8Collection.Clear()
            For Each item As String In MainForm.pathCB8.Items
                My.Settings.pathCB8Collection.Add(item)
            Next
        Else
            My.Settings.pathCB8Collection.Clear()
        End If
        If MainForm.pathCB9.Items.Count > 0 Then
            My.Settings.pathCB9Collection.Clear()
            For Each item As String In MainForm.pathCB9.Items
                My.Settings.pathCB9Collection.Add(item)
            Next
        Else
            My.Settings.pathCB9Collection.Clear()
        End If
        If MainForm.pathCB10.Items.Count > 0 Then
            My.Settings.pathCB10Collection.Clear()
            For Each item As String In MainForm.pathCB10.Items
                My.Settings.pathCB10Collection.Add(item)
            Next
        Else
            My.Settings.pathCB10Collection.Clear()
        End If
        If MainForm.pathCB11.Items.Count > 0 Then
            My.Settings.pathCB11Collection.Clear()
            For Each item As String In MainForm.pathCB11.Items
                My.Settings.pathCB11Collection.Add(item)
            Next
        Else
            My.Settings.pathCB11Collection.Clear()
        End If
        If MainForm.pathCB12.Items.Count > 0 Then
            My.Settings.pathCB12Collection.Clear()
            For Each item As String In MainForm.pathCB12.Items
                My.Settings.pathCB12Collection.Add(item)
            Next
        Else
            My.Settings.pathCB12Collection.Clear()
        End If
        ' The settings names differ in case from the controls here (pathCBIntroCollection for
        ' pathCBintro); the same holds for the Bump, Sponsors and Exit pairs.
        If MainForm.pathCBintro.Items.Count > 0 Then
            My.Settings.pathCBIntroCollection.Clear()
            For Each item As String In MainForm.pathCBintro.Items
                My.Settings.pathCBIntroCollection.Add(item)
            Next
        Else
            My.Settings.pathCBIntroCollection.Clear()
        End If
        If MainForm.pathCBbump.Items.Count > 0 Then
            My.Settings.pathCBBumpCollection.Clear()
            For Each item As String In MainForm.pathCBbump.Items
                My.Settings.pathCBBumpCollection.Add(item)
            Next
        Else
            My.Settings.pathCBBumpCollection.Clear()
        End If
        If MainForm.pathCBsponsors.Items.Count > 0 Then
            My.Settings.pathCBSponsorsCollection.Clear()
            For Each item As String In MainForm.pathCBsponsors.Items
                My.Settings.pathCBSponsorsCollection.Add(item)
            Next
        Else
            My.Settings.pathCBSponsorsCollection.Clear()
        End If
        ' This is the final pair and is handled like the rest: pathCBexit is copied into
        ' pathCBExitCollection, or that collection is emptied.
        If MainForm.pathCBexit.Items.Count > 0 Then
            My.Settings.pathCBExitCollection.Clear()
            For Each item As String In MainForm.pathCBexit.Items
                My.Settings.pathCBExitCollection.Add(item)
            Next
        Else
            My.Settings.pathCBExitCollection.Clear()
        End If

    End Sub

End Module
