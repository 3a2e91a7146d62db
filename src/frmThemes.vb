''' <summary>
''' Theme picker: the light option sets a shared theme name, applies it, saves it as lastTheme and
''' has MainForm restyle itself.
''' </summary>
Public Class frmThemes

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        closeThemesForm()
    End Sub

    Public Sub lightTheme_CheckedChanged(sender As Object, e As EventArgs) Handles lightTheme.CheckedChanged
        ' This handler also runs on uncheck, so clearing light means dark. For example, checked
        ' gives "light" and unchecked gives "dark".
        If lightTheme.Checked Then
            themes.theme.themeName = "light"
            defaultTheme(themes.theme.themeName)
        Else
            themes.theme.themeName = "dark"
            defaultTheme(themes.theme.themeName)
        End If
        My.Settings.lastTheme = themes.theme.themeName
        ' Save writes the setting at once rather than waiting for the application to exit.
        My.Settings.Save()
        MainForm.setTheme()

    End Sub
End Class
