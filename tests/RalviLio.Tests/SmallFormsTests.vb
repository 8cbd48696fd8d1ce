Public Class SmallFormsTests

    ''' <summary>
    ''' informations restores Outils\ from Ressources\Sauvegarde\ beside the program. In the tests that
    ''' folder is the test host's, so the program's backups are laid there and taken away after.
    ''' </summary>
    <Fact>
    Public Sub Informations_cleans_the_user_files_and_restores_the_missing_tools()
        FreshProfile()
        MessageBoxes.Start()
        Dim dir = AppDataBase()
        File.WriteAllText(Path.Combine(dir, "settings.sms"), "<x/>")
        File.WriteAllText(Path.Combine(dir, "meteo_ville.smw"), "x")
        Dim sauvegarde = Path.Combine(Application.StartupPath, "Ressources", "Sauvegarde")
        Dim outils = Path.Combine(Application.StartupPath, "Outils")
        Directory.CreateDirectory(sauvegarde)
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde"))
            File.Copy(f, Path.Combine(sauvegarde, Path.GetFileName(f)), True)
        Next
        Try
            Dim info = Forms.informations
            info.Show()
            info.TabControl1.SelectedIndex = 2
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            info.Button3.PerformClick()
            Assert.True(PumpUntil(Function() Not info.Button3.Enabled, 10000))
            Assert.False(File.Exists(Path.Combine(dir, "settings.sms")))
            Assert.False(File.Exists(Path.Combine(dir, "meteo_ville.smw")))

            info.TabControl1.SelectedIndex = 3
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            info.Button4.PerformClick()
            Assert.True(PumpUntil(Function() Not info.Button4.Enabled, 10000))
            Assert.Contains("endommagés ou manquants", MessageBoxes.Seen.Last())
            Assert.Equal("Fichiers restaurés avec succès.", info.résultat_restor.Text)
            Assert.Equal(File.ReadAllBytes(Path.Combine(sauvegarde, "Legendes.doc")), File.ReadAllBytes(Path.Combine(outils, "Legendes.doc")))
            Assert.True(File.Exists(Path.Combine(outils, "Rapport_type.docx")))
        Finally
            Directory.Delete(Path.Combine(Application.StartupPath, "Ressources"), True)
            If Directory.Exists(outils) Then Directory.Delete(outils, True)
        End Try
    End Sub

    <Fact>
    Public Sub Infos_alerte_shows_the_alert_pages_or_says_they_could_not_be_read()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim alerte = Forms.Infos_alerte
            alerte.Show()
            Assert.Equal("Orages violents", alerte.type.Text)
            Assert.StartsWith("Gironde", alerte.localisation.Text)
            Assert.StartsWith("Orages localement violents", alerte.description.Text)
            Assert.Equal(13, alerte.description.Height)
            alerte.Close()
        Finally
            web.Stop()
        End Try
        Dim horsligne = Forms.Infos_alerte
        horsligne.Show()
        Assert.StartsWith("Les informations n'ont pas pu être téléchargées", horsligne.evolution.Text)
        Assert.Equal(Drawing.Color.DarkRed, horsligne.evolution.ForeColor)
    End Sub

    <Fact>
    Public Sub Feedback_and_city_suggestion_refuse_an_empty_field_and_report_a_failed_send()
        FreshProfile()
        MessageBoxes.Start()
        Dim avis = Forms.Commentaires_client
        avis.Show()
        avis.contenu.Text = "Très bien"
        avis.OK_Button.PerformClick()
        Assert.Contains("Veuillez entrer une adresse e-mail.", MessageBoxes.Seen.Last())
        Assert.Equal(Drawing.Color.FromArgb(255, 102, 102), avis.TextBox_mail.BackColor)
        avis.Close()
        Assert.True(Forms.fenetre1.Enabled)

        Dim ville = Forms.Suggestions_villes
        ville.Show()
        ville.TextBox_mail.Text = "moi@exemple.example"
        ville.OK_Button.PerformClick()
        Assert.Contains("Veuillez entrer un avis.", MessageBoxes.Seen.Last())
        ville.contenu.Text = "Arcachon"
        ville.OK_Button.PerformClick()
        Assert.Contains("Impossible d'envoyer votre suggestion.", MessageBoxes.Seen.Last())
        Assert.False(ville.IsDisposed)
    End Sub

    <Fact>
    Public Sub Pocket_pc_downloads_the_cab_from_the_web()
        FreshProfile()
        MessageBoxes.Start()
        Dim web = StartWeb()
        Dim cible = Path.Combine(Path.GetTempPath(), "issue10_pocket_pc.cab")
        File.Delete(cible)
        Try
            Dim pocket = Forms.Pocket_pc
            pocket.Show()
            pocket.Button1.PerformClick()
            Assert.Contains("Aucun dossier de destination", MessageBoxes.Seen.Last())
            pocket.enregistrer.Text = cible
            pocket.Button1.PerformClick()
            Assert.True(PumpUntil(Function() pocket.IsDisposed, 10000))
            Assert.Contains("Téléchargement terminé!", MessageBoxes.Seen.Last())
            Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www", "downloads.example", "telechargements", "Pocket_pc.cab")),
                         File.ReadAllBytes(cible))
        Finally
            web.Stop()
            File.Delete(cible)
        End Try
    End Sub

End Class
