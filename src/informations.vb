' Runs three maintenance tools from a Windows Forms window: resetting the app's preferences,
' deleting files it generates, and restoring two template documents from a backup folder. Each
' tool follows the same path: its button shows a progress picture and label, then enables a timer,
' and the timer's first tick switches itself off, asks for confirmation with a modal message box
' and does the work. On success the picture switches to a success image and the button is
' disabled. All three tools share state through My.Settings, and the reset also writes into the
' Options and fenetre1 forms.
Imports System.IO

Partial Public Class informations
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' These four members form the preferences-reset tool: the label and picture report the
    ''' outcome, Button2 starts it, and the Restauration_paramètres timer does the work on its tick.
    ''' </summary>
    Friend WithEvents résultat_restauration As System.Windows.Forms.Label
    Friend WithEvents initialisation2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Restauration_paramètres As System.Windows.Forms.Timer
    ''' <summary>
    ''' These four members form the file-deletion tool, wired the same way through Button3 and
    ''' ZENRETIX_FilesCleaner_timer.
    ''' </summary>
    Friend WithEvents résultat_suppression As System.Windows.Forms.Label
    Friend WithEvents initialisation3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ZENRETIX_FilesCleaner_timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' These four members form the template-restore tool, wired the same way through Button4 and
    ''' ZENRETIX_FilesRestor_timer.
    ''' </summary>
    Friend WithEvents résultat_restor As System.Windows.Forms.Label
    Friend WithEvents initialisation4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ZENRETIX_FilesRestor_timer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Resets every preference to a fixed default. The defaults are first written into the Options
    ''' form's controls and then copied from those controls into My.Settings, so both stay in step.
    ''' </summary>
    Private Sub Restauration_paramètres_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Restauration_paramètres.Tick
        ' Switched off before the modal message box, because a message box keeps pumping messages
        ' and an enabled timer could tick again and run this method a second time.
        Restauration_paramètres.Enabled = False
        ' Cleared and saved before the confirmation, so this value is reset even when the user
        ' answers No.
        My.Settings.ZENRETIX_SM_Affichage_nouveauté = ""
        My.Settings.Save()
        Dim résultat As MsgBoxResult = MsgBox("La restauration des paramétres annulera toutes vos préférences et rétablira ceux d'origine." & vbNewLine & "Note: L'exécution de ce processus n'aura aucune incidence sur votre inscription à ZENRETIX Total Care." & vbNewLine & vbNewLine & "Souhaitez-vous réellement rétablir les paramétres d'origine de l'application?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Avertissement avant restauration des paramétres d'origine")
        If résultat = vbYes Then
            Options.theme_graphique.Text = "Thème Cloud (Version 6)"
            Options.musique_arrêt.Text = "Arrêt Cloud"
            Options.musique_démarrage.Text = "Démarrage Cloud"
            Options.choix_accueil.Text = "Bulletin de vigilance"
            ' The number is turned into the text "15". Further down it is read back with CInt and
            ' multiplied by 60000, which gives 900000 ms, or 15 minutes.
            Options.choix_delais_reactualisation.Text = 15
            Options.automatique.Checked = True
            Options.musique.Checked = True
            Options.notify.Checked = True
            Options.smartnavigator_par_défaut.Checked = True
            ' These two settings have no control on the Options form, so they are set directly.
            My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication = True
            My.Settings.ZENRETIX_SM_Explication_infobulles = True
            Options.infosbulles_checkbox.Checked = True
            Options.intuitive_ZENRETIX_Total_Care.Checked = True
            Options.application_thèmes_smartnavigator.Checked = False
            Options.gestion_arrêts_non_planifiés.Checked = True
            Options.ZENRETIX_SmartBoost.Checked = True
            Options.afficher_heure.Checked = True
            Options.afficher_date.Checked = False
            Options.CheckBox_sirène_alertes.Checked = True
            Options.CheckBox_animations_alertes.Checked = True
            Options.autorisation_meteo_ville.Checked = False
            Options.CheckBox3.Checked = False
            Options.CheckBox_sauvegarder.Checked = True
            Options.ComboBox_minutes_sauvegarde.Text = 15
            Options.CheckBox_zenretix_rr_demarrage.Checked = False
            ' Resetting the review flag goes together with restoring the link label's default text
            ' on the main window.
            My.Settings.ZENRETIX_SM_Commentaire_effectué = False
            fenetre1.LinkLabel3.Text = "Donner son avis sur l'application..."
            My.Settings.Save()
            ' The restart prompt appears only when a theme change is flagged as recorded.
            ' Answering No still leaves the reset to continue, and the theme is applied at the
            ' next launch.
            If My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré = True Then
                Dim résultat2 As MsgBoxResult
                résultat2 = MsgBox("ZENRETIX Surveillance météorologique ne peut pas appliquer un nouveau thème visuel lorsque des services sont déjà en cours d'utilisation par le programme." & vbNewLine & "L'application du thème visuel se fait soit directement par redémarrage de l'application soit à son prochain lancement." & vbNewLine & vbNewLine & "Souhaitez-vous redémarrer l'application maintenant?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Application d'un thème visuel: Redémarrage nécessaire")
                If résultat2 = vbYes Then
                    My.Settings.ZENRETIX_SM_choix_theme = Options.theme_graphique.Text
                    My.Settings.ZENRETIX_SM_Date_dernier_arrêt = Today
                    My.Settings.ZENRETIX_SM_Heure_dernier_arrêt = TimeOfDay
                    My.Settings.Save()
                    ' This flag is set after the Save just above. It is persisted by the later
                    ' Save calls in this method.
                    My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True
                    ' Close returns and execution continues with the rest of this method, so all
                    ' the lines below still run after the restart has begun.
                    fenetre1.Close()
                    Form2.Show()
                Else

                End If
            End If
            ' Turns the page name into the tab index it stands for, 0 to 7. The tests run in
            ' order, and a digit string never matches a later name, so at most one replacement
            ' happens. Here the text was set to "Bulletin de vigilance" above, so it becomes "0".
            If Options.choix_accueil.Text = "Sélectionner une page..." Then Options.choix_accueil.Text = My.Settings.TabControl1_SelectedIndex
            If Options.choix_accueil.Text = "Bulletin de vigilance" Then Options.choix_accueil.Text = "0"
            If Options.choix_accueil.Text = "Prévisions de phénomènes dangereux" Then Options.choix_accueil.Text = "1"
            If Options.choix_accueil.Text = "Détection des foyers orageux" Then Options.choix_accueil.Text = "2"
            If Options.choix_accueil.Text = "Radar impacts de foudre" Then Options.choix_accueil.Text = "3"
            If Options.choix_accueil.Text = "Animations radar impacts de foudre" Then Options.choix_accueil.Text = "4"
            If Options.choix_accueil.Text = "Images satellites fixes FRANCE/EUROPE" Then Options.choix_accueil.Text = "5"
            If Options.choix_accueil.Text = "Images satellites animées FRANCE/EUROPE" Then Options.choix_accueil.Text = "6"
            If Options.choix_accueil.Text = "Cartes avancées" Then Options.choix_accueil.Text = "7"
            ' The index is saved first and then read back from My.Settings to select the main
            ' window's tab, so the window and the stored value match.
            My.Settings.TabControl1_SelectedIndex = Options.choix_accueil.Text
            My.Settings.Save()
            fenetre1.TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
            ' The delay is given in minutes and converted to milliseconds for the timer Interval.
            ' For example, 15 gives 900000.
            My.Settings.Interval_Timer = CInt(Options.choix_delais_reactualisation.Text) * 60000
            My.Settings.Save()
            fenetre1.temps_début_actualisation.Interval = My.Settings.Interval_Timer
            ' The automatic-refresh checkbox decides whether the main window's refresh timer runs.
            ' The value goes through the setting, so it still applies after a restart.
            My.Settings.Timer2_Enabled = Options.automatique.Checked
            My.Settings.Save()
            fenetre1.temps_début_actualisation.Enabled = My.Settings.Timer2_Enabled
            ' Each control is copied back into its setting. Because the controls were just set to
            ' defaults, these settings receive the default values.
            My.Settings.ZENRETIX_SM_Autorisation_audio_play = Options.musique.Checked
            My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = Options.notify.Checked
            My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = Options.smartnavigator_par_défaut.Checked
            My.Settings.ZENRETIX_SM_choix_logon = Options.musique_démarrage.Text
            My.Settings.ZENRETIX_SM_choix_logoff = Options.musique_arrêt.Text
            My.Settings.ZENRETIX_SM_choix_theme = Options.theme_graphique.Text
            My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = Options.infosbulles_checkbox.Checked
            My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = Options.intuitive_ZENRETIX_Total_Care.Checked
            My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = Options.application_thèmes_smartnavigator.Checked
            My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = Options.gestion_arrêts_non_planifiés.Checked
            My.Settings.ZENRETIX_SmartBoost_Activation = Options.ZENRETIX_SmartBoost.Checked
            My.Settings.ZENRETIX_SM_Afficher_heure = Options.afficher_heure.Checked
            My.Settings.ZENRETIX_SM_Afficher_date = Options.afficher_date.Checked
            ' The introduction-tour flag and the city name and link are reset to fixed values that
            ' have no control on the Options form.
            My.Settings.ZENRETIX_SM_Introduction_Tour_First_Start = True
            My.Settings.ZENRETIX_SM_Lien_Ville = "http://meteo.msn.com/local.aspx?wealocations=wc:FRXX0016"
            My.Settings.ZENRETIX_SM_Nom_Ville = "Bordeaux"
            ' This converts minutes to milliseconds in the same way as the refresh delay: 15 gives
            ' 900000.
            My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = CInt(Options.ComboBox_minutes_sauvegarde.Text) * 60000
            My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = Options.CheckBox_zenretix_rr_demarrage.Checked
            My.Settings.ZENRETIX_RR_Sauvegarde_automatique = Options.CheckBox_sauvegarder.Checked
            My.Settings.Save()
            ' With the clock display off, its timer stops and the label shows the current date
            ' instead of a running time.
            If My.Settings.ZENRETIX_SM_Afficher_heure = True Then
                fenetre1.temps_affichage_heure.Start()
            Else
                fenetre1.temps_affichage_heure.Stop()
                fenetre1.heure.Text = Today
            End If
            ' Disabling the button stops the reset from being started again from this window.
            résultat_restauration.Text = "La restauration à été effectuée."
            initialisation2.Image = My.Resources.Resources.résultat_bon
            Button2.Enabled = False
        Else
            ' On No, only the progress indicator is hidden. None of the defaults above are
            ' applied, but the setting cleared earlier stays cleared.
            initialisation2.Visible = False
            résultat_restauration.Visible = False
            Restauration_paramètres.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same deferral as Button3: the indicator shows before the tick asks for confirmation.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        initialisation2.Visible = True
        résultat_restauration.Visible = True
        Restauration_paramètres.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the Licence form.
    ''' </summary>
    Private Sub key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles key.Click
        Licence.Show()
    End Sub

    ''' <summary>
    ''' Shows the indicator first and leaves the confirmation and deletion to the timer tick.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        initialisation3.Visible = True
        résultat_suppression.Visible = True
        ZENRETIX_FilesCleaner_timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns the parent of the current user's application-data folder by cutting off its last
    ''' path segment. For example, C:\Data\A\B\C gives C:\Data\A\B. A path with no separator makes
    ''' LastIndexOf return -1, and then Remove throws.
    ''' </summary>
    Public Function GetAppData() As String
        Dim strAppDataPath As String
        Dim emplacement_appdata As String
        strAppDataPath = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        emplacement_appdata = strAppDataPath.Remove(strAppDataPath.LastIndexOf(IO.Path.DirectorySeparatorChar))
        Return emplacement_appdata
    End Function

    ''' <summary>
    ''' Deletes the downloaded update file and three generated files from the folder returned by
    ''' GetAppData, but only after the user confirms.
    ''' </summary>
    Private Sub ZENRETIX_FilesCleaner_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZENRETIX_FilesCleaner_timer.Tick
        ' Switched off first for the same reason as the reset timer: the modal box below could
        ' otherwise let it tick again.
        ZENRETIX_FilesCleaner_timer.Enabled = False
        Dim résultat_LOG As MsgBoxResult
        résultat_LOG = MsgBox("ZENRETIX FilesCleaner va supprimer tous les fichiers générés par ZENRETIX Surveillance métorologique comme les anciens fichiers de mises à jour, les fichiers *.smw et *.sms." & vbNewLine & "Note: L'exécution de cet outil n'aura aucune incidence sur le fonctionnement de l'application." & vbNewLine & vbNewLine & "Souhaitez-vous réellement exécuter l'outil ZENRETIX FilesCleaner?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Avertissement avant l'exécution de ZENRETIX FilesCleaner")
        If résultat_LOG = vbYes Then
            Try
                Dim emplacement_appdata, emplacement_appdata_meteo, emplacement_appdata_meteo_temp As String
                ' File.Exists returns False for a null or empty path, so when no update location
                ' is stored, nothing is deleted here.
                Dim existe As Boolean = File.Exists(My.Settings.ZENRETIX_Update_Location_mise_à_jour)
                If existe = True Then
                    ' Each delete has its own empty catch, so a locked or protected file is
                    ' skipped and the following deletions still run.
                    Try
                        System.IO.File.Delete(My.Settings.ZENRETIX_Update_Location_mise_à_jour)
                    Catch ex As Exception

                    End Try
                Else

                End If
                ' Each of the three GetAppData calls returns the same folder. CreateDirectory does
                ' nothing when the folder already exists.
                emplacement_appdata_meteo = GetAppData()
                System.IO.Directory.CreateDirectory(emplacement_appdata_meteo)
                existe = File.Exists(emplacement_appdata_meteo & "\meteo_ville.smw")
                If existe = True Then
                    Try
                        System.IO.File.Delete(emplacement_appdata_meteo & "\meteo_ville.smw")
                    Catch ex As Exception

                    End Try
                Else

                End If
                emplacement_appdata_meteo_temp = GetAppData()
                System.IO.Directory.CreateDirectory(emplacement_appdata_meteo_temp)
                existe = File.Exists(emplacement_appdata_meteo_temp & "\meteo_ville.temporaire.smw")
                If existe = True Then
                    Try
                        System.IO.File.Delete(emplacement_appdata_meteo_temp & "\meteo_ville.temporaire.smw")
                    Catch ex As Exception

                    End Try
                Else

                End If
                emplacement_appdata = GetAppData()
                System.IO.Directory.CreateDirectory(emplacement_appdata)
                existe = File.Exists(emplacement_appdata & "\settings.sms")
                If existe = True Then
                    Try
                        System.IO.File.Delete(emplacement_appdata & "\settings.sms")
                    Catch ex As Exception

                    End Try
                Else

                End If
                ' Success is reported whenever the outer block finishes, even if an inner delete
                ' failed and was swallowed.
                initialisation3.Image = My.Resources.Resources.résultat_bon
                résultat_suppression.Text = "Fichiers nettoyés avec succès."
                Button3.Enabled = False
            Catch ex As Exception
                ' This catch is reached only by failures outside the inner delete blocks, such as
                ' in GetAppData or CreateDirectory.
                initialisation3.Image = My.Resources.Resources.résultat_err
                résultat_suppression.Text = "Fichiers non nettoyés"
                MsgBox("ZENRETIX FilesCleaner ne peut effacer correctement les fichiers demandés. Leur accès à été refusé par l'application." & vbNewLine & vbNewLine & "Raisons possibles:" & vbNewLine & "- Fichiers en cours d'utilisation par l'application. Veuillez fermer tous les programmes annexes." & vbNewLine & "- Droits administrateurs restreints sur votre ordinateur." & vbNewLine & "- Mise à jour en cours de téléchargement. Veuillez fermer tous les programmes annexes." & vbNewLine & vbNewLine & "ZENRETIX FilesCleaner va se fermer. Tous les fichiers n'aurons pas été supprimé correctement.", MsgBoxStyle.Critical, "ZENRETIX FilesCleaner Erreur: Fichiers en cours d'exécutions...")
            End Try
        Else
            ' On No, the indicator is hidden and the button stays enabled, so the tool can be run
            ' again.
            initialisation3.Visible = False
            résultat_suppression.Visible = False
            ZENRETIX_FilesCleaner_timer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the indicator first and leaves the checks and copying to the timer tick.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        initialisation4.Visible = True
        résultat_restor.Visible = True
        ZENRETIX_FilesRestor_timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Checks the two template documents in the Outils folder and copies them back from the backup
    ''' folder after confirmation. The message and the copy method depend on whether both templates
    ''' are present.
    ''' </summary>
    Private Sub ZENRETIX_FilesRestor_timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZENRETIX_FilesRestor_timer.Tick
        ZENRETIX_FilesRestor_timer.Enabled = False
        ' Each flag is "1" when its template file exists. Joined together they give "11" only when
        ' both exist. For example, with only Legendes.doc present they give "10", and the check
        ' below fails.
        Dim legendes As String = "0" : Dim rapport_type As String = "0"
        Dim existe As Boolean = File.Exists(Application.StartupPath & "\Outils\Legendes.doc")
        If existe = True Then
            legendes = "1"
        End If
        existe = File.Exists(Application.StartupPath & "\Outils\Rapport_type.docx")
        If existe = True Then
            rapport_type = "1"
        End If
        If (legendes & rapport_type) = "11" Then
            My.Settings.ZENRETIX_FR_FilesExists = True
        Else
            My.Settings.ZENRETIX_FR_FilesExists = False
        End If
        ' The True branch overwrites both templates. The False branch copies only the missing
        ' ones.
        If My.Settings.ZENRETIX_FR_FilesExists = True Then
            Dim résultat As MsgBoxResult = MsgBox("ZENRETIX FilesRestore à détecté qu'aucun fichier nécessaire à ZENRETIX Surveillance météorologique n'a besoin d'être restauré." & vbNewLine & "Cependant, si vous désirez continuer, les fichiers seront supprimés puis restaurer à état d'origine." & vbNewLine & vbNewLine & "Souhaitez-vous réellement exécuter l'outil ZENRETIX FilesRestore?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Avertissement avant l'exécution de ZENRETIX FilesRestore")
            If résultat = vbYes Then
                ' Both templates exist here. File.Copy without overwrite throws when the
                ' destination exists, so each copy overwrites its destination. A template is
                ' only replaced once its backup has been read.
                Try
                    System.IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Rapport_type.docx", Application.StartupPath & "\Outils\Rapport_type.docx", True)
                    System.IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Legendes.doc", Application.StartupPath & "\Outils\Legendes.doc", True)
                    ' Restoring both files keeps the presence flag True.
                    My.Settings.ZENRETIX_FR_FilesExists = True
                    initialisation4.Image = My.Resources.Resources.résultat_bon
                    résultat_restor.Text = "Fichiers restaurés avec succès."
                    Button4.Enabled = False
                Catch ex As Exception
                    initialisation4.Image = My.Resources.Resources.résultat_err
                    résultat_restor.Text = "Fichiers non restaurés"
                    MsgBox("Erreur. ZENRETIX FilesRestore n'a pas pu restaurés les fichiers systèmes endommagés." & vbNewLine & vbNewLine & "Raisons possibles:" & vbNewLine & "- ZENRETIX FilesRestore n'a peut-être pas de droits administrateurs suffisants. Pensez à re-exécuter ZENRETIX Surveillance météorologique en mode administrateur." & vbNewLine & "- Le dossier de sauvegarde de ZENRETIX FilesRestore est manquant, corrompu ou indisponible." & vbNewLine & vbNewLine & "Si le problème persiste, veuillez réinstallez ZENRETIX Surveillance météorologique.", MsgBoxStyle.Critical, "ZENRETIX FilesRestore> Réinstallation obligatoire")
                    ' The button is re-enabled after a failure so the restore can be tried again.
                    Button4.Enabled = True
                End Try
            Else
                ' On No, the indicator is hidden and the files are left as they are.
                initialisation4.Visible = False
                résultat_restor.Visible = False
            End If
        Else
            ' One or both templates are missing. The flags from above decide which ones are
            ' copied.
            Dim résultat As MsgBoxResult = MsgBox("ZENRETIX FilesRestore à détecté qu'un ou plusieurs fichiers nécessaires à ZENRETIX Surveillance météorologique sont endommagés ou manquants." & vbNewLine & "La restauration de ces fichiers est conseillée." & vbNewLine & vbNewLine & "Souhaitez-vous réellement exécuter l'outil ZENRETIX FilesRestore?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Avertissement avant l'exécution de ZENRETIX FilesRestore")
            If résultat = vbYes Then
                Try
                    ' The folder is created when absent so that the copies below have a
                    ' destination.
                    Dim existe_dossier As Boolean = System.IO.Directory.Exists(Application.StartupPath & "\Outils")
                    If existe_dossier = True Then

                    Else
                        System.IO.Directory.CreateDirectory(Application.StartupPath & "\Outils")
                    End If
                    ' The string flag is compared as a number, so "0" equals 0. Only absent
                    ' templates are copied, without overwriting. For example, with legendes "1"
                    ' and rapport_type "0", only Rapport_type.docx is copied.
                    If rapport_type = 0 Then System.IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Rapport_type.docx", Application.StartupPath & "\Outils\Rapport_type.docx")
                    If legendes = 0 Then System.IO.File.Copy(Application.StartupPath & "\Ressources\Sauvegarde\Legendes.doc", Application.StartupPath & "\Outils\Legendes.doc")
                    ' The flag is set only after both copy lines have run without throwing. The
                    ' first exception goes to the catch below.
                    My.Settings.ZENRETIX_FR_FilesExists = True
                    initialisation4.Image = My.Resources.Resources.résultat_bon
                    résultat_restor.Text = "Fichiers restaurés avec succès."
                    Button4.Enabled = False
                Catch ex As Exception
                    initialisation4.Image = My.Resources.Resources.résultat_err
                    résultat_restor.Text = "Fichiers non restaurés"
                    MsgBox("Erreur. ZENRETIX FilesRestore n'a pas pu restaurés les fichiers systèmes endommagés." & vbNewLine & vbNewLine & "Raisons possibles:" & vbNewLine & "- ZENRETIX FilesRestore n'a peut-être pas de droits administrateurs suffisants. Pensez à re-exécuter ZENRETIX Surveillance météorologique en mode administrateur." & vbNewLine & "- Le dossier de sauvegarde de ZENRETIX FilesRestore est manquant, corrompu ou indisponible." & vbNewLine & vbNewLine & "Si le problème persiste, veuillez réinstallez ZENRETIX Surveillance météorologique.", MsgBoxStyle.Critical, "ZENRETIX FilesRestore> Réinstallation obligatoire")
                    ' The button is re-enabled so the user can retry after fixing the cause.
                    Button4.Enabled = True
                End Try
            Else
                initialisation4.Visible = False
                résultat_restor.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens Dialog1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dialog1.Show()
    End Sub
End Class
