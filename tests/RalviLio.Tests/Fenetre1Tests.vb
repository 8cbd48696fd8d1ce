Imports System.Drawing
Imports System.Text
Imports System.Xml

''' <summary>
''' fenetre1's opening, closing, timers, refresh, online mode, alerts and home page, driven through
''' its own handlers with the web stand-in.
''' </summary>
Public Class Fenetre1Tests

    ''' <summary>
    ''' fenetre1 as the loader leaves it (its Load has set the service addresses) for a user past
    ''' the first start (settings.sms copied from the template, as Bienvenue does) who has no key.
    ''' Settings given by the caller come after the loader's.
    ''' </summary>
    Private Shared Function Ouvrir(Optional réglages As Action = Nothing) As RalviLio.fenetre1
        ' Each opening starts from a fresh profile and an empty message record, so the counts and
        ' settings a test reads come from this window alone.
        FreshProfile()
        MessageBoxes.Start()
        ' Both first-start flags are off, making the profile that of a user past the wizard and
        ' the tour.
        Settings.ZENRETIX_SM_1er_demarrage = False
        Settings.ZENRETIX_SM_Introduction_Tour_First_Start = False
        ' The template settings.sms from the program's Ressources folder stands in for the copy
        ' Bienvenue makes.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde", "settings.sms"), Path.Combine(AppDataBase(), "settings.sms"))
        Dim chargement = Forms.Form2
        ' With Lancement_infos disabled, Show and Close run the loader's Load, which sets the
        ' service addresses, without its timed launch.
        chargement.Lancement_infos.Enabled = False
        chargement.Show()
        chargement.Close()
        ' Caller settings run after the loader so its values do not overwrite them.
        If réglages IsNot Nothing Then réglages()
        Forms.fenetre1.Show()
        ' Pumping for 300 ms lets the work the window starts on Show run before the test reads it.
        Pump(300)
        Return Forms.fenetre1
    End Function

    <Fact>
    Public Sub Opening_applies_the_settings_and_an_offline_start_then_going_online_loads_the_home_page()
        Dim web = StartWeb()
        Try
            Dim f = Ouvrir(Sub()
                               Settings.TabControl1_SelectedIndex = 3
                               Settings.Interval_Timer = 600000
                               Settings.ZENRETIX_SM_Icônes_météo_3D = False
                               Settings.ZENRETIX_SM_Afficher_heure = False
                               Settings.ZENRETIX_Total_Care_Inscription = True
                               ' With the connection marked as failed, the window opens offline
                               ' and its refresh timer stays off.
                               Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
                           End Sub)
            Assert.Same(f.ContextMenu1, f.NotifyIcon1.ContextMenuStrip)
            Assert.Equal(3, f.TabControl1.SelectedIndex)
            Assert.Equal(600000, f.temps_début_actualisation.Interval)
            Assert.True(f.IcônesMétéoSimplesEn2DToolStripMenuItem.Checked AndAlso Not f.IcônesMétéoEn3DToolStripMenuItem.Checked)
            ' With the clock turned off by setting, the clock label shows the date instead.
            Assert.Equal(CStr(Today), f.heure.Text)
            Assert.Equal("Modifier inscription à ZENRETIX Total Care...", f.LinkLabel2.Text)
            ' The loader found no connection: the window opens offline.
            Assert.EndsWith("[Exécuté en mode hors-ligne]", f.Text)
            Assert.False(f.temps_début_actualisation.Enabled)

            ' A check of the info-bubbles (tray double-click) fails while offline and leaves them in part.
            Raise(f, "NotifyIcon1_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.False(f.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled)

            ' Only the alerts history fails on the way online: the way online stays open.
            Dim historique = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www", "www.meteo-editeur.example", "commons_allversions", "infos_bulles", "historique_alertes_meteo.htm")
            ' Moving the alerts history away makes only that download fail; Finally moves it back
            ' so later tests find the file.
            File.Move(historique, historique & ".absent")
            Try
                f.bouton_passage_en_ligne.PerformClick()
            Finally
                File.Move(historique & ".absent", historique)
            End Try
            ' The missing history shows as the download-failed text, while the rest of the way
            ' online goes on.
            Assert.StartsWith("Les informations n'ont pas pu être téléchargées", f.dernier_avis_alerte.Text)
            Assert.True(f.bouton_passage_en_ligne.Visible AndAlso f.PasserEnModeEnLigneToolStripMenuItem.Enabled)

            ' A second attempt with every file present completes: the title loses its offline
            ' suffix and the online button hides.
            f.bouton_passage_en_ligne.PerformClick()
            Assert.Equal("RalviLio", f.Text)
            Assert.False(f.bouton_passage_en_ligne.Visible)
            Assert.StartsWith("Un épisode orageux", f.Actualites.Text)
            Assert.StartsWith("Le saviez-vous?", f.saviez_vous.Text)
            Assert.StartsWith("Vigilance ORANGE", f.dernier_avis_alerte.Text)
            Assert.Equal("16°C", f.Temperature_texte.Text)
            Assert.True(f.temps_début_actualisation.Enabled)
            Assert.True(f.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled AndAlso f.temps_maj_infobulle_statut.Enabled)
            ' The offline start and the partial failure are reported in the window, not by any
            ' message box.
            Assert.Empty(MessageBoxes.Seen)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub An_online_start_shows_the_servers_home_texts_and_the_tip_opens_what_it_names()
        Dim web = StartWeb()
        Try
            ' Without a caller action the connection is not marked failed, so the window starts
            ' online.
            Dim f = Ouvrir()
            Assert.StartsWith("Un épisode orageux", f.Actualites.Text)
            Assert.StartsWith("Vigilance ORANGE", f.dernier_avis_alerte.Text)
            Assert.StartsWith("Le saviez-vous? ZENRETIX Maps", f.saviez_vous.Text)
            ' The tip names ZENRETIX Maps, and clicking it opens the Cartes window.
            Raise(f, "saviez_vous_Click")
            Assert.True(Forms.Cartes.Visible)

            ' A server that does not answer: each text tells it, and the alerts one marks the connection failed.
            web.Stop()
            f.Dispose()
            f = Forms.fenetre1
            f.Show()
            Assert.StartsWith("Les informations n'ont pas pu être téléchargées", f.Actualites.Text)
            Assert.StartsWith("Les informations n'ont pas pu être téléchargées", f.dernier_avis_alerte.Text)
            ' Of the home texts, the alerts download is the one that sets the failed-connection
            ' flag.
            Assert.True(Settings.ZENRETIX_SM_Connexion_internet_défaillante)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub The_widgets_show_the_city_weather_as_refreshed_and_the_vigilance_map()
        Dim web = StartWeb()
        Try
            Dim f = Ouvrir()
            f.Changer_ville.SelectedItem = "Paris"
            f.WidgetMétéoDeVotreVilleToolStripMenuItem.PerformClick()
            Dim w = Forms.Widget_météo_ville
            Assert.True(w.Visible AndAlso w.TopMost)
            ' The widget copies the main window's city, condition, temperature and icon; 15°C is
            ' Paris in the station table.
            Assert.Equal({"Paris", f.Conditions_actuelles.Text, "15°C", f.Icone_météo.ImageLocation}, {w.ville.Text, w.conditions.Text, w.température.Text, w.Icone.ImageLocation})
            f.Changer_ville.SelectedItem = "Lille"
            ' A city change in the main window reaches the open widget without reopening it.
            Assert.Equal({"Lille", "19°C"}, {w.ville.Text, w.température.Text})

            f.WidgetCartesMétéorologiquesToolStripMenuItem1.PerformClick()
            Dim c = Forms.Widget_cartes
            Assert.True(c.Visible AndAlso c.TopMost)
            ' The map widget shows the same address as the main window's vigilance map.
            Assert.Equal(f.PictureBox7.ImageLocation, c.Carte.ImageLocation)
            Assert.True(PumpUntil(Function() c.Carte.Image IsNot Nothing AndAlso c.Carte.Image.Width = 1, 5000))
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub A_city_change_computes_that_citys_weather_and_the_icons_follow_the_2D_or_3D_choice()
        Dim web = StartWeb()
        Try
            Dim f = Ouvrir()
            f.Changer_ville.SelectedItem = "Paris"
            Assert.Equal("Paris", f.Location_texte.Text)
            Assert.Equal("15°C", f.Temperature_texte.Text)
            Assert.Equal("1011 hPa", f.pression_resultat.Text)
            Assert.Equal("NE", f.vent_direction_resultat.Text)
            Assert.EndsWith("FRXX0076", Settings.ZENRETIX_SM_Lien_Ville_Xml)
            Assert.Equal("Paris", Settings.ZENRETIX_SM_Nom_Ville)

            f.IcônesMétéoSimplesEn2DToolStripMenuItem.PerformClick()
            Assert.False(Settings.ZENRETIX_SM_Icônes_météo_3D)
            ' Choosing 2D icons switches the icon address to the 2D folder at once.
            Assert.Contains("Icones 2D", f.Icone_météo.ImageLocation)
            Assert.True(f.IcônesMétéoSimplesEn2DToolStripMenuItem.Checked AndAlso Not f.IcônesMétéoEn3DToolStripMenuItem.Checked)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub A_refresh_by_hand_or_by_timer_reloads_the_city_weather_and_its_notice_goes_away()
        Dim web = StartWeb()
        Try
            ' Refresh has to be allowed by setting before a manual refresh reloads the weather.
            Dim f = Ouvrir(Sub() Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = True)
            f.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.PerformClick()
            Assert.True(f.miseajour_manuel.Visible)
            Assert.Equal("Les données ont été mises à jour...", f.texte_reactualisation_manuel.Text)
            ' 16°C is the profile's city, reloaded by hand.
            Assert.Equal("16°C", f.Temperature_texte.Text)

            ' The automatic refresh, as Options sets its delay.
            f.Changer_ville.SelectedItem = "Lille"
            ' The temperature is cleared so that 19°C can only come from the timed refresh, not
            ' from the city change.
            f.Temperature_texte.Text = ""
            ' A 200 ms delay stands for the delay Options sets, so the timed refresh comes
            ' quickly.
            f.temps_début_actualisation.Interval = 200
            Assert.True(PumpUntil(Function() f.miseajour_auto.Visible, 5000))
            ' The automatic notice replaces the manual one.
            Assert.False(f.miseajour_manuel.Visible)
            Assert.Equal("19°C", f.Temperature_texte.Text)
            ' The timer is stopped so no new refresh brings the notice back; the notice then
            ' clears on its own within 12 seconds.
            f.temps_début_actualisation.Stop()
            Assert.True(PumpUntil(Function() Not f.miseajour_auto.Visible AndAlso f.texte_reactualisation_automatique.Text = "", 12000))
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub The_clock_shows_the_time_and_its_menu_item_hides_it()
        Dim f = Ouvrir()
        ' Time is compared as text to the second, so the test waits up to 3 s for both clocks to
        ' match the current second.
        Assert.True(PumpUntil(Function() f.heure.Text = CStr(TimeOfDay) AndAlso f.heure_locale.Text = CStr(TimeOfDay), 3000))
        ' UTC is shown to the minute in the form dd/MM/yy HH:mm.
        Assert.Equal(Format(Date.UtcNow, "dd/MM/yy HH:mm"), f.heure_UTC.Text)
        f.HorlogeToolStripMenuItem1.PerformClick()
        Assert.False(f.heure.Visible)
        ' Hiding the clock stores 0 in heure_Visible.
        Assert.Equal(0, Settings.ZENRETIX_SM_heure_Visible)
    End Sub

    <Fact>
    Public Sub An_alert_page_shows_the_alert_with_its_animation_and_opens_Infos_alerte_until_it_ends()
        Dim web = StartWeb()
        Try
            Dim f = Ouvrir()
            ' The first info-bubble check, with the delay Bienvenue gives it.
            f.temps_affichage_infobulle.Interval = 100
            Assert.True(PumpUntil(Function() f.ToolStripButton_alerte.Text = "Alerte en cours...", 10000))
            Assert.True(f.text_alerte_en_cours.Visible)
            Assert.StartsWith("Vigilance ORANGE orages : Gironde", f.text_alerte_en_cours.Text)
            Assert.True(f.Timer1_alerte.Enabled AndAlso f.Timer3_alerte_global.Enabled)
            ' The alert animation turns the button red; the wait lets a timer tick reach that
            ' colour.
            Assert.True(PumpUntil(Function() f.ToolStripButton_alerte.ForeColor = Color.Red, 3000))

            f.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.PerformClick()
            ' Infos_alerte is searched among the open forms, and any visible instance counts.
            Assert.True(Application.OpenForms.OfType(Of RalviLio.Infos_alerte)().Any(Function(i) i.Visible))

            ' The alert flag page clears: the next status check ends the alert display.
            web.Routes.Insert(0, Function(adresse, appelant) If(adresse.AbsolutePath.EndsWith("/Meteo.htm"), Encoding.UTF8.GetBytes("NON"), Nothing))
            ' Starting the status timer brings the next check without waiting for the window to
            ' start it.
            f.temps_maj_infobulle_statut_maj.Start()
            Assert.True(PumpUntil(Function() f.ToolStripButton_alerte.Text = "Dernière alerte météorologique", 5000))
            ' Ending the alert stops both alert timers and resets the button's colour and text.
            Assert.False(f.Timer1_alerte.Enabled OrElse f.Timer3_alerte_global.Enabled)
            Assert.Equal(Color.Black, f.ToolStripButton_alerte.ForeColor)
            Assert.False(f.ToolStripMenuItem_messages.Enabled)

            ' The alert comes back: its menu items open it again.
            web.Routes.RemoveAt(0)
            f.temps_maj_infobulle_statut_maj.Start()
            Assert.True(PumpUntil(Function() f.ToolStripButton_alerte.Text = "Alerte en cours...", 5000))
            Assert.True(f.ToolStripMenuItem_messages.Enabled AndAlso f.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Closing_asks_first_then_writes_settings_sms_and_ends_the_session_that_was_marked_running()
        Dim f = Ouvrir(Sub()
                           Settings.ZENRETIX_SM_Arrêt_incorrect = True
                           ' The date of the last incorrect stop is given so that the warning
                           ' message can be found by it.
                           Settings.ZENRETIX_SM_Date_dernier_arrêt_incorrect = "01/01/2026"
                       End Sub)
        ' The loader starts the check of the last shutdown once the window is shown.
        f.Vérification_arrêt_incorrect.Enabled = True
        ' The warning can come after a few ticks, so the test waits up to 6 s for a message naming
        ' the date.
        Assert.True(PumpUntil(Function() MessageBoxes.Seen.Any(Function(m) m.Contains("01/01/2026")), 6000))
        ' The flag stays set while the session runs; only a proper close clears it.
        Assert.True(Settings.ZENRETIX_SM_Arrêt_incorrect)

        ' Settings changed in memory have to reach settings.sms on close.
        Settings.ZENRETIX_SM_Nom_Ville = "Lille"
        Settings.ZENRETIX_SM_choix_logoff = "Arrêt futuriste"
        ' No refuses the close question and keeps the window open.
        MessageBoxes.Answers.Enqueue(DialogResult.No)
        f.Close()
        Assert.True(f.Visible)
        ' Yes accepts it, and the window closes and writes the settings file.
        MessageBoxes.Answers.Enqueue(DialogResult.Yes)
        f.Close()
        Assert.True(f.IsDisposed)

        Dim doc As New XmlDocument
        doc.Load(Path.Combine(AppDataBase(), "settings.sms"))
        ' The city is read back from Module_meteo/Nom_Ville and the logoff choice from
        ' Personnalisation/logoff.
        Assert.Equal("Lille", doc.SelectSingleNode("/ZENRETIX_SM_Settings/Module_meteo/Nom_Ville").InnerText)
        Assert.Equal("Arrêt futuriste", doc.SelectSingleNode("/ZENRETIX_SM_Settings/Personnalisation/logoff").InnerText)
        Assert.False(Settings.ZENRETIX_SM_Arrêt_incorrect)
        ' The last stop date becomes today, in the form CStr gives it.
        Assert.Equal(CStr(Today), Settings.ZENRETIX_SM_Date_dernier_arrêt)
    End Sub

    <Fact>
    Public Sub A_key_refused_during_the_session_locks_the_program_in_Licence()
        Dim f = Ouvrir()
        ' Setting the false-key flag during the session is enough: within 5 s the window is
        ' disposed and Licence opens.
        Settings.ZENRETIX_SM_Clé_produit_fausse = True
        Assert.True(PumpUntil(Function() f.IsDisposed, 5000))
        Assert.Contains("invalide", Forms.Licence.explications.Text)
        Assert.True(Forms.Licence.Visible)
        ' Activation becomes compulsory, and the lock is shown without any message box.
        Assert.True(Settings.ZENRETIX_SM_Activation_obligatoire)
        Assert.Empty(MessageBoxes.Seen)
    End Sub

    <Fact>
    Public Sub An_unknown_city_code_and_an_unreachable_server_take_the_offline_path()
        Dim web = StartWeb()
        Try
            Dim f = Ouvrir(Sub()
                               Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = True
                               Settings.ZENRETIX_SM_Lien_Ville = Settings.ZENRETIX_SM_Lien_module_météo_HTML & "FRXX9999"
                               Settings.ZENRETIX_SM_Lien_Ville_Xml = Settings.ZENRETIX_SM_Lien_module_météo_XML & "FRXX9999"
                           End Sub)
            f.ToolStripButton_Réactualiserlesdonnéestéléchargées.PerformClick()
            ' The empty feed shows ND for the temperature and Indisponible for the conditions.
            Assert.Equal("ND", f.Temperature_texte.Text)
            Assert.Equal("Indisponible", f.Conditions_actuelles.Text)

            ' A city read, then the server stops: its page is not shown again as the next city's weather.
            f.Changer_ville.SelectedItem = "Lille"
            ' Lille is read once while the server runs.
            Assert.Equal("19°C", f.Temperature_texte.Text)
            web.Stop()
            f.Changer_ville.SelectedItem = "Paris"
            ' With the server stopped, Paris shows ND instead of showing Lille's page again.
            Assert.Equal("ND", f.pression_resultat.Text)
            ' Asking for the last available data with no server puts the window offline.
            f.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.PerformClick()
            Assert.EndsWith("[Exécuté en mode hors-ligne]", f.Text)
            Assert.True(f.bouton_passage_en_ligne.Visible)
            ' Going online with the server stopped fails with a message, and the window stays
            ' offline.
            f.PasserEnModeEnLigneToolStripMenuItem.PerformClick()
            Assert.Contains(MessageBoxes.Seen, Function(m) m.StartsWith("Erreur de sortie du mode hors-ligne"))
            Assert.EndsWith("[Exécuté en mode hors-ligne]", f.Text)
        Finally
            web.Stop()
        End Try
    End Sub

End Class
