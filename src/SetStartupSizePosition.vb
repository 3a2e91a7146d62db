Module SetStartupSizePosition
    Public Sub StartSizePosition()

        'Resize windows on first run
        With MainForm
            .Size = New Size(580, 565)
        End With
        'Load Screen position for start up on screen center
        Dim bounds As Rectangle = Screen.FromPoint(MainForm.Location).WorkingArea
        ' "/" gives a Double that rounds to even on assignment, so (1365 - 580) / 2 = 392.5
        ' becomes 392.
        Dim x As Integer = ((bounds.Width - MainForm.Width) / 2) + bounds.Left
        Dim y As Integer = ((bounds.Height - MainForm.Height) / 2) + bounds.Top
        MainForm.StartPosition = FormStartPosition.Manual
        MainForm.Location = New Point(x, y)

    End Sub
End Module
