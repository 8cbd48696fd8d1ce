' Options dialog that copies the application's saved settings into its controls when it loads, and
' writes them back when OK is pressed. Options_Load fills each control from My.Settings, turning
' millisecond delays into minutes and tab indexes into page labels, colours the form for the saved
' theme, and clears the theme-change flag and the two map-choice flags. OK_Button_Click checks the
' map-choice flags before calling Enregistrement. Enregistrement reverses those conversions, saves
' the settings and applies several of them directly to fenetre1: the selected tab, the refresh
' timer, map comparison, weather icons and the clock. Cancel closes the dialog without calling
' Enregistrement.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every control back to My.Settings and pushes the affected values onto fenetre1. It is
    ''' reached only from OK_Button_Click, so the controls hold the values Options_Load put in them
    ''' plus the user's edits.
    ''' </summary>
    Private Sub Enregistrement()
        Dim Ask As MsgBoxResult
        ' This flag is cleared in Options_Load, so the restart prompt appears only if it is set
        ' True again while the dialog is open. Whatever the answer, execution carries on to the
        ' remaining save steps below.
        If My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré = True Then
            Ask = MsgBox("ZENRETIX Surveillance météorologique ne peut pas appliquer un nouveau thème visuel lorsque des services sont déjà en cours d'utilisation par le programme." & vbCrLf & "L'application du thème visuel se fait soit directement par redémarrage de l'application soit à son prochain lancement." & vbCrLf & vbCrLf & "Souhaitez-vous redémarrer l'application maintenant?", vbYesNo + vbInformation, "Application d'un thème visuel: Redémarrage nécessaire")
            If Ask = vbYes Then
                ' The theme and the stop date and time are stored before this Save, so they
                ' persist even though the main window closes right after.
                My.Settings.ZENRETIX_SM_choix_theme = theme_graphique.Text
                My.Settings.ZENRETIX_SM_Date_dernier_arrêt = Today
                My.Settings.ZENRETIX_SM_Heure_dernier_arrêt = TimeOfDay
                My.Settings.Save()
                ' This is set after the Save above, but it is still persisted by the later
                ' My.Settings.Save calls in this same method.
                My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True
                ' The main window is closed and Form2 is shown in its place. The later lines still
                ' write to fenetre1's controls.
                fenetre1.Close()
                Form2.Show()
            Else

            End If
        End If
        ' The placeholder means no page was picked, so the stored index is kept. Example:
        ' placeholder with a stored 4 gives "4", which matches no label below and is saved as 4.
        If choix_accueil.Text = "Sélectionner une page..." Then choix_accueil.Text = My.Settings.TabControl1_SelectedIndex
        ' Label to tab-index text. Text that matches no label, such as "2" or "9" left as digits
        ' by Options_Load, passes through unchanged.
        If choix_accueil.Text = "Bulletin de vigilance" Then choix_accueil.Text = "0"
        If choix_accueil.Text = "Prévisions de phénomènes dangereux" Then choix_accueil.Text = "1"
        ' The indexes are those of fenetre1's tabs (index 2 is Modèles). The list's label and the
        ' one the load step writes both map to 3, so that text round-trips to the same index.
        If choix_accueil.Text = "Détection de foyers orageux" Or choix_accueil.Text = "Détection de cellules orageuses" Then choix_accueil.Text = "3"
        If choix_accueil.Text = "Radar impacts de foudre" Then choix_accueil.Text = "4"
        If choix_accueil.Text = "Animations radar impacts de foudre" Then choix_accueil.Text = "5"
        If choix_accueil.Text = "Images satellites fixes FRANCE/EUROPE" Then choix_accueil.Text = "6"
        If choix_accueil.Text = "Images satellites animées FRANCE/EUROPE" Then choix_accueil.Text = "7"
        If choix_accueil.Text = "Cartes avancées" Then choix_accueil.Text = "8"
        ' At this point the text must be a digit string, because the label mapping above has
        ' already run.
        My.Settings.TabControl1_SelectedIndex = choix_accueil.Text
        My.Settings.Save()
        ' The new start page is applied to the main window immediately, not only at the next
        ' launch.
        fenetre1.TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
        ' The combo holds minutes and the timer wants milliseconds, so 5 becomes 5 × 60000 =
        ' 300000. Text that is not a number makes CInt raise an error before anything below is
        ' saved.
        My.Settings.Interval_Timer = CInt(choix_delais_reactualisation.Text) * 60000
        My.Settings.Save()
        fenetre1.temps_début_actualisation.Interval = My.Settings.Interval_Timer
        My.Settings.Timer2_Enabled = automatique.Checked
        My.Settings.Save()
        ' Enabling the timer from the checkbox starts or stops automatic refreshing right away.
        fenetre1.temps_début_actualisation.Enabled = My.Settings.Timer2_Enabled
        My.Settings.ZENRETIX_SM_Autorisation_audio_play = musique.Checked
        My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = notify.Checked
        My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = smartnavigator_par_défaut.Checked
        My.Settings.ZENRETIX_SM_choix_logon = musique_démarrage.Text
        My.Settings.ZENRETIX_SM_choix_logoff = musique_arrêt.Text
        My.Settings.ZENRETIX_SM_choix_theme = theme_graphique.Text
        My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = infosbulles_checkbox.Checked
        My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = intuitive_ZENRETIX_Total_Care.Checked
        My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = application_thèmes_smartnavigator.Checked
        My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = gestion_arrêts_non_planifiés.Checked
        My.Settings.ZENRETIX_SmartBoost_Activation = ZENRETIX_SmartBoost.Checked
        My.Settings.ZENRETIX_SM_Afficher_heure = afficher_heure.Checked
        My.Settings.ZENRETIX_SM_Afficher_date = afficher_date.Checked
        My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = CheckBox_sirène_alertes.Checked
        My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = CheckBox_animations_alertes.Checked
        My.Settings.ZENRETIX_SM_Comparaison_cartes = CheckBox3.Checked
        My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = ComboBox_cartes1.Text
        My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = ComboBox_cartes2.Text
        My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = autorisation_meteo_ville.Checked
        ' Same minutes-to-milliseconds conversion as the refresh delay: 10 becomes 600000.
        My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = CInt(ComboBox_minutes_sauvegarde.Text) * 60000
        My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = CheckBox_zenretix_rr_demarrage.Checked
        My.Settings.ZENRETIX_RR_Sauvegarde_automatique = CheckBox_sauvegarder.Checked
        My.Settings.ZENRETIX_SM_Autorisation_son_météo_ville = CheckBox4.Checked
        My.Settings.Save()
        ' The chosen comparison maps are copied to fenetre1's own selectors before its two
        ' navigation routines are called, so those routines read the new choices.
        fenetre1.Choix_carte1.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1
        fenetre1.Choix_carte2.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2
        fenetre1.Comparaison_cartes_NAVIG1()
        fenetre1.Comparaison_cartes_NAVIG2()
        ' The icon style is applied only when changement_icones is 1; otherwise the saved icon
        ' setting is left as it was.
        If changement_icones = 1 Then
            If RadioButton2.Checked = True Then
                fenetre1.IcônesMétéoEn3DToolStripMenuItem.Checked = True
                fenetre1.IcônesMétéoSimplesEn2DToolStripMenuItem.Checked = False
                My.Settings.ZENRETIX_SM_Icônes_météo_3D = True
                My.Settings.Save()
                fenetre1.Module_météo()
            Else
                ' The 2D branch also forces RadioButton1 on, so the radio pair matches the stored
                ' False.
                RadioButton1.Checked = True
                fenetre1.IcônesMétéoEn3DToolStripMenuItem.Checked = False
                fenetre1.IcônesMétéoSimplesEn2DToolStripMenuItem.Checked = True
                My.Settings.ZENRETIX_SM_Icônes_météo_3D = False
                My.Settings.Save()
                fenetre1.Module_météo()
            End If
        End If
        If My.Settings.ZENRETIX_SM_Afficher_heure = True Then
            fenetre1.temps_affichage_heure.Start()
        Else
            fenetre1.temps_affichage_heure.Stop()
            ' With the clock off, the heure label shows today's date as text instead of a running
            ' time.
            fenetre1.heure.Text = Today
        End If
    End Sub
    ''' <summary>
    ''' Saves only when both map-choice flags agree. Both are False after Options_Load. Case trace:
    ''' both False saves and closes; 1 True and 2 False warns about the second map; 1 False and 2
    ''' True skips the first block and the second block warns about the first map; both True saves,
    ''' closes and then passes the second check silently.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = True Then
            If My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = False Then
                MsgBox("Veuillez choisir une seconde carte pour la comparaison." & vbCrLf & vbCrLf & "Pour que la comparaison de cartes fonctionne, vous devez impérativement en sélectionner deux.", MsgBoxStyle.Exclamation, "Veuillez choisir une carte")
            Else
                Enregistrement()
                Me.Close()
            End If
        Else
            If My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = False Then
                Enregistrement()
                Me.Close()
            End If
        End If 'ZENRETIX_SM_Comparaison_choix_carte2_fait

        If My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = True Then
            If My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = False Then
                MsgBox("Veuillez choisir une première carte pour la comparaison." & vbCrLf & vbCrLf & "Pour que la comparaison de cartes fonctionne, vous devez impérativement en sélectionner deux.", MsgBoxStyle.Exclamation, "Veuillez choisir une carte")
            Else
            End If
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel never calls Enregistrement, so no control value is written to the settings.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts at 0 and is set to 1 as the last step of Options_Load.
    ''' </summary>
    Private verif_load As Integer = 0
    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The selected tab at load time decides the layout. Index 2 keeps only TabPage2, index 3
        ' keeps only TabPage3, and index 4 keeps only TabPage7. In each of these cases Button1 is
        ' hidden.
        If TabControl1.SelectedIndex = 2 Then
            TabControl1.Controls.Remove(TabPage1)
            TabControl1.Controls.Remove(TabPage3)
            TabControl1.Controls.Remove(TabPage4)
            TabControl1.Controls.Remove(TabPage5)
            TabControl1.Controls.Remove(TabPage6)
            TabControl1.Controls.Remove(TabPage7)
            Button1.Visible = False
        End If
        If TabControl1.SelectedIndex = 3 Then
            TabControl1.Controls.Remove(TabPage1)
            TabControl1.Controls.Remove(TabPage2)
            TabControl1.Controls.Remove(TabPage4)
            TabControl1.Controls.Remove(TabPage5)
            TabControl1.Controls.Remove(TabPage6)
            TabControl1.Controls.Remove(TabPage7)
            Button1.Visible = False
        End If
        If TabControl1.SelectedIndex = 4 Then
            TabControl1.Controls.Remove(TabPage1)
            TabControl1.Controls.Remove(TabPage2)
            TabControl1.Controls.Remove(TabPage3)
            TabControl1.Controls.Remove(TabPage4)
            TabControl1.Controls.Remove(TabPage5)
            TabControl1.Controls.Remove(TabPage6)
            Button1.Visible = False
        End If
        ' The stored delay is in milliseconds and is shown in minutes. The / operator divides as
        ' floating point, so 300000 shows 5, while 90000 would show 1.5 and make CInt round it
        ' when saving.
        choix_delais_reactualisation.Text = (My.Settings.Interval_Timer / 60000)
        automatique.Checked = My.Settings.Timer2_Enabled
        musique.Checked = My.Settings.ZENRETIX_SM_Autorisation_audio_play
        notify.Checked = My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation
        smartnavigator_par_défaut.Checked = My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator
        ' The raw stored index is placed here first; the label conversion happens further down,
        ' after the other controls are filled.
        choix_accueil.Text = My.Settings.TabControl1_SelectedIndex
        musique_démarrage.Text = My.Settings.ZENRETIX_SM_choix_logon
        musique_arrêt.Text = My.Settings.ZENRETIX_SM_choix_logoff
        theme_graphique.Text = My.Settings.ZENRETIX_SM_choix_theme
        infosbulles_checkbox.Checked = My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles
        intuitive_ZENRETIX_Total_Care.Checked = My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive
        application_thèmes_smartnavigator.Checked = My.Settings.ZENRETIX_SmartNavigator_Application_thèmes
        gestion_arrêts_non_planifiés.Checked = My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés
        ZENRETIX_SmartBoost.Checked = My.Settings.ZENRETIX_SmartBoost_Activation
        afficher_heure.Checked = My.Settings.ZENRETIX_SM_Afficher_heure
        afficher_date.Checked = My.Settings.ZENRETIX_SM_Afficher_date
        CheckBox_sirène_alertes.Checked = My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte
        CheckBox_animations_alertes.Checked = My.Settings.ZENRETIX_SM_Autorisation_animation_alerte
        CheckBox3.Checked = My.Settings.ZENRETIX_SM_Comparaison_cartes
        ' The flag is reset on every load, which keeps the restart prompt in Enregistrement from
        ' firing for a theme change made during an earlier opening of the dialog.
        My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré = False
        ComboBox_cartes1.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1
        ComboBox_cartes2.Text = My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2
        autorisation_meteo_ville.Checked = My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville
        CheckBox_zenretix_rr_demarrage.Checked = My.Settings.ZENRETIX_RR_lancement_bd_ouvrir
        CheckBox_sauvegarder.Checked = My.Settings.ZENRETIX_RR_Sauvegarde_automatique
        ' Same milliseconds-to-minutes conversion as the refresh delay.
        ComboBox_minutes_sauvegarde.Text = (My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto / 60000)
        CheckBox4.Checked = My.Settings.ZENRETIX_SM_Autorisation_son_météo_ville
        ' The two radio buttons are set explicitly in both branches, so exactly one of them starts
        ' checked.
        If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
            RadioButton2.Checked = True
            RadioButton1.Checked = False
        Else
            RadioButton2.Checked = False
            RadioButton1.Checked = True
        End If
        ' Index to label, the reverse of the mapping in Enregistrement. The tabs with no label (2
        ' Modèles, 9 Comparaison) stay as digits.
        If choix_accueil.Text = "0" Then choix_accueil.Text = "Bulletin de vigilance"
        If choix_accueil.Text = "1" Then choix_accueil.Text = "Prévisions de phénomènes dangereux"
        If choix_accueil.Text = "3" Then choix_accueil.Text = "Détection de cellules orageuses"
        If choix_accueil.Text = "4" Then choix_accueil.Text = "Radar impacts de foudre"
        If choix_accueil.Text = "5" Then choix_accueil.Text = "Animations radar impacts de foudre"
        If choix_accueil.Text = "6" Then choix_accueil.Text = "Images satellites fixes FRANCE/EUROPE"
        If choix_accueil.Text = "7" Then choix_accueil.Text = "Images satellites animées FRANCE/EUROPE"
        If choix_accueil.Text = "8" Then choix_accueil.Text = "Cartes avancées"
        ' The theme is read from the saved setting, not from theme_graphique, so a theme picked
        ' but not yet saved does not recolour the dialog. The form and all seven tab pages get the
        ' same colour. A theme name matching none of these tests leaves the designer colours in
        ' place.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then 'catégorie: classiques
            Me.BackColor = Color.FromArgb(169, 192, 210)
            TabPage1.BackColor = Color.FromArgb(169, 192, 210)
            TabPage2.BackColor = Color.FromArgb(169, 192, 210)
            TabPage3.BackColor = Color.FromArgb(169, 192, 210)
            TabPage4.BackColor = Color.FromArgb(169, 192, 210)
            TabPage5.BackColor = Color.FromArgb(169, 192, 210)
            TabPage6.BackColor = Color.FromArgb(169, 192, 210)
            TabPage7.BackColor = Color.FromArgb(169, 192, 210)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            Me.BackColor = Color.WhiteSmoke
            TabPage1.BackColor = Color.WhiteSmoke
            TabPage2.BackColor = Color.WhiteSmoke
            TabPage3.BackColor = Color.WhiteSmoke
            TabPage4.BackColor = Color.WhiteSmoke
            TabPage5.BackColor = Color.WhiteSmoke
            TabPage6.BackColor = Color.WhiteSmoke
            TabPage7.BackColor = Color.WhiteSmoke
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            Me.BackColor = Color.FromArgb(223, 202, 120)
            TabPage1.BackColor = Color.FromArgb(223, 202, 120)
            TabPage2.BackColor = Color.FromArgb(223, 202, 120)
            TabPage3.BackColor = Color.FromArgb(223, 202, 120)
            TabPage4.BackColor = Color.FromArgb(223, 202, 120)
            TabPage5.BackColor = Color.FromArgb(223, 202, 120)
            TabPage6.BackColor = Color.FromArgb(223, 202, 120)
            TabPage7.BackColor = Color.FromArgb(223, 202, 120)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(209, 215, 226)
            TabPage1.BackColor = Color.FromArgb(209, 215, 226)
            TabPage2.BackColor = Color.FromArgb(209, 215, 226)
            TabPage3.BackColor = Color.FromArgb(209, 215, 226)
            TabPage4.BackColor = Color.FromArgb(209, 215, 226)
            TabPage5.BackColor = Color.FromArgb(209, 215, 226)
            TabPage6.BackColor = Color.FromArgb(209, 215, 226)
            TabPage7.BackColor = Color.FromArgb(209, 215, 226)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
            TabPage1.BackColor = Color.FromArgb(226, 236, 236)
            TabPage2.BackColor = Color.FromArgb(226, 236, 236)
            TabPage3.BackColor = Color.FromArgb(226, 236, 236)
            TabPage4.BackColor = Color.FromArgb(226, 236, 236)
            TabPage5.BackColor = Color.FromArgb(226, 236, 236)
            TabPage6.BackColor = Color.FromArgb(226, 236, 236)
            TabPage7.BackColor = Color.FromArgb(226, 236, 236)
        End If
        ' This theme, the next two and the metallic theme above all use the same colour, 226, 236,
        ' 236.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
            TabPage1.BackColor = Color.FromArgb(226, 236, 236)
            TabPage2.BackColor = Color.FromArgb(226, 236, 236)
            TabPage3.BackColor = Color.FromArgb(226, 236, 236)
            TabPage4.BackColor = Color.FromArgb(226, 236, 236)
            TabPage5.BackColor = Color.FromArgb(226, 236, 236)
            TabPage6.BackColor = Color.FromArgb(226, 236, 236)
            TabPage7.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
            TabPage1.BackColor = Color.FromArgb(226, 236, 236)
            TabPage2.BackColor = Color.FromArgb(226, 236, 236)
            TabPage3.BackColor = Color.FromArgb(226, 236, 236)
            TabPage4.BackColor = Color.FromArgb(226, 236, 236)
            TabPage5.BackColor = Color.FromArgb(226, 236, 236)
            TabPage6.BackColor = Color.FromArgb(226, 236, 236)
            TabPage7.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
            TabPage1.BackColor = Color.FromArgb(226, 236, 236)
            TabPage2.BackColor = Color.FromArgb(226, 236, 236)
            TabPage3.BackColor = Color.FromArgb(226, 236, 236)
            TabPage4.BackColor = Color.FromArgb(226, 236, 236)
            TabPage5.BackColor = Color.FromArgb(226, 236, 236)
            TabPage6.BackColor = Color.FromArgb(226, 236, 236)
            TabPage7.BackColor = Color.FromArgb(226, 236, 236)
        End If
        ' The comparison controls are enabled or disabled only from the checkbox state at load.
        If CheckBox3.Checked = True Then 'comparaison de cartes dans la catégorie: navigation
            Label18.Enabled = True
            Label19.Enabled = True
            ComboBox_cartes1.Enabled = True
            ComboBox_cartes2.Enabled = True

        Else
            Label18.Enabled = False
            Label19.Enabled = False
            ComboBox_cartes1.Enabled = False
            ComboBox_cartes2.Enabled = False
        End If
        ' Both map-choice flags start False on each load, which is the state OK_Button_Click
        ' treats as "no incomplete map pair". It refuses to save only if exactly one of them
        ' becomes True before OK is pressed.
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = False
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = False
        ' Marks the end of loading; it is the last statement, after every control has been filled.
        verif_load = 1
    End Sub
End Class
