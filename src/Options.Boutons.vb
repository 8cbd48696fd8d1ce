' Resets preferences to their defaults, previews the chosen start and stop sounds, saves the
' visual theme before handing over to Form2 for a restart, enables or clears the two map choices,
' switches tabs from a toolbar, and tests a mail account by sending a message to itself. Shared
' state passes through My.Settings flags that these handlers raise or clear, such as the
' theme-change flag and the two map-choice flags. Most preferences, though, are only written into
' the controls here. Each toolbar button both selects a tab page and is the only one drawn bold,
' so the seven toolbar handlers must stay in step with each other.
Partial Public Class Options
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives 1 from the focus handlers of RadioButton1 and RadioButton2, stored as the text "1"
    ''' by implicit conversion.
    ''' </summary>
    Dim changement_icones As String

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_cartes2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_cartes1 As System.Windows.Forms.ComboBox
    Friend WithEvents choix_accueil As System.Windows.Forms.ComboBox
    Friend WithEvents autorisation_meteo_ville As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_sauvegarder As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_minutes_sauvegarde As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_zenretix_rr_demarrage As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The seven toolbar buttons act as tab selectors, but their numbers do not follow the tab
    ''' order: ToolStripButton3 opens tab 2, ToolStripButton4 tab 3, ToolStripButton7 tab 5 and
    ''' ToolStripButton6 tab 6.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only a Yes answer resets anything; any other answer takes the Else branch and leaves
        ' every control and setting unchanged.
        Dim reponse_restauration_parametres As MsgBoxResult = MsgBox("La restauration des paramétres annulera toutes vos préférences et rétablira ceux d'origines." + vbNewLine + "Note: L'exécution de ce processus n'aura aucune incidence sur votre inscription à ZENRETIX Total Care." + vbNewLine + vbNewLine + "Souhaitez-vous réellement rétablir les paramétres d'origines de l'application?", vbQuestion + vbYesNo + vbCritical, "Avertissement avant restauration des paramétres d'origines")
        If reponse_restauration_parametres = MsgBoxResult.Yes Then 'réinitialisation des paramètres

            theme_graphique.Text = "Thème Cloud (Version 6)"
            musique_arrêt.Text = "Arrêt Cloud"
            musique_démarrage.Text = "Démarrage Cloud"
            choix_accueil.Text = "Bulletin de vigilance"
            ' The Integer 15 becomes the text "15" through implicit conversion; the same happens
            ' for the save interval further down.
            choix_delais_reactualisation.Text = 15
            automatique.Checked = True
            musique.Checked = True
            notify.Checked = True
            smartnavigator_par_défaut.Checked = True
            ' These two tooltip flags go straight into My.Settings rather than through a control,
            ' so the Save below persists them.
            My.Settings.ZENRETIX_SM_Réactualisation_des_données_infobulles_explication = True
            My.Settings.ZENRETIX_SM_Explication_infobulles = True
            infosbulles_checkbox.Checked = True
            intuitive_ZENRETIX_Total_Care.Checked = True
            application_thèmes_smartnavigator.Checked = False
            gestion_arrêts_non_planifiés.Checked = True
            ZENRETIX_SmartBoost.Checked = True
            afficher_heure.Checked = True
            afficher_date.Checked = False
            CheckBox_sirène_alertes.Checked = True
            CheckBox_animations_alertes.Checked = True
            autorisation_meteo_ville.Checked = False
            ' If CheckBox3 was checked, this change raises CheckBox3_CheckedChanged, which clears
            ' both map-choice flags, disables the two map lists and puts back their placeholder
            ' text.
            CheckBox3.Checked = False
            CheckBox_zenretix_rr_demarrage.Checked = False
            CheckBox_sauvegarder.Checked = True
            ComboBox_minutes_sauvegarde.Text = 15
            ' Because this flag is cleared and then saved, the check just below always takes its
            ' first branch, so fenetre1's link returns to the feedback prompt.
            My.Settings.ZENRETIX_SM_Commentaire_effectué = False
            ' Save persists the My.Settings values assigned in this method; the values placed in
            ' the controls are not copied into settings here.
            My.Settings.Save()
            If My.Settings.ZENRETIX_SM_Commentaire_effectué = False Then
                fenetre1.LinkLabel3.Text = "Donner son avis sur l'application..."
            Else
                fenetre1.LinkLabel3.Text = "Consulter l'aide..."
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Lecture_logon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lecture_logon.Click
        ' The sound is chosen by exact match on the list text, so any other text plays nothing.
        ' The names cross over: "Démarrage Cloud" plays Logon_vocal and "Démarrage futuriste"
        ' plays Logon_cloud.
        If musique_démarrage.Text = "Démarrage par défaut (Versions 4/5)" Then
            ' Background mode returns at once, so the dialog stays responsive while the sound
            ' plays.
            My.Computer.Audio.Play(My.Resources.Logon2, AudioPlayMode.Background)
        End If
        If musique_démarrage.Text = "Démarrage musical (Version 3)" Then
            My.Computer.Audio.Play(My.Resources.Logon, AudioPlayMode.Background)
        End If
        If musique_démarrage.Text = "Démarrage Cloud" Then
            My.Computer.Audio.Play(My.Resources.Logon_vocal, AudioPlayMode.Background)
        End If
        If musique_démarrage.Text = "Démarrage futuriste" Then
            My.Computer.Audio.Play(My.Resources.Logon_cloud, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub lecture_logoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lecture_logoff.Click
        ' Uses the same exact-text mapping as the start sound. The Cloud choice plays
        ' Logoff_vocal, the futuristic one plays Logoff_cloud, and any unlisted text plays
        ' nothing.
        If musique_arrêt.Text = "Arrêt par défaut (Versions 4/5)" Then
            My.Computer.Audio.Play(My.Resources.Logoff2, AudioPlayMode.Background)
        End If
        If musique_arrêt.Text = "Arrêt musical (Version 3)" Then
            My.Computer.Audio.Play(My.Resources.logoff, AudioPlayMode.Background)
        End If
        If musique_arrêt.Text = "Arrêt Cloud" Then
            My.Computer.Audio.Play(My.Resources.Logoff_vocal, AudioPlayMode.Background)
        End If
        If musique_arrêt.Text = "Arrêt futuriste" Then
            My.Computer.Audio.Play(My.Resources.Logoff_cloud, AudioPlayMode.Background)
        End If

    End Sub

    Private Sub Redémarrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Redémarrer.Click
        ' The theme is saved before the flag below is set, so that flag is not part of this Save
        ' and lives in memory only.
        My.Settings.ZENRETIX_SM_choix_theme = theme_graphique.Text
        My.Settings.Save()
        My.Settings.ZENRETIX_SM_Redémarrage_sans_confirmation_de_sortie = True
        ' The skip-confirmation flag is already raised when Form2 opens and when this dialog and
        ' fenetre1 are then closed.
        Form2.Show()
        Me.Close()
        fenetre1.Close()
    End Sub


    Private Sub Aide_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aide_logo.Click
        ' The tooltip is attached on click, so the help text appears on hover only after the logo
        ' has been clicked once.
        ToolTip1.SetToolTip(Aide_logo, "Paramétrez votre application comme vous l'entendez en choisissant les options qui vous conviennent.")
    End Sub

    Private Sub theme_graphique_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles theme_graphique.SelectedIndexChanged
        ' Returning to the saved theme exits without touching the flag, so a flag raised by an
        ' earlier, different choice stays True.
        If theme_graphique.Text = My.Settings.ZENRETIX_SM_choix_theme Then Exit Sub
        My.Settings.ZENRETIX_SM_Changement_thème_visuel_enregistré = True
        Exit Sub
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Both map-choice flags are cleared on every toggle, checked or unchecked, so any earlier
        ' map choice has to be made again afterwards.
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = False
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = False
        If CheckBox3.Checked = True Then
            Label18.Enabled = True
            Label19.Enabled = True
            ComboBox_cartes1.Enabled = True
            ComboBox_cartes2.Enabled = True
        Else
            Label18.Enabled = False
            Label19.Enabled = False
            ComboBox_cartes1.Enabled = False
            ComboBox_cartes2.Enabled = False

            ' Once the lists are disabled, the placeholder text replaces any previous choice.
            ComboBox_cartes1.Text = "Choisir une carte..."
            ComboBox_cartes2.Text = "Choisir une carte..."
        End If
    End Sub

    Private Sub ComboBox_cartes1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_cartes1.SelectedIndexChanged
        ' Any index change counts as a choice, including one made by code.
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte1_fait = True
    End Sub

    Private Sub ComboBox_cartes2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_cartes2.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Comparaison_choix_carte2_fait = True
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Each toolbar handler selects its tab, renames the window after it and rebuilds every
        ' button font so that only the clicked button is bold. Adding a button therefore means
        ' adding a line to all seven handlers.
        TabControl1.SelectedIndex = 0
        Me.Text = "Options avancées > Général"
        ' New Font(existing, style) keeps the family and size and changes only the style.
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Bold)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        TabControl1.SelectedIndex = 1
        Me.Text = "Options avancées > Alertes"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Bold)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        TabControl1.SelectedIndex = 3
        Me.Text = "Options avancées > Personnalisation"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Bold)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        TabControl1.SelectedIndex = 2
        Me.Text = "Options avancées > Navigation"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Bold)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        TabControl1.SelectedIndex = 4
        Me.Text = "Options avancées > ZENRETIX ReportReader"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Bold)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        TabControl1.SelectedIndex = 5
        Me.Text = "Options avancées > ZENRETIX TotalCare"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Regular)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Bold)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' ToolStripButton6 reaches the last tab index used by the toolbar, although it is declared
        ' after ToolStripButton7.
        TabControl1.SelectedIndex = 6
        Me.Text = "Options avancées > Système"
        ToolStripButton1.Font = New Font(ToolStripButton1.Font, FontStyle.Regular)
        ToolStripButton2.Font = New Font(ToolStripButton2.Font, FontStyle.Regular)
        ToolStripButton3.Font = New Font(ToolStripButton3.Font, FontStyle.Regular)
        ToolStripButton4.Font = New Font(ToolStripButton4.Font, FontStyle.Regular)
        ToolStripButton5.Font = New Font(ToolStripButton5.Font, FontStyle.Regular)
        ToolStripButton6.Font = New Font(ToolStripButton6.Font, FontStyle.Bold)
        ToolStripButton7.Font = New Font(ToolStripButton7.Font, FontStyle.Regular)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.GotFocus
        ' Bound to GotFocus rather than CheckedChanged, so focusing the radio button by click or
        ' Tab sets the marker even if its check state stays the same.
        changement_icones = 1
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.GotFocus
        changement_icones = 1
    End Sub

    ''' <summary>
    ''' Tests ReportReader's mail account: a test message goes to the address itself, through the
    ''' server and credentials that Envoi_mail uses for reports.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The wait cursor covers the blocking Send call. The Arrow reset at the end runs on every
        ' path because every exception from the send is caught.
        Me.Cursor = Cursors.WaitCursor
        ' Both boxes are reset to white first so that a red mark from an earlier attempt
        ' disappears. Only the first empty field is marked red, with the address checked before
        ' the password.
        TextBox1.BackColor = Color.FromArgb(255, 255, 255)
        TextBox2.BackColor = Color.FromArgb(255, 255, 255)
        If TextBox1.Text = "" Then
            MsgBox("Impossible d'essayer la connexion. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & _
                   "Veuillez entrer votre adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'essai de connexion")
            TextBox1.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf TextBox2.Text = "" Then
            MsgBox("Impossible d'essayer la connexion. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & _
                   "Veuillez entrer votre mot de passe de messagerie.", MsgBoxStyle.Critical, "Erreur lors de l'essai de connexion")
            TextBox2.BackColor = Color.FromArgb(255, 102, 102)
        Else
            Try
                ' Port 587 with EnableSsl makes the client upgrade the plain connection with
                ' STARTTLS before it sends the credentials.
                Dim client As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                client.EnableSsl = True
                client.Credentials = New System.Net.NetworkCredential(TextBox1.Text, TextBox2.Text)
                ' Sender and recipient are both the typed address, so success means the server
                ' accepted the login and the message, not that the message was delivered.
                client.Send(TextBox1.Text, TextBox1.Text, "Essai de connexion", "Message d'essai envoyé depuis les options de ZENRETIX ReportReader.")
                MsgBox("La connexion au compte " & TextBox1.Text & " a réussi.", MsgBoxStyle.Information, "Essai de connexion")
            Catch ex As Exception
                MsgBox("Impossible de se connecter au compte " & TextBox1.Text & "." & vbNewLine & vbNewLine & _
                       "- Vérifiez l'exactitude de l'adresse e-mail et du mot de passe." & vbNewLine & _
                       "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application.", MsgBoxStyle.Critical, "Erreur lors de l'essai de connexion")
            End Try
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

End Class
