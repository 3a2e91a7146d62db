Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default value as empty,
        ''' and loses a collection changed in place (Clear, Add, Insert). A value assigned through
        ''' its property is written as it is, so each value is handed back to itself before the
        ''' save. Nothing changes on Windows.
        ''' </summary>
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
