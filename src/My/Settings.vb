Namespace My

    'Gestionnaires des événements de MySettings.
    Partial Friend NotInheritable Class MySettings

        ' Sous Mono, un paramètre jamais lu avant le premier Save est enregistré vide et relu vide
        ' ensuite : chacun est lu puis marqué modifié avant l'enregistrement.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Properties
                Dim valeur = Me(p.Name)
            Next
            For Each v As System.Configuration.SettingsPropertyValue In PropertyValues
                v.PropertyValue = v.PropertyValue
            Next
        End Sub

    End Class

End Namespace
