Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Runs before the settings are written, so every value, including ones never read or
        ''' changed, is marked for saving.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Mono の設定プロバイダーは値を代入された設定しか保存しないため、すべて代入し直して既定値も書き出します。
            For Each value As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                ' Assigning a value to itself sets its dirty flag.
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class
End Namespace
