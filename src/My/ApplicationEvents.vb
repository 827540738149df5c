Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Mono saves a string setting that still holds its default value as empty. Assigning each
        ''' value to itself before the settings are saved on exit keeps it.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            For Each Value As System.Configuration.SettingsPropertyValue In My.Settings.PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
