Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono's settings provider writes a setting that still holds its default as an empty value,
        ' which the next start reads back as "" (no operation, no table). Setting each value first
        ' makes it write the value itself.
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                Me(value.Name) = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
