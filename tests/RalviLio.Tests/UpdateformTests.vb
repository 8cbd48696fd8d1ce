Imports System.Threading

''' <summary>
''' Each test drives the program's default Updateform through its real controls and starts from
''' FreshProfile, so settings and files from one test don't leak into the next. Parallelization is
''' disabled for the assembly, so the shared Forms, Settings and MessageBoxes state is used by one
''' test at a time.
''' </summary>
Public Class UpdateformTests

    ''' <summary>Clicks "Rechercher des mises à jour" and waits until the search has answered.</summary>
    Private Shared Function Rechercher(f As RalviLio.Updateform) As Boolean
        ' The check button is treated as disabled while a search runs, so the search counts as
        ' answered once the button is enabled again.
        f.check.PerformClick()
        ' PumpUntil keeps timers and web callbacks running while it waits, and returns False after
        ' ten seconds; every caller asserts on that result.
        Return PumpUntil(Function() f.check.Enabled, 10000)
    End Function

    ''' <summary>The stand-in with an update page saying 623, and the settings Form2 sets at start (622).</summary>
    Private Shared Function Serveur_avec_mise_à_jour() As WebStandIn.Server
        Dim web = StartWeb()
        ' The route answers only the update check page, with the body 623. Returning Nothing
        ' passes every other request on to the server's own answers.
        web.Routes.Add(Function(u, ip) If(u.AbsolutePath.EndsWith("/verification_maj.htm"), Text.Encoding.UTF8.GetBytes("623"), Nothing))
        ' The installed level is 622 and the page says 623, so the first search expects an update.
        ' Once the routes are cleared, the server's own page is expected to match 622, so no
        ' update is found.
        Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour = "622"
        ' This link name selects the folder the download is served from, as the file path in the
        ' download test shows.
        Settings.ZENRETIX_SM_Nom_Lien_Synchronisation = "synchronisation_versions6"
        Return web
    End Function

    <Fact>
    Public Sub Search_tells_a_newer_update_from_the_installed_level()
        FreshProfile()
        Dim web = Serveur_avec_mise_à_jour()
        Dim f = Forms.Updateform
        f.Show()
        Try
            Assert.True(Rechercher(f))
            Assert.Equal("Mise à jour disponible:", f.Résultat.Text)
            ' The expected title carries the 623 served by the route.
            Assert.Equal("Correctif KB60623", f.Liste_maj.Text)
            Assert.True(f.Téléchargement.Enabled)
            ' The stand-in's own page says the level Form2 sets.
            web.Routes.Clear()
            Assert.True(Rechercher(f))
            Assert.Equal("Aucune mise à jour disponible.", f.Résultat.Text)
            Assert.False(f.Téléchargement.Enabled)
            Assert.Equal("", f.Liste_maj.Text)
        Finally
            f.Close()
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Search_with_the_server_unreachable_shows_the_connection_error()
        FreshProfile()
        ' Starting and then stopping the server leaves the proxy pointing at a port nothing
        ' listens on, so the search cannot connect.
        StartWeb().Stop()
        Dim f = Forms.Updateform
        f.Show()
        Try
            Assert.True(Rechercher(f))
            ' Besides the label, the failed connection is expected to be recorded in a setting.
            Assert.True(Settings.ZENRETIX_Update_Connexion_défaillante)
            Assert.Equal("Connexion au serveur de mises à jour impossible.", f.Résultat.Text)
            Assert.False(f.Téléchargement.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Download_saves_the_update_where_the_setting_says_and_can_postpone_the_install()
        FreshProfile()
        MessageBoxes.Start()
        ' The first message box is answered No, which the test expects to postpone the install.
        ' Any later box gets its first button.
        MessageBoxes.Answers.Enqueue(DialogResult.No)
        Dim web = Serveur_avec_mise_à_jour()
        Dim f = Forms.Updateform
        ' A unique temporary name avoids clashes between runs, and the file is deleted in Finally.
        Dim fichier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".exe")
        f.Show()
        Try
            Assert.True(Rechercher(f))
            f.enregistrer.Text = fichier
            f.Téléchargement.PerformClick()
            Assert.True(PumpUntil(Function() f.Titre_maj.Text = "Installation reportée!", 10000))
            Assert.Equal(fichier, Settings.ZENRETIX_Update_Location_mise_à_jour)
            Dim servi = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www", "www.meteo-infos.example", "synchronisation_versions6", "mise_a_jour.exe")
            ' The saved file must match, byte for byte, the file the server serves from its www
            ' folder.
            Assert.Equal(File.ReadAllBytes(servi), File.ReadAllBytes(fichier))
            Assert.Contains(MessageBoxes.Seen, Function(s) s.StartsWith("Téléchargement terminé!"))
            Assert.True(Settings.ZENRETIX_Update_Mise_à_jour_prête_à_installer)
            Assert.Equal("Fermer", f.Cancel_Button.Text)
        Finally
            f.Close()
            web.Stop()
            File.Delete(fichier)
        End Try
    End Sub

    <Fact>
    Public Sub Cancel_stops_a_running_download_then_closes_the_window()
        FreshProfile()
        MessageBoxes.Start()
        Dim web = Serveur_avec_mise_à_jour()
        Dim libre As New ManualResetEvent(False)
        ' The download request blocks inside the server until libre is set, so the download is
        ' still running when Cancel is clicked.
        web.Routes.Add(Function(u, ip)
                           If u.AbsolutePath.EndsWith("/mise_a_jour.exe") Then libre.WaitOne()
                           Return Nothing
                       End Function)
        Dim f = Forms.Updateform
        Dim fichier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".exe")
        ' An update downloaded before, whose install is postponed to the close.
        Settings.ZENRETIX_Update_Location_mise_à_jour = "ancienne_mise_a_jour.exe"
        f.Show()
        Try
            Assert.True(Rechercher(f))
            f.enregistrer.Text = fichier
            f.Téléchargement.PerformClick()
            ' The pause lets the download start and reach the blocked request before Cancel is
            ' clicked.
            Pump(300)
            f.Cancel_Button.PerformClick()
            Assert.True(PumpUntil(Function() f.Label3.Text = "Téléchargement annulé!", 10000))
            Assert.Equal("Une mise à jour est disponible!", f.Titre_maj.Text)
            ' Cancelling is expected to report only in the labels, with no message box.
            Assert.Empty(MessageBoxes.Seen)
            Assert.False(File.Exists(fichier))
            Assert.Equal("ancienne_mise_a_jour.exe", Settings.ZENRETIX_Update_Location_mise_à_jour)
            ' The first click only stopped the download. A second click, with nothing running,
            ' closes and disposes the window.
            f.Cancel_Button.PerformClick()
            Assert.True(f.IsDisposed)
        Finally
            ' Setting libre here releases the blocked server request even when an assertion fails.
            libre.Set()
            f.Close()
            web.Stop()
            File.Delete(fichier)
        End Try
    End Sub

    <Fact>
    Public Sub Support_menus_open_the_help_and_ask_for_registration_before_a_bug_report()
        FreshProfile()
        MessageBoxes.Start()
        ' No answers the registration box shown by the bug report menu.
        MessageBoxes.Answers.Enqueue(DialogResult.No)
        Dim f = Forms.Updateform
        f.Show()
        Try
            f.AideToolStripMenuItem1.PerformClick()
            Assert.True(Forms.Aide.Visible)
            f.ReporterUnBugToolStripMenuItem1.PerformClick()
            Assert.Contains(MessageBoxes.Seen, Function(s) s.StartsWith("Inscription à ZENRETIX Total Care nécessaire"))
            f.VisitezNotreSiteInternetToolStripMenuItem.PerformClick()
            Assert.True(Forms.Navigateur.Visible)
            f.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.PerformClick()
            ' The comment window is expected to name the program it was opened from.
            Assert.Equal("ZENRETIX Update", Forms.Commentaires_client.nomprog.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class
