''' <summary>
''' Holds a theme name together with its form, button, menu and status strip colors as plain public
''' fields, with no behavior.
''' </summary>
Public Class theme

    Public themeName As String
    Public themeFormColor As Color
    Public themeButtonColor As Color
    Public themeFormTextColor As Color
    Public themeButtonTextColor As Color
    Public themeMenuBackColor As Color
    Public themeMenuTextColor As Color
    Public themeMenuHighlight As Color
    Public themeStatusStripBackColor As Color

End Class
