Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Media

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ' Variables, constantes, tableaux
    Public SkyCode1 As Integer = 0
    Dim skycode_form2 As String = 0
    ''' <summary>
    ''' Read once when the form is built; later changes to the saved setting are not seen here.
    ''' </summary>
    Public Ville_ID As String = My.Settings.ZENRETIX_SM_Ville_ID

    ' Icônes
    Dim B1Icon As Icon = My.Resources.Thumbnail_maps ' Bouton Cartes
    Dim B2Icon As Icon = My.Resources.Thumbnail_storm ' Bouton TEMPETE
    Dim B3Icon As Icon = My.Resources.Thumbnail_navigator ' Bouton Navigateur
    Dim B4Icon As Icon = My.Resources.Thumbnail_rr ' Bouton Observations

    ' Variables de retour (Affichage) (Taille)
    Dim affichage As String = 0
    Dim taille As String = 0

    ''' <summary>
    ''' Only builds the designer controls; every setting-dependent state is applied later, in
    ''' fenetre1_Load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Ouverture et fermeture de la fenêtre"

    ''' <summary>
    ''' Applies saved preferences to the controls first. It then chooses between offline and online
    ''' start-up, and only after that starts the timers and the background download, so they find
    ''' the form already configured.
    ''' </summary>
    Private Sub fenetre1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GC.Collect()
        ' When the assembly Title is empty, the assembly name stands in with its last dot-suffix
        ' stripped, so a name such as Meteo.Client would give Meteo.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Préférences de l'utilisateur (celles qu'Options applique en direct)
        TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
        ' Interval is set before Enabled so the auto-refresh timer starts with the saved period
        ' rather than the designer value.
        temps_début_actualisation.Interval = My.Settings.Interval_Timer
        temps_début_actualisation.Enabled = My.Settings.Timer2_Enabled
        ' The two saved map choices are written into Choix_carte1 and Choix_carte2 before the two
        ' Comparaison_cartes_NAVIG calls run; nothing here runs when comparison is off.
        If My.Settings.ZENRETIX_SM_Comparaison_cartes = True Then
            Choix_carte1.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1
            Choix_carte2.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2
            Comparaison_cartes_NAVIG1()
            Comparaison_cartes_NAVIG2()
        End If
        ' The 2D and 3D menu items are always set as opposites, as the two click handlers further
        ' down also do.
        IcônesMétéoEn3DToolStripMenuItem.Checked = My.Settings.ZENRETIX_SM_Icônes_météo_3D
        IcônesMétéoSimplesEn2DToolStripMenuItem.Checked = Not My.Settings.ZENRETIX_SM_Icônes_météo_3D
        ' With the clock off, the tick timer is stopped and the label keeps today's date, set once
        ' and never refreshed.
        If My.Settings.ZENRETIX_SM_Afficher_heure = True Then
            temps_affichage_heure.Start()
        Else
            temps_affichage_heure.Stop()
            heure.Text = Today
        End If
        heure.Visible = My.Settings.ZENRETIX_SM_heure_Visible
        heure_picture.Visible = My.Settings.ZENRETIX_SM_heure_picture_Visible
        ' The menu check mirrors the label's visibility, and HorlogeToolStripMenuItem1_Click later
        ' copies that check back into both visibility settings.
        HorlogeToolStripMenuItem1.Checked = heure.Visible
        ToolStrip1.Visible = My.Settings.ToolStrip1_Visible
        BarreDoutilsToolStripMenuItem1.Checked = My.Settings.ToolStrip1_Visible
        InformationsDaffichageTemporaireToolStripMenuItem.Checked = My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles
        ' These labels change only when the setting is True; otherwise they keep their designer
        ' text.
        If My.Settings.ZENRETIX_Total_Care_Inscription = True Then LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
        DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = My.Settings.ZENRETIX_Total_Care_Inscription
        If My.Settings.ZENRETIX_SM_Commentaire_effectué = True Then LinkLabel3.Text = "Consulter l'aide..."
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then Theme_accueil.Image = My.Resources.Theme_accueil_normal
        ' The three testing controls appear only when the stored licence text equals this literal
        ' exactly.
        If My.Settings.ZENRETIX_SM_Licence_utilisation = "JSM6FORTESTINGPURPOSEONLY" Then
            Testing_infos.Visible = True
            Testing_infos2.Visible = True
            PictureBox_testing.Visible = True
        End If

        'Zone de notification
        NotifyIcon1.ContextMenuStrip = ContextMenu1

        'Ce que le chargement (Form2) laisse à la fenêtre: la direction du vent, l'icône des cartes et,
        'sans connexion, le mode hors-ligne; en ligne, les actualités, le "saviez-vous" et le dernier
        'avis d'alerte de l'accueil sont téléchargés comme au retour en ligne
        Exécuter_module_météo_direction_vent()
        Icônes_météo_cartes()
        ' Exactly one branch runs: offline start-up through Mode_HL, or the download of the home
        ' page texts.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then
            Mode_HL()
        Else
            Téléchargement_textes_accueil()
        End If

        ' The licence check and the memory-collection timers run for the whole session from here.
        Vérification_licence_produit.Start()
        Ramasse_miettes.Start()
        ' Started only on first launch; its tick clears the flag, so the tour is shown a single
        ' time.
        If My.Settings.ZENRETIX_SM_Introduction_Tour_First_Start = True Then Introduction_Tour_Start.Start()
        ' Started last so the download begins only after the form is set up. RunWorkerAsync throws
        ' InvalidOperationException if the worker is still busy.
        BW_Actualisation_météo_ville.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' On closing, the steps run in order: confirmation, logoff sound, marking a clean stop,
    ''' writing settings.sms, then launching any pending update. Cancelling skips all of them.
    ''' </summary>
    Private Sub fenetre1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Confirmation, sauf lors d'un redémarrage demandé par l'application
        If My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True Then
            ' The flag is consumed here, so only the close that set it skips the question; the
            ' next close asks again.
            My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = False
        ElseIf MsgBox("Souhaitez-vous réellement quitter ZENRETIX Surveillance météorologique?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Quitter l'application") = MsgBoxResult.No Then
            ' Keeps the window open, and Exit Sub skips the sound, the save and the update launch.
            e.Cancel = True
            Exit Sub
        End If

        'Musique d'arrêt
        If My.Settings.ZENRETIX_SM_Autorisation_audio_play = True Then
            ' Separate If tests, but the four texts differ, so at most one sound plays; an
            ' unrecognised value plays none. Background mode lets closing go on without waiting
            ' for the sound.
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt par défaut (Versions 4/5)" Then My.Computer.Audio.Play(My.Resources.Logoff2, AudioPlayMode.Background)
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt musical (Version 3)" Then My.Computer.Audio.Play(My.Resources.logoff, AudioPlayMode.Background)
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt Cloud" Then My.Computer.Audio.Play(My.Resources.Logoff_vocal, AudioPlayMode.Background)
            If My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt futuriste" Then My.Computer.Audio.Play(My.Resources.Logoff_cloud, AudioPlayMode.Background)
        End If

        'Arrêt correct
        My.Settings.ZENRETIX_SM_Date_dernier_arrêt = Today
        My.Settings.ZENRETIX_SM_Heure_dernier_arrêt = TimeOfDay
        ' Saving False marks this stop as clean, so the next start's Vérification_arrêt_incorrect
        ' tick shows no warning.
        My.Settings.ZENRETIX_SM_Arrêt_incorrect = False
        My.Settings.Save()

        'Sauvegarde des préférences dans settings.sms (à partir du modèle s'il manque)
        Dim settingsfilepath As String = GetAppData() & "\settings.sms"
        Try
            ' The template is copied only when the file is missing, so an existing file keeps the
            ' values of any elements not listed below.
            If Not IO.File.Exists(settingsfilepath) Then IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\settings.sms", settingsfilepath)
            Dim xmlDoc As New Xml.XmlDocument
            xmlDoc.Load(settingsfilepath)
            For Each xmlElem As Xml.XmlElement In xmlDoc.DocumentElement.SelectNodes("*/*")
                If xmlElem.Name = "Tabcontrol" Then xmlElem.InnerText = My.Settings.TabControl1_SelectedIndex
                If xmlElem.Name = "Interval_Timer" Then xmlElem.InnerText = My.Settings.Interval_Timer
                If xmlElem.Name = "Autorisation_audio_play" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_audio_play
                If xmlElem.Name = "Autorisation_notification_reactualisation" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation
                If xmlElem.Name = "Utilisation_de_SmartNavigator" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator
                If xmlElem.Name = "Autorisation_affichage_infosbulles" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles
                If xmlElem.Name = "Gestion_arrêts_non_planifiés" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés
                If xmlElem.Name = "SmartBoost_Activation" Then xmlElem.InnerText = My.Settings.ZENRETIX_SmartBoost_Activation
                If xmlElem.Name = "Afficher_heure" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Afficher_heure
                If xmlElem.Name = "Afficher_date" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Afficher_date
                If xmlElem.Name = "Autorisation_sirène_alerte" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte
                If xmlElem.Name = "Autorisation_animation_alerte" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_animation_alerte
                If xmlElem.Name = "Location_mise_à_jour" Then xmlElem.InnerText = My.Settings.ZENRETIX_Update_Location_mise_à_jour
                If xmlElem.Name = "Comparaison_cartes" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Comparaison_cartes
                If xmlElem.Name = "Comparaison_choix_cartes1" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1
                If xmlElem.Name = "Comparaison_choix_cartes2" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2
                If xmlElem.Name = "Autorisation_actualisation_météo_ville" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville
                If xmlElem.Name = "Sauvegarde_automatique" Then xmlElem.InnerText = My.Settings.ZENRETIX_RR_Sauvegarde_automatique
                If xmlElem.Name = "Delai_sauvegarde_auto" Then xmlElem.InnerText = My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto
                If xmlElem.Name = "lancement_bd_ouvrir" Then xmlElem.InnerText = My.Settings.ZENRETIX_RR_lancement_bd_ouvrir
                If xmlElem.Name = "Lien_Ville" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Lien_Ville
                If xmlElem.Name = "Lien_Ville_xml" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Lien_Ville_Xml
                If xmlElem.Name = "Nom_Ville" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Nom_Ville
                If xmlElem.Name = "logon" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_choix_logon
                If xmlElem.Name = "logoff" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_choix_logoff
                If xmlElem.Name = "theme" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_choix_theme
                If xmlElem.Name = "ZENRETIX_SmartNavigator_Application_thèmes" Then xmlElem.InnerText = My.Settings.ZENRETIX_SmartNavigator_Application_thèmes
                If xmlElem.Name = "son_météo_ville" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Autorisation_son_météo_ville
                If xmlElem.Name = "icônes_3D" Then xmlElem.InnerText = My.Settings.ZENRETIX_SM_Icônes_météo_3D
                If xmlElem.Name = "Ecriture_intuitive" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive
                If xmlElem.Name = "Inscription" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Inscription
                If xmlElem.Name = "Enregistrement_mail" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
                If xmlElem.Name = "Enregistrement_nom" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Enregistrement_nom
                If xmlElem.Name = "Enregistrement_prénom" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom
                If xmlElem.Name = "Optique_utilisation" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Optique_utilisation
                If xmlElem.Name = "Version_Windows" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Version_windows
                If xmlElem.Name = "Autorisation_e_mailling" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling
                If xmlElem.Name = "Connu_de" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Connu_de
                If xmlElem.Name = "Connu_de_précisément" Then xmlElem.InnerText = My.Settings.ZENRETIX_Total_Care_Connu_de_précisément
            Next xmlElem
            ' Saved once after the loop. Any exception from the copy, the load or the save ends
            ' this block without a message, and closing goes on.
            xmlDoc.Save(settingsfilepath)
        Catch ex As Exception
        End Try

        'Installation de la mise à jour reportée à la fermeture
        If My.Settings.ZENRETIX_Update_Mise_à_jour_prête_à_installer = True Then
            ' The flag is cleared and saved before Process.Start, so a launch that fails is not
            ' tried again on every later close.
            My.Settings.ZENRETIX_Update_Mise_à_jour_prête_à_installer = False
            My.Settings.Save()
            Try
                ' Starts whatever path the update setting holds; a launch failure is ignored.
                System.Diagnostics.Process.Start(My.Settings.ZENRETIX_Update_Location_mise_à_jour)
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub QuitterToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles QuitterToolStripMenuItem1.Click
        ' Application.Exit raises FormClosing on open forms, so the confirmation and the save
        ' above still run.
        Application.Exit()
    End Sub

#End Region

#Region "Minuteries"

    'Arrêts non planifiés: au démarrage (une fois la fenêtre affichée), compte rendu de la session
    'précédente restée ouverte, puis session marquée "en cours" jusqu'à sa fermeture normale
    Private Sub Vérification_arrêt_incorrect_Tick(sender As System.Object, e As System.EventArgs) Handles Vérification_arrêt_incorrect.Tick
        ' The timer keeps ticking until the form is visible, so the warning never appears behind
        ' an unshown window.
        If Visible = False Then Exit Sub
        ' Stopped so the check runs once per session.
        Vérification_arrêt_incorrect.Stop()
        ' The warning needs both conditions: the previous session ended with the flag still True,
        ' and the feature is enabled.
        If My.Settings.ZENRETIX_SM_Arrêt_incorrect = True And My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = True Then
            MsgBox("ZENRETIX Surveillance météorologique ne s'est pas fermé correctement lors de sa dernière utilisation (dernière activité le " & My.Settings.ZENRETIX_SM_Date_dernier_arrêt_incorrect & " à " & My.Settings.ZENRETIX_SM_Heure_dernier_arrêt_incorrect & ")." & vbCrLf & vbCrLf & "Vos préférences ont été conservées.", MsgBoxStyle.Exclamation, "Arrêt non planifié de l'application")
        End If
        ' Marks the current session as running. Only a normal FormClosing resets it, so a crash
        ' leaves it True for the next start. If a session dies after its last
        ' Gestion_arrêt_incorrect tick, the next start shows the date and time that tick wrote.
        My.Settings.ZENRETIX_SM_Arrêt_incorrect = True
        My.Settings.Save()
    End Sub

    'Dernière activité de la session en cours (lue au démarrage suivant après un arrêt non planifié)
    Private Sub Gestion_arrêt_incorrect_Tick(sender As System.Object, e As System.EventArgs) Handles Gestion_arrêt_incorrect.Tick
        ' Skipped while the start-up check is pending, so the previous session's last-activity
        ' time is not overwritten before Vérification_arrêt_incorrect_Tick has shown it.
        If Visible = False Or Vérification_arrêt_incorrect.Enabled = True Then Exit Sub
        My.Settings.ZENRETIX_SM_Date_dernier_arrêt_incorrect = Today
        My.Settings.ZENRETIX_SM_Heure_dernier_arrêt_incorrect = TimeOfDay
        My.Settings.Save()
    End Sub

    'Clé produit refusée ou modifiée sans activation pendant la session: l'application se verrouille
    Private Sub Vérification_licence_produit_Tick(sender As System.Object, e As System.EventArgs) Handles Vérification_licence_produit.Tick
        ' Either flag locks the application; the Licence text below depends on which one is set.
        If My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = True Or My.Settings.ZENRETIX_SM_Clé_produit_fausse = True Then
            ' Stopped first so the Licence form is opened only once.
            Vérification_licence_produit.Stop()
            Licence.Show()
            If My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = True Then
                Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée en raison de l'absence d'activation de votre nouvelle clé produit suite à sa modification. Vous devez activer cette nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
            Else
                Licence.explications.Text = "L'application ZENRETIX Surveillance météorologique à été verrouillée. Après vérification, la clé produit qui est utilisée est invalide. Vous devez impérativement activer une nouvelle clé produit afin de déverrouiller ZENRETIX Surveillance météorologique. À défaut, l'application restera bloquer et inutilisable." + vbNewLine + vbNewLine + "Si vous n'avez pas de clé de produit, veuillez vous en procurer une ici:"
            End If
            ' Activation is forced for the next run and the key is marked not activated. Setting
            ' Redémarrage_sans_confirmation_de_sortie lets the Me.Close below pass FormClosing
            ' without the quit question.
            My.Settings.ZENRETIX_SM_Activation_obligatoire = True
            My.Settings.ZENRETIX_SM_Activation_obligatoire_control = True
            My.Settings.ZENRETIX_SM_Clé_activation = False
            My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True
            My.Settings.Save()
            ' Goes through fenetre1_FormClosing, which resets the restart flag, plays the logoff
            ' sound and writes the settings.
            Me.Close()
        End If
    End Sub

    Private Sub Introduction_Tour_Start_Tick(sender As System.Object, e As System.EventArgs) Handles Introduction_Tour_Start.Tick
        ' One-shot timer: the tour opens once, after the delay.
        Introduction_Tour_Start.Stop()
        ' The flag is cleared and saved before the tour opens, so the tour does not return on the
        ' next start even if it is closed early.
        My.Settings.ZENRETIX_SM_Introduction_Tour_First_Start = False
        My.Settings.Save()
        Introduction_Tour.Show()
    End Sub

    Private Sub Ramasse_miettes_Tick(sender As System.Object, e As System.EventArgs) Handles Ramasse_miettes.Tick
        ' Runs a full garbage collection at the timer's interval for the whole session.
        GC.Collect()
    End Sub

    Private Sub Son_météo_Tick(sender As System.Object, e As System.EventArgs) Handles Son_météo.Tick
        ' One-shot: each start of Son_météo gives at most one notification sound, and only when
        ' the setting allows it.
        Son_météo.Stop()
        If My.Settings.ZENRETIX_SM_Autorisation_son_météo_ville = True Then My.Computer.Audio.Play(My.Resources.Notify_maj_module_météo, AudioPlayMode.Background)
    End Sub

    Private Sub temps_affichage_heure_Tick(sender As System.Object, e As System.EventArgs) Handles temps_affichage_heure.Tick
        ' TimeOfDay carries only the current time, so the label shows no date while the clock
        ' runs.
        heure.Text = TimeOfDay
    End Sub

    Private Sub HeureUTCetlocale_Tick(sender As System.Object, e As System.EventArgs) Handles HeureUTCetlocale.Tick
        ' UTC is shown as two-digit day, month and year with 24-hour time and no seconds; the
        ' local label shows only the time.
        heure_UTC.Text = Format(Date.UtcNow, "dd/MM/yy HH:mm")
        heure_locale.Text = TimeOfDay
    End Sub

    'Réactualisation automatique, puis retrait de l'avis de mise à jour au bout de 10 secondes
    Private Sub temps_début_actualisation_Tick(sender As System.Object, e As System.EventArgs) Handles temps_début_actualisation.Tick
        ' Refresh first, then swap the banner: a visible manual-refresh notice is replaced by the
        ' automatic one. If no manual notice is shown, no banner appears.
        Reactualisation()
        If miseajour_manuel.Visible = True Then
            miseajour_manuel.Visible = False
            texte_reactualisation_manuel.Text = ""
            texte_reactualisation_automatique.Text = "Les données ont été mises à jour automatiquement..."
            miseajour_auto.Visible = True
        End If
    End Sub

    Private Sub temps_fin_actualisation_Tick(sender As System.Object, e As System.EventArgs) Handles temps_fin_actualisation.Tick
        ' One-shot: hides both banners and clears both texts, whichever one was shown.
        temps_fin_actualisation.Stop()
        miseajour_manuel.Visible = False
        miseajour_auto.Visible = False
        texte_reactualisation_manuel.Text = ""
        texte_reactualisation_automatique.Text = ""
    End Sub

    'Infos-bulles: au démarrage (si l'utilisateur les affiche au démarrage, sinon l'état seul), puis l'état
    'toutes les 5 minutes et un rappel toutes les 30 minutes
    Private Sub temps_affichage_infobulle_Tick(sender As System.Object, e As System.EventArgs) Handles temps_affichage_infobulle.Tick
        ' One-shot start-up display: the full tooltips if the user allows them at start-up,
        ' otherwise only the status. It then starts the periodic status timer.
        temps_affichage_infobulle.Stop()
        If My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = True Then
            infobulles_clic()
        Else
            infobulle_maj_statut()
        End If
        temps_maj_infobulle_statut.Start()
    End Sub

    Private Sub temps_affichage_infobulle_rappel_Tick(sender As System.Object, e As System.EventArgs) Handles temps_affichage_infobulle_rappel.Tick
        ' Reminder: shows the full tooltips every time, regardless of the start-up setting.
        infobulles_clic()
    End Sub

    ''' <summary>
    ''' Shared by the periodic status timer and the temps_maj_infobulle_statut_maj timer.
    ''' </summary>
    Private Sub temps_maj_infobulle_statut_Tick(sender As System.Object, e As System.EventArgs) Handles temps_maj_infobulle_statut.Tick, temps_maj_infobulle_statut_maj.Tick
        ' Only the _maj timer is stopped, which makes it one-shot, while
        ' temps_maj_infobulle_statut keeps repeating.
        temps_maj_infobulle_statut_maj.Stop()
        infobulle_maj_statut()
    End Sub

    'Alerte en cours: clignotement du bouton et sirène pendant une minute
    Private Sub ToolStripButton_alerte_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripButton_alerte.TextChanged
        ' An alert is active only when the text equals this literal exactly. Blinking and siren
        ' each depend on their own setting, but the global timer always starts so that both end
        ' after its interval.
        If ToolStripButton_alerte.Text = "Alerte en cours..." Then
            If My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = True Then Timer1_alerte.Start()
            If My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = True Then Timer2_alerte.Start()
            Timer3_alerte_global.Start()
        Else
            ' Any other text ends the alert by calling the global tick directly. Stopping timers
            ' that never started has no effect.
            Timer3_alerte_global_Tick(sender, e)
        End If
    End Sub

    Private Sub Timer1_alerte_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1_alerte.Tick
        ' Each tick swaps red and black, so the blink period is twice the timer interval.
        If ToolStripButton_alerte.ForeColor = Color.Red Then
            ToolStripButton_alerte.ForeColor = Color.Black
        Else
            ToolStripButton_alerte.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer2_alerte_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2_alerte.Tick
        ' One-shot delay before the siren loop starts.
        Timer2_alerte.Stop()
        ' BackgroundLoop repeats the siren until My.Computer.Audio.Stop in
        ' Timer3_alerte_global_Tick.
        My.Computer.Audio.Play(My.Resources.Alerte_sirène, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Timer3_alerte_global_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3_alerte_global.Tick
        Timer1_alerte.Stop()
        Timer2_alerte.Stop()
        Timer3_alerte_global.Stop()
        ' Also stops any other sound then playing through My.Computer.Audio.
        My.Computer.Audio.Stop()
        ' Reset so that a blink ending on red does not leave the button red.
        ToolStripButton_alerte.ForeColor = Color.Black
    End Sub

    'Téléchargement de la page de la ville en arrière-plan
    Private Sub BW_Actualisation_météo_ville_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW_Actualisation_météo_ville.DoWork
        ' Runs on a worker thread, so anything it does with controls has to go back to the UI
        ' thread.
        Téléchagement_de_la_page_internet()
    End Sub

#End Region

#Region "Réactualisation et mode en ligne"

    ''' <summary>
    ''' The menu item and the toolbar button share this refresh.
    ''' </summary>
    Private Sub RéactualiserLesDonnéesTéléchargéesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Click, ToolStripButton_Réactualiserlesdonnéestéléchargées.Click
        Reactualisation()
    End Sub

    Private Sub PasserEnModeEnLigneToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasserEnModeEnLigneToolStripMenuItem.Click, bouton_passage_en_ligne.Click
        Retour_en_ligne()
    End Sub

#End Region

#Region "Accueil"

    Private Sub IcônesMétéoSimplesEn2DToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IcônesMétéoSimplesEn2DToolStripMenuItem.Click
        ' Updates both checks and the saved setting before Module_météo redraws, so the redraw
        ' reads the new icon style.
        IcônesMétéoEn3DToolStripMenuItem.Checked = False
        IcônesMétéoSimplesEn2DToolStripMenuItem.Checked = True
        My.Settings.ZENRETIX_SM_Icônes_météo_3D = False
        My.Settings.Save()
        Module_météo()
    End Sub

    Private Sub IcônesMétéoEn3DToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IcônesMétéoEn3DToolStripMenuItem.Click
        IcônesMétéoEn3DToolStripMenuItem.Checked = True
        IcônesMétéoSimplesEn2DToolStripMenuItem.Checked = False
        My.Settings.ZENRETIX_SM_Icônes_météo_3D = True
        My.Settings.Save()
        Module_météo()
    End Sub

    'Ouvre une page dans ZENRETIX SmartNavigator ou dans le navigateur par défaut
    Private Sub Ouverture_lien(ByVal lien As String)
        ' The setting is read at each call, so a change in Options applies to the next link
        ' opened.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate(lien)
        Else
            ' The external case passes an empty second argument to Lancement_programme.
            Lancement_programme(lien, "")
        End If
    End Sub

    Private Sub VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Click
        Ouverture_lien(My.Settings.ZENRETIX_SM_Lien_Ville)
    End Sub

    Private Sub SuggérerLajoutDuneVilleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SuggérerLajoutDuneVilleToolStripMenuItem.Click
        Suggestions_villes.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' LienWebValide fills lien by reference; when it returns False the handler stops and
        ' nothing opens.
        Dim lien As Uri = Nothing
        ' The link page is downloaded again on every click, and its content is what LienWebValide
        ' checks.
        If Not LienWebValide(GetHTMLPage("http://www.meteo-editions.example/commons_allversions/actualites/liens_actualites_meteo.htm"), lien) Then Return
        Ouverture_lien("http://www.facebook.com/sharer.php?u=" & lien.AbsoluteUri)
    End Sub

    Private Sub EnvoyerLarticleParMailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnvoyerLarticleParMailToolStripMenuItem.Click
        Dim lien As Uri = Nothing
        If Not LienWebValide(GetHTMLPage("http://www.meteo-editions.example/commons_allversions/actualites/liens_actualites_meteo.htm"), lien) Then Return
        ' EscapeDataString encodes spaces, accents and the CR-LF pair, so the mail body keeps the
        ' article text, a blank line, then the link.
        Lancement_programme("mailto:?subject=" & Uri.EscapeDataString("Actualité météorologique") & "&body=" & Uri.EscapeDataString(Actualites.Text & vbCrLf & vbCrLf & lien.AbsoluteUri), "")
    End Sub

    Private Sub PartagerCetteAlerteSurFacebookToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PartagerCetteAlerteSurFacebookToolStripMenuItem.Click
        Ouverture_lien("http://www.facebook.com/sharer.php?u=http://www.meteo-editeur.example/commons_allversions/infos_bulles/historique_alertes_meteo.htm")
    End Sub

    Private Sub EnvoyerCetteAlerteParMailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnvoyerCetteAlerteParMailToolStripMenuItem.Click
        ' The whole mailto address comes from Mail_alerte and is passed on unchanged.
        Lancement_programme(Mail_alerte(), "")
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Ouverture_lien("http://www.facebook.com/sharer.php?u=http://www.jalredex.fr/commons_allversions/infos_bulles/alertes_meteo.htm")
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ' The body is the current text of text_alerte_en_cours, escaped the same way as the
        ' article mail.
        Lancement_programme("mailto:?subject=" & Uri.EscapeDataString("Alerte météorologique en cours") & "&body=" & Uri.EscapeDataString(text_alerte_en_cours.Text), "")
    End Sub

    'Détails de l'alerte en cours
    Private Sub Link_alerte_LinkClicked(sender As System.Object, e As System.EventArgs) Handles Link_alerte.LinkClicked, EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Click, EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Click, ToolStripButton_alerte.Click
        ' Four controls share this handler, so each of them opens the same alert details form.
        Infos_alerte.Show()
    End Sub

    Private Sub TestAlerteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TestAlerteToolStripMenuItem.Click
        ' The alert panel is filled first, because setting the button text next raises
        ' TextChanged, which starts the blinking and the siren.
        Affichage_alerte_en_cours()
        ToolStripButton_alerte.Text = "Alerte en cours..."
    End Sub

    Private Sub HorlogeToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HorlogeToolStripMenuItem1.Click
        ' Both controls and both saved settings take the menu item's Checked state, which
        ' fenetre1_Load reads back at the next start.
        heure.Visible = HorlogeToolStripMenuItem1.Checked
        heure_picture.Visible = HorlogeToolStripMenuItem1.Checked
        My.Settings.ZENRETIX_SM_heure_Visible = heure.Visible
        My.Settings.ZENRETIX_SM_heure_picture_Visible = heure_picture.Visible
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the control, and MouseLeave puts the normal
    ''' image back.
    ''' </summary>
    Private Sub Image_actualisation_ville_module_météo_hover(sender As Object, e As System.EventArgs) Handles Image_actualisation_ville_module_météo.MouseHover
        Image_actualisation_ville_module_météo.Image = My.Resources.actualisation_hover
    End Sub
    Private Sub Image_actualisation_ville_module_météo_leave(sender As Object, e As System.EventArgs) Handles Image_actualisation_ville_module_météo.MouseLeave
        Image_actualisation_ville_module_météo.Image = My.Resources.actualisation_leave
    End Sub

    Private Sub rosée_texte_hover(sender As Object, e As System.EventArgs) Handles rosée_texte.MouseHover
        ' The dark hover colour is swapped back to the blue link colour when the pointer leaves.
        rosée_texte.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub rosée_texte_leave(sender As Object, e As System.EventArgs) Handles rosée_texte.MouseLeave
        rosée_texte.ForeColor = Color.FromArgb(0, 102, 204)
    End Sub

    Private Sub Switch_home_hover(sender As Object, e As System.EventArgs) Handles Switch_home.MouseHover
        ' Same hover and leave image swap as the refresh icon, one pair of handlers for each
        ' switcher.
        Switch_home.Image = My.Resources.switcher_home_hover
    End Sub
    Private Sub Switch_home_leave(sender As Object, e As System.EventArgs) Handles Switch_home.MouseLeave
        Switch_home.Image = My.Resources.switcher_home
    End Sub

    Private Sub Switch_cartes_hover(sender As Object, e As System.EventArgs) Handles Switch_cartes.MouseHover
        Switch_cartes.Image = My.Resources.switcher_cartes_hover
    End Sub
    Private Sub Switch_cartes_leave(sender As Object, e As System.EventArgs) Handles Switch_cartes.MouseLeave
        Switch_cartes.Image = My.Resources.switcher_cartes
    End Sub

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only on an explicit Dispose; the finalizer path leaves managed components alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still released even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
