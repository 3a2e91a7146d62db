''' <summary>
''' Holds one shared theme object whose color fields are filled by defaultTheme from a theme name,
''' alongside wrappers that show and close frmThemes. The name is compared by its ToString text,
''' only "light" and "dark" change anything, and "dark" leaves the status strip color at whatever
''' value it already had.
''' </summary>
Module themes
    'Load visual object map (if you can call it that)
    Public theme As theme = New theme()
    Public Sub showThemesForm()
        frmThemes.Show()
    End Sub

    Public Sub closeThemesForm()
        frmThemes.Close()
    End Sub

    Public Sub defaultTheme(themeName As Object)
        Select Case themeName.ToString
            'Light Theme
            Case "light"
                With theme
                    .themeFormColor = Color.Silver
                    .themeFormTextColor = Color.Black
                    .themeMenuBackColor = Color.DarkGray
                    .themeMenuTextColor = Color.Black
                    .themeStatusStripBackColor = Color.DarkGray
                End With

                'Dark Theme
            Case "dark"
                With theme
                    .themeFormColor = Color.Black
                    .themeFormTextColor = Color.DarkBlue
                    .themeMenuBackColor = Color.Black
                    .themeMenuTextColor = Color.Silver
                End With
        End Select
    End Sub
End Module
