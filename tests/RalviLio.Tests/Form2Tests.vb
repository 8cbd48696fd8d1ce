Public Class Form2Tests

    <Fact>
    Public Sub Load_sets_the_service_addresses_and_prepares_a_first_start()
        FreshProfile()
        MessageBoxes.Start()
        Dim loader = Forms.Form2
        loader.Lancement_infos.Enabled = False
        loader.Show()
        Try
            Assert.Equal("622", Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour)
            Assert.Equal("synchronisation_versions6", Settings.ZENRETIX_SM_Nom_Lien_Synchronisation)
            Assert.StartsWith("http://weather.service.msn.com/data.aspx?", Settings.ZENRETIX_SM_Lien_module_météo_XML)
            ' A first start with no settings.sms prepares new user settings.
            Assert.Equal("Non", Settings.ZENRETIX_SM_Présence_fichier_settings)
            Assert.Equal("Création des paramétres utilisateurs...", loader.Text2.Text)
        Finally
            loader.Close()
        End Try
    End Sub

End Class
