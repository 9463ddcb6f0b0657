Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a setting that still holds its default as an empty value, so each value is set
        ''' again before it is saved.
        ''' </summary>
        Public Overrides Sub Save()
            For Each Value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
