Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default as an empty value,
        ''' so after the save at shutdown every caption, address and the copyright would start empty.
        ''' Handing such a setting its default text before the save keeps it; on Windows the same
        ''' text is written.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Wert As System.Configuration.SettingsPropertyValue In PropertyValues
                ' Reading PropertyValue loads a setting not used so far, which then counts as default too.
                If Wert.PropertyValue IsNot Nothing AndAlso Wert.UsingDefaultValue Then
                    Wert.SerializedValue = Wert.Property.DefaultValue
                End If
            Next
        End Sub
    End Class
End Namespace
