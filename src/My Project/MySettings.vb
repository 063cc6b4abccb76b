Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Under Mono the settings provider writes a setting that was not read in this run as an
        ''' empty string, which Init's CInt then refuses at the next start; every value is read
        ''' before the save so each keeps its stored or default value.
        ''' </summary>
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Dim value As Object = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
