''' <summary>
''' Drives the program's smaller windows by clicking their buttons, then checks the messages
''' collected by MessageBoxes, field highlights, settings and files. Forms that send something are
''' checked twice: once refusing an empty field with a message and the highlight colour, and once
''' reporting a failed send without being disposed. Windows that download start StartWeb's local
''' routes and stop them in Finally. Files the program reads beside Application.StartupPath are
''' copied in from the test assembly's folder and deleted afterwards, so later tests meet the same
''' layout.
''' </summary>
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
        ' Two user files in the profile folder that the cleanup on tab 2 must delete.
        File.WriteAllText(Path.Combine(dir, "settings.sms"), "<x/>")
        File.WriteAllText(Path.Combine(dir, "meteo_ville.smw"), "x")
        Dim sauvegarde = Path.Combine(Application.StartupPath, "Ressources", "Sauvegarde")
        Dim outils = Path.Combine(Application.StartupPath, "Outils")
        Directory.CreateDirectory(sauvegarde)
        ' The backups ship beside the test assembly and are copied to where the program reads
        ' them, StartupPath\Ressources\Sauvegarde.
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde"))
            File.Copy(f, Path.Combine(sauvegarde, Path.GetFileName(f)), True)
        Next
        Try
            Dim info = Forms.informations
            info.Show()
            info.TabControl1.SelectedIndex = 2
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            info.Button3.PerformClick()
            ' Button3 becoming disabled is taken as the end of the cleanup, with messages pumped
            ' for up to 10000 ms.
            Assert.True(PumpUntil(Function() Not info.Button3.Enabled, 10000))
            Assert.False(File.Exists(Path.Combine(dir, "settings.sms")))
            Assert.False(File.Exists(Path.Combine(dir, "meteo_ville.smw")))

            info.TabControl1.SelectedIndex = 3
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            info.Button4.PerformClick()
            Assert.True(PumpUntil(Function() Not info.Button4.Enabled, 10000))
            Assert.Contains("endommagés ou manquants", MessageBoxes.Seen.Last())
            Assert.Equal("Fichiers restaurés avec succès.", info.résultat_restor.Text)
            ' The restored Legendes.doc must match its backup byte for byte, and Rapport_type.docx
            ' must exist.
            Assert.Equal(File.ReadAllBytes(Path.Combine(sauvegarde, "Legendes.doc")), File.ReadAllBytes(Path.Combine(outils, "Legendes.doc")))
            Assert.True(File.Exists(Path.Combine(outils, "Rapport_type.docx")))

            ' Both tools there and no backup: the restore fails and leaves them in place.
            Directory.Delete(sauvegarde, True)
            info.Close()
            info = Forms.informations
            info.Show()
            info.TabControl1.SelectedIndex = 3
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            info.Button4.PerformClick()
            ' Here the failure text itself is awaited, because the outcome shows only in
            ' résultat_restor.
            Assert.True(PumpUntil(Function() info.résultat_restor.Text = "Fichiers non restaurés", 10000))
            Assert.True(File.Exists(Path.Combine(outils, "Legendes.doc")) AndAlso File.Exists(Path.Combine(outils, "Rapport_type.docx")))
        Finally
            ' Deletes the whole Ressources tree under StartupPath, including anything other tests
            ' copied there such as the report templates.
            Directory.Delete(Path.Combine(Application.StartupPath, "Ressources"), True)
            If Directory.Exists(outils) Then Directory.Delete(outils, True)
        End Try
    End Sub

    <Fact>
    Public Sub Infos_alerte_shows_the_alert_pages_or_says_they_could_not_be_read()
        FreshProfile()
        ' The first half reads the alert from the local routes. After Stop, a new form must fall
        ' back to the download-failure text in dark red.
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
        ' Only the content is filled, so the empty address is refused first and its box takes the
        ' highlight colour.
        avis.OK_Button.PerformClick()
        Assert.Contains("Veuillez entrer une adresse e-mail.", MessageBoxes.Seen.Last())
        Assert.Equal(Drawing.Color.FromArgb(255, 102, 102), avis.TextBox_mail.BackColor)
        avis.Close()
        ' Closing the feedback form must leave fenetre1 enabled.
        Assert.True(Forms.fenetre1.Enabled)

        Dim ville = Forms.Suggestions_villes
        ville.Show()
        ville.TextBox_mail.Text = "moi@exemple.example"
        ville.OK_Button.PerformClick()
        Assert.Contains("Veuillez entrer un avis.", MessageBoxes.Seen.Last())
        ville.contenu.Text = "Arcachon"
        ville.OK_Button.PerformClick()
        ' A failed send only shows a message; the form is not disposed.
        Assert.Contains("Impossible d'envoyer votre suggestion.", MessageBoxes.Seen.Last())
        Assert.False(ville.IsDisposed)
    End Sub

    <Fact>
    Public Sub Pocket_pc_downloads_the_cab_from_the_web()
        FreshProfile()
        MessageBoxes.Start()
        Dim web = StartWeb()
        Dim cible = Path.Combine(Path.GetTempPath(), "pocket_pc.cab")
        ' libre holds back the slowed route until Finally sets it, so the request thread is
        ' released even when an assertion fails.
        Dim libre As New Threading.ManualResetEvent(False)
        File.Delete(cible)
        Try
            Dim pocket = Forms.Pocket_pc
            pocket.Show()
            pocket.Button1.PerformClick()
            ' An empty destination is refused before any download starts.
            Assert.Contains("Aucun dossier de destination", MessageBoxes.Seen.Last())
            pocket.enregistrer.Text = cible
            pocket.Button1.PerformClick()
            ' The form disposes itself when the download ends, and the saved file must equal the
            ' cab in the www folder.
            Assert.True(PumpUntil(Function() pocket.IsDisposed, 10000))
            Assert.Contains("Téléchargement terminé!", MessageBoxes.Seen.Last())
            Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www", "downloads.example", "telechargements", "Pocket_pc.cab")),
                         File.ReadAllBytes(cible))

            ' Annuler during a download cancels it first: the window closes once it has stopped.
            web.Routes.Insert(0, Function(u, ip)
                                     If u.AbsolutePath.EndsWith("/Pocket_pc.cab") Then libre.WaitOne()
                                     Return Nothing
                                 End Function)
            MessageBoxes.Seen.Clear()
            pocket = Forms.Pocket_pc
            pocket.Show()
            pocket.enregistrer.Text = cible
            pocket.Button1.PerformClick()
            ' 300 ms of message pumping lets the download begin before the cancel.
            Pump(300)
            pocket.Annuler.PerformClick()
            ' Annuler does not dispose the form at once. It closes only after the download stops,
            ' with no completion message and no file left behind.
            Assert.False(pocket.IsDisposed)
            Assert.True(PumpUntil(Function() pocket.IsDisposed, 10000))
            Assert.DoesNotContain(MessageBoxes.Seen, Function(m) m.Contains("Téléchargement terminé!"))
            Assert.False(File.Exists(cible))
        Finally
            libre.Set()
            web.Stop()
            File.Delete(cible)
        End Try
    End Sub

    <Fact>
    Public Sub Total_Care_asks_for_each_field_registers_only_after_the_send_and_fills_a_registered_users_fields()
        FreshProfile()
        MessageBoxes.Start()
        Dim rouge = Drawing.Color.FromArgb(255, 102, 102)
        Dim tc = Forms.ZENRETIX_Total_Care
        tc.Show()
        tc.TextBox_nom.Text = "Durand"
        tc.TextBox_prenom.Text = "Léa"
        ' Each OK stops at the first missing field: here the address, shown by its message and
        ' highlight.
        tc.OK_Button.PerformClick()
        Assert.Contains("Veuillez entrer une adresse e-mail.", MessageBoxes.Seen.Last())
        Assert.Equal(rouge, tc.TextBox_mail.BackColor)
        tc.TextBox_mail.Text = "lea@exemple.example"
        tc.TextBox_vousnous_plus.Text = "Un forum"
        tc.ComboBox_version_windows.Text = "Windows 7"
        tc.OK_Button.PerformClick()
        Assert.Contains("Nordwind Logiciels", MessageBoxes.Seen.Last())
        ' Once the address is filled its highlight is cleared and the next missing field,
        ' ComboBox_Vousetnous, is marked.
        Assert.Equal(rouge, tc.ComboBox_Vousetnous.BackColor)
        Assert.NotEqual(rouge, tc.TextBox_mail.BackColor)
        tc.ComboBox_Vousetnous.Text = "Internet"
        tc.OK_Button.PerformClick()
        Assert.Contains("Nous vous invitons à réessayez ultérieurement.", MessageBoxes.Seen.Last())
        ' The failed send leaves the registration flag and stored name untouched, so registration
        ' is recorded only after a send.
        Assert.False(Settings.ZENRETIX_Total_Care_Inscription)
        Assert.Equal("", Settings.ZENRETIX_Total_Care_Enregistrement_nom)
        tc.Close()

        ' A registered profile fills the form from Settings; the stored strings False and Scolaire
        ' select RadioButton2 and RadioButton5.
        Settings.ZENRETIX_Total_Care_Inscription = True
        Settings.ZENRETIX_Total_Care_Enregistrement_nom = "Durand"
        Settings.ZENRETIX_Total_Care_Enregistrement_mail = "lea@exemple.example"
        Settings.ZENRETIX_Total_Care_Connu_de = "Un ami"
        Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = "False"
        Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
        Dim inscrit = Forms.ZENRETIX_Total_Care
        inscrit.Show()
        Assert.Equal("Durand", inscrit.TextBox_nom.Text)
        Assert.Equal("lea@exemple.example", inscrit.TextBox_mail.Text)
        Assert.Equal("Un ami", inscrit.ComboBox_Vousetnous.Text)
        Assert.True(inscrit.RadioButton2.Checked)
        Assert.True(inscrit.RadioButton5.Checked)
        inscrit.Close()
    End Sub

    <Fact>
    Public Sub Storm_report_takes_the_registered_address_asks_for_the_place_and_reports_a_failed_send()
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_Total_Care_Inscription = True
        Settings.ZENRETIX_Total_Care_Enregistrement_mail = "lea@exemple.example"
        Dim orage = Forms.Orage_mail
        orage.Show()
        ' A registered user's stored address is filled in when the form opens.
        Assert.Equal("lea@exemple.example", orage.TextBox_mail.Text)
        orage.contenu.Text = "Cumulonimbus en formation, grêle."
        orage.OK_Button.PerformClick()
        ' The place is required even when a description is given.
        Assert.Contains("Veuillez indiquer le lieu du phénomène.", MessageBoxes.Seen.Last())
        Assert.Equal(Drawing.Color.FromArgb(255, 102, 102), orage.TextBox_lieu.BackColor)
        orage.TextBox_lieu.Text = "Arcachon"
        orage.OK_Button.PerformClick()
        Assert.Contains("Impossible d'envoyer votre signalement.", MessageBoxes.Seen.Last())
        Assert.False(orage.IsDisposed)
        orage.Close()
    End Sub

    <Fact>
    Public Sub Bug_report_asks_for_a_description_and_reports_a_failed_send()
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_Total_Care_Enregistrement_mail = "lea@exemple.example"
        Dim bug = Forms.Dialog1
        bug.Show()
        ' An empty description is refused first. After the failed send, Cancel_Button is what
        ' disposes the form.
        bug.OK_Button.PerformClick()
        Assert.Contains("Veuillez décrire le bug rencontré.", MessageBoxes.Seen.Last())
        bug.contenu.Text = "La carte radar reste blanche."
        bug.OK_Button.PerformClick()
        Assert.Contains("Impossible d'envoyer votre rapport de bug.", MessageBoxes.Seen.Last())
        Assert.False(bug.IsDisposed)
        bug.Cancel_Button.PerformClick()
        Assert.True(bug.IsDisposed)
    End Sub

    <Fact>
    Public Sub Maps_goes_to_the_road_map_of_the_place_typed()
        FreshProfile()
        MessageBoxes.Start()
        Dim cartes = Forms.Cartes
        cartes.Show()
        ' Addresses collects, in order, each URL WebBrowser1 is sent to.
        Dim vues = Addresses(cartes.WebBrowser1)
        cartes.Button_rechercher.PerformClick()
        Assert.Contains("Veuillez entrer le nom d'une ville", MessageBoxes.Seen.Last())
        cartes.TextBox_lieu.Text = "La Teste-de-Buch"
        cartes.Button_rechercher.PerformClick()
        ' The empty search was refused, so only one URL is recorded. The typed place is
        ' URL-encoded into the query, its spaces becoming %20.
        Assert.Equal({"http://maps.google.fr/maps?t=m&q=La%20Teste-de-Buch"}, vues)
        cartes.Close()
    End Sub

    <Fact>
    Public Sub StormCalc_gives_the_storm_distance_from_the_seconds_counted()
        FreshProfile()
        MessageBoxes.Start()
        Dim calcul = Forms.calculs_orageux
        calcul.Show()
        calcul.TextBox_secondes.Text = "3"
        calcul.Button_calculer.PerformClick()
        ' 3 seconds gives 1.0 km. The expected text is built with Format so it uses the current
        ' culture's decimal separator.
        Assert.Equal("L'orage se trouve à environ " & Format(1.0, "0.0") & " km de vous.", calcul.Label_résultat.Text)
        calcul.TextBox_secondes.Text = "trois"
        calcul.Button_calculer.PerformClick()
        ' Text that is not a number gets a message asking for the seconds.
        Assert.Contains("Veuillez entrer le nombre de secondes", MessageBoxes.Seen.Last())
        calcul.Close()
    End Sub

    <Fact>
    Public Sub SmartNavigator_opened_bare_shows_the_publishers_home_page()
        FreshProfile()
        Dim navigateur = Forms.Navigateur
        Dim vues = Addresses(navigateur.WebBrowser1)
        navigateur.Show()
        ' Opened with no address, the browser goes to exactly one page.
        Assert.Equal({"http://www.meteo-editions.example/"}, vues)
        navigateur.Close()
    End Sub

End Class
