Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Under Mono the settings provider writes a setting that was not assigned in this run as
        ''' an empty string, which Init's CInt then refuses at the next start; every value is
        ''' assigned its own value before the save so each keeps its stored or default value.
        ''' </summary>
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
