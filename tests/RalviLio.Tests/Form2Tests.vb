''' <summary>
''' Drives Form2, the loader, through its start. Most tests turn Lancement_infos off before Show and
''' then call one Tick handler at a time through Raise. Routes_to instead lets the whole chain run
''' until a chosen form is visible. Tests start from FreshProfile, and those that reach the network
''' start their own server with StartWeb and stop it in Finally, adding a route where one answer
''' matters. Settings and the Forms instances are shared, so the settings a step reads must be
''' written before the form is shown or the tick is raised.
''' </summary>
Public Class Form2Tests

    ''' <summary>
    ''' Lancement_infos is turned off before Show, so only what loading the form does is checked,
    ''' not the first step of the chain.
    ''' </summary>
    <Fact>
    Public Sub Load_sets_the_service_addresses_and_prepares_a_first_start()
        FreshProfile()
        MessageBoxes.Start()
        Dim loader = Forms.Form2
        loader.Lancement_infos.Enabled = False
        loader.Show()
        Try
            ' These are the fixed values loading writes into Settings, checked as they stand.
            Assert.Equal("622", Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour)
            Assert.Equal("synchronisation_versions6", Settings.ZENRETIX_SM_Nom_Lien_Synchronisation)
            Assert.StartsWith("http://weather.service.msn.com/data.aspx?", Settings.ZENRETIX_SM_Lien_module_météo_XML)
            ' A first start with no settings.sms prepares new user settings.
            Assert.Equal("Non", Settings.ZENRETIX_SM_Présence_fichier_settings)
            ' Text2 is the status line that the first start sets before the settings are created.
            Assert.Equal("Création des paramétres utilisateurs...", loader.Text2.Text)
        Finally
            ' The Close is in Finally, so it runs even when an assertion fails and the form is not
            ' left shown for the next test.
            loader.Close()
        End Try
    End Sub

    ''' <summary>Form2 as the program starts it, in a city of the stand-in's station table.</summary>
    Private Function Loader(filesBesideProgram As Boolean) As RalviLio.Form2
        ' The city's two links share one station code, appended to the HTML and the XML base
        ' addresses, so both weather requests go to the same station.
        Settings.ZENRETIX_SM_Nom_Ville = "Châlons en Champagne"
        Settings.ZENRETIX_SM_Lien_Ville = Settings.ZENRETIX_SM_Lien_module_météo_HTML & "6466"
        Settings.ZENRETIX_SM_Lien_Ville_Xml = Settings.ZENRETIX_SM_Lien_module_météo_XML & "6466"
        Dim f = Forms.Form2
        ' The test host is not the program's folder: the two WindowsAPICodePack files that stand
        ' beside the program are not beside it, so Form1_Load is told what it would find there.
        If filesBesideProgram Then f.fichiers_système_verif1 = "1" : f.fichiers_système_verif2 = "1"
        Return f
    End Function

    ''' <summary>Runs the chain from Form2's start on a stand-in of its own until the form asked shows.</summary>
    Private Function Routes_to(target As Func(Of Form), filesBesideProgram As Boolean) As Boolean
        ' Each call gets its own server, and the Finally stops it whether or not the chain reaches
        ' its target.
        Dim web = StartWeb()
        Try
            MessageBoxes.Start()
            Loader(filesBesideProgram).Show()
            ' target is a function that is evaluated at every check, so a form the chain creates
            ' later is still found. The result is returned rather than asserted, so each caller
            ' asserts it.
            Return PumpUntil(Function() target().Visible, 15000)
        Finally
            web.Stop()
        End Try
    End Function

    ''' <summary>
    ''' Three starts from fresh profiles, each routed by the settings and files written just before
    ''' it.
    ''' </summary>
    <Fact>
    Public Sub Chain_opens_Bienvenue_on_a_first_start_fenetre1_without_a_key_and_Licence_for_a_refused_key()
        FreshProfile()
        ' With filesBesideProgram False, the check for the two files beside the program fails. On
        ' a first start the chain still ends on Bienvenue and never shows the main window.
        Assert.True(Routes_to(Function() Forms.Bienvenue, False))
        Assert.False(Forms.fenetre1.Visible)

        ' A finished first start with no key: the main window, with the station's weather.
        FreshProfile()
        ' Clearing 1er_demarrage marks the first start as done. The chain then goes to fenetre1
        ' when the two files are reported present.
        Settings.ZENRETIX_SM_1er_demarrage = False
        Assert.True(Routes_to(Function() Forms.fenetre1, True))
        Assert.Equal({"14°C", "Ensoleillé"}, {Forms.fenetre1.Temperature_texte.Text, Forms.fenetre1.Conditions_actuelles.Text})
        ' The main window was reached without any key being set.
        Assert.False(Settings.ZENRETIX_SM_Clé_activation)

        ' A key activated before (licence.smla as the activation writes it) that the key list no
        ' longer holds: locked behind Licence.
        FreshProfile()
        Settings.ZENRETIX_SM_1er_demarrage = False
        Settings.ZENRETIX_SM_Clé_activation = True
        ' licence.smla is seven lines: "True", the key, then five empty lines, written into the
        ' profile folder.
        File.WriteAllLines(Path.Combine(AppDataBase(), "licence.smla"), {"True", "ABCD-EFGH-1234", "", "", "", "", ""})
        Assert.True(Routes_to(Function() Forms.Licence, True))
        Assert.Contains("clé produit qui est utilisée est invalide", Forms.Licence.explications.Text)
        Assert.False(Forms.fenetre1.Visible)
        ' Refusing the key sets the wrong-key flag and clears the activation flag, so the next
        ' start does not count the key as active.
        Assert.True(Settings.ZENRETIX_SM_Clé_produit_fausse)
        Assert.False(Settings.ZENRETIX_SM_Clé_activation)
    End Sub

    <Fact>
    Public Sub Remote_block_answered_Oui_leaves_only_Updateform()
        FreshProfile()
        Dim web = StartWeb()
        ' Only the path /activations/6.x.txt gets the body "0"; for any other address the route
        ' returns Nothing.
        web.Routes.Add(Function(u, ip) If(u.AbsolutePath = "/activations/6.x.txt", Text.Encoding.ASCII.GetBytes("0"), Nothing))
        MessageBoxes.Start()
        Dim f = Forms.Form2
        f.Lancement_infos.Enabled = False
        f.Show()
        Try
            ' Raise calls the named Tick handler directly, so the block check runs once, at a
            ' moment the test chooses.
            Raise(f, "Lancement_infos_Tick")
            ' Single also fails if more than one message box, or none, was shown.
            Assert.StartsWith("Application bloquée", MessageBoxes.Seen.Single())
            Assert.True(f.IsDisposed)
            ' The loader is disposed before it turns on the next timer, so the start stops with
            ' Updateform as the only form left.
            Assert.False(f.Chargement_paramètres_utilisateur.Enabled)
            Assert.True(Forms.Updateform.Visible)
        Finally
            Forms.Updateform.Close()
            web.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' FilesRestore copies a missing WindowsAPICodePack file from Ressources\Sauvegarde\ beside the
    ''' program. In the tests that folder is the test host's: the build's backup is laid there and taken away after.
    ''' </summary>
    <Fact>
    Public Sub FilesRestore_restores_a_missing_file_from_the_backup_and_Non_stops_the_start()
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_SM_1er_demarrage = False
        Dim sauvegarde = Path.Combine(Application.StartupPath, "Ressources", "Sauvegarde")
        Dim shell = Path.Combine(Application.StartupPath, "Microsoft.WindowsAPICodePack.Shell.dll")
        Directory.CreateDirectory(sauvegarde)
        ' The build's own backup of the library is copied, overwriting any earlier copy, so the
        ' restore has a known file to compare against.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde", "Microsoft.WindowsAPICodePack.Shell.dll"), Path.Combine(sauvegarde, "Microsoft.WindowsAPICodePack.Shell.dll"), True)
        ' Only the Shell file is missing beside the program.
        Dim chargeur = Function()
                           Dim f = Forms.Form2
                           ' Only the first check is marked present; the second keeps the value
                           ' Form2 starts with.
                           f.fichiers_système_verif1 = "1"
                           f.Lancement_infos.Enabled = False
                           f.Show()
                           Return f
                       End Function
        Try
            Dim refusé = chargeur()
            ' The queued No answers the restore prompt. Refusing disposes the loader without
            ' turning on the next timer.
            MessageBoxes.Answers.Enqueue(DialogResult.No)
            Raise(refusé, "Lancement_infos_Tick")
            Assert.True(refusé.IsDisposed)
            Assert.False(refusé.Chargement_paramètres_utilisateur.Enabled)

            ' A second loader is built the same way, but no answer is queued before its tick.
            Dim restauré = chargeur()
            Raise(restauré, "Lancement_infos_Tick")
            ' The restored file must match the backup byte for byte.
            Assert.Equal(File.ReadAllBytes(Path.Combine(sauvegarde, "Microsoft.WindowsAPICodePack.Shell.dll")), File.ReadAllBytes(shell))
            Assert.True(restauré.Chargement_paramètres_utilisateur.Enabled)
            restauré.Close()
        Finally
            ' Both copies are deleted first. Then Sauvegarde is checked before its parent, so
            ' Ressources can be found empty once Sauvegarde is gone. Either folder is removed only
            ' when it holds nothing else.
            File.Delete(shell)
            File.Delete(Path.Combine(sauvegarde, "Microsoft.WindowsAPICodePack.Shell.dll"))
            For Each d In {sauvegarde, Path.GetDirectoryName(sauvegarde)}
                If Not Directory.EnumerateFileSystemEntries(d).Any() Then Directory.Delete(d)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Weather_of_the_station_asked_fills_fenetre1_and_an_unknown_station_shows_unavailable()
        FreshProfile()
        Dim web = StartWeb()
        Dim f = Loader(False)
        f.Lancement_infos.Enabled = False
        f.Show()
        Try
            ' Each Lancement_musique tick turns on Chargement_application. Turning it straight
            ' back off keeps the next step from running before the assertions.
            Raise(f, "Lancement_musique_Tick")
            f.Chargement_application.Enabled = False
            Dim w = Forms.fenetre1
            Assert.Equal({"14°C", "12°C", "58%", "Ensoleillé"}, {w.Temperature_texte.Text, w.température_resentie_résultat.Text, w.humidité_resultat.Text, w.Conditions_actuelles.Text})
            Assert.Equal({"Averses", "9°C / 14°C", "7 mm"}, {w.texte_f1.Text, w.temp_f1.Text, w.precip_f1.Text})
            Assert.Equal({"1021 hPa", "20 km/h", "S", "07:39", "17°C", "7°C"}, {w.pression_resultat.Text, w.vent_vitesse_resultat.Text, w.vent_direction_resultat.Text, w.levée_texte.Text, w.température_haute.Text, w.température_basse.Text})

            ' FRXX9999 is a station code that the server's data does not hold. The tick then shows
            ' "Indisponible" and "ND" rather than leaving the old values.
            Settings.ZENRETIX_SM_Lien_Ville = Settings.ZENRETIX_SM_Lien_module_météo_HTML & "FRXX9999"
            Settings.ZENRETIX_SM_Lien_Ville_Xml = Settings.ZENRETIX_SM_Lien_module_météo_XML & "FRXX9999"
            Raise(f, "Lancement_musique_Tick")
            f.Chargement_application.Enabled = False
            Assert.Equal({"Indisponible", "ND", "ND"}, {w.Conditions_actuelles.Text, w.Temperature_texte.Text, w.température_basse.Text})

            ' The server does not answer: the start goes on, the weather unavailable.
            web.Stop()
            ' Clearing the text first proves that this tick wrote "Indisponible" again, rather
            ' than the value being left over from the earlier one.
            w.Conditions_actuelles.Text = ""
            Raise(f, "Lancement_musique_Tick")
            Assert.Equal("Indisponible", w.Conditions_actuelles.Text)
            ' Without a server the start still moves on to Chargement_application.
            Assert.True(f.Chargement_application.Enabled)
        Finally
            f.Close()
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub First_start_after_an_update_reads_the_preferences_of_settings_sms()
        FreshProfile()
        Dim web = StartWeb()
        MessageBoxes.Start()
        ' The user's settings.sms as the program's template (what Bienvenue and Updateform copy), in another city.
        Dim sms = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Sauvegarde", "settings.sms"))
        ' The template is changed to another city and its code, so the checks can tell the read
        ' values from the template's.
        File.WriteAllText(Path.Combine(AppDataBase(), "settings.sms"), sms.Replace("FRXX0016", "FRXX0052").Replace("Bordeaux", "Lille"))
        Dim f = Forms.Form2
        f.Lancement_infos.Enabled = False
        f.Show()
        Try
            Raise(f, "Chargement_paramètres_utilisateur_Tick")
            ' The tick turns on Lancement_musique; it is turned off again so only the settings
            ' read here are checked.
            f.Lancement_musique.Enabled = False
            Assert.Equal("Oui", Settings.ZENRETIX_SM_Présence_fichier_settings)
            Assert.Equal("Lille", Settings.ZENRETIX_SM_Nom_Ville)
            Assert.EndsWith("wc:FRXX0052", Settings.ZENRETIX_SM_Lien_Ville_Xml)
            ' Reading a full settings.sms shows no message box.
            Assert.Empty(MessageBoxes.Seen)

            ' A settings.sms of one line holds no preferences: those in place stay, and the start goes on.
            File.WriteAllLines(Path.Combine(AppDataBase(), "settings.sms"), {"2"})
            ' The second tick is raised only once BackgroundWorker_installation is no longer busy.
            Assert.True(PumpUntil(Function() Not f.BackgroundWorker_installation.IsBusy, 5000))
            Raise(f, "Chargement_paramètres_utilisateur_Tick")
            ' With one line there is nothing to read: the city and TabControl1_SelectedIndex keep
            ' the values already set.
            Assert.Equal({"Lille", "0"}, {Settings.ZENRETIX_SM_Nom_Ville, CStr(Settings.TabControl1_SelectedIndex)})
            Assert.True(f.Lancement_musique.Enabled)
            f.Lancement_musique.Enabled = False
        Finally
            f.Close()
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Licence_activation_asks_the_key_list_and_refuses_any_key_it_does_not_list()
        FreshProfile()
        Dim web = StartWeb()
        MessageBoxes.Start()
        Dim f = Forms.Licence
        f.Show()
        Try
            ' An empty key and a key of the expected shape are both refused when the key list does
            ' not hold them.
            For Each key In {"", "ABCD-EFGH-1234"}
                f.clé_produit.Text = key
                f.Button_activation.PerformClick()
                ' Last is used because each pass adds one more message to Seen.
                Assert.Contains("La clé produit saisie est invalide", MessageBoxes.Seen.Last())
            Next
            Assert.False(Settings.ZENRETIX_SM_Clé_activation)
            ' A refused key leaves no licence.smla behind, so the next start does not find an
            ' activated key.
            Assert.False(File.Exists(Path.Combine(AppDataBase(), "licence.smla")))
            Assert.True(f.Visible)
        Finally
            f.Close()
            web.Stop()
        End Try
    End Sub

End Class
