' Runs the report editor window's startup, its close check and its menu and toolbar commands. On
' load it picks the default tabs, turns off the saving, printing and editing commands, arms the
' auto-save timer from settings, may open a document, then applies the chosen theme. Closing
' compares each report's current text length with a length recorded earlier, and asks for
' confirmation in a modal dialog when something changed. The auto-save timer writes the report on
' the selected tab into a fresh, dated copy of a template file under Documents. The handlers share
' fields such as taille_fichier_*, modification_* and location_fichier_*, so the order in which
' they run affects what closing reports.
Imports System.IO
Imports System.Xml

Partial Public Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    'Chargement de l'éditeur de rapport
    Private Sub Editeur_de_rapport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In netbook mode the window opens maximized; otherwise it keeps its designed state.
        If My.Settings.ZENRETIX_SM_Netbook_mode = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' TabControl2 starts on tab 0. The auto-save Tick reads its SelectedIndex to choose which
        ' report to save, so it saves the weather report until the user switches tabs.
        TabControl1.SelectedIndex = 1
        TabControl2.SelectedIndex = 0
        ToolStripButton43.Enabled = False
        If My.Settings.ZENRETIX_RR_Sauvegarde_automatique = True Then
            Sauvegarde_automatique.Enabled = True
            ' A Windows Forms Timer interval is in milliseconds, and the setting is used as is.
            ' When the setting is False, the timer is left as designed here.
            Sauvegarde_automatique.Interval = My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto
        End If
        ' These lines run before the optional open at launch, so what ouverture_document enables
        ' stays enabled.
        EnregistrerToolStripMenuItem.Enabled = False
        EnregistrerSousToolStripMenuItem1.Enabled = False
        AperçuAvantImpressionToolStripMenuItem.Enabled = False
        ImprimerLeRapportÉcritToolStripMenuItem.Enabled = False
        EditionToolStripMenuItem1.Enabled = False

        ' Toolbar counterparts of the menu items above. Several of them share handlers with those
        ' items, such as EnregistrerToolStripButton1 with EnregistrerToolStripMenuItem.
        EnregistrerToolStripButton1.Enabled = False
        CouperToolStripButton1.Enabled = False
        CollerToolStripButton1.Enabled = False
        CopierToolStripButton1.Enabled = False
        ToolStripButton3.Enabled = False
        ToolStripButton4.Enabled = False
        ToolStripButton5.Enabled = False
        ToolStripButton6.Enabled = False
        ToolStripButton7.Enabled = False
        ToolStripButton9.Enabled = False
        ToolStripButton41.Enabled = False

        ExporterEnFormatMicrosoftWordToolStripMenuItem.Enabled = False
        ' The document opens at launch only when this setting is True. Otherwise the commands
        ' disabled above stay off.
        If My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = True Then
            ouverture_document()
        End If

        ' Themes are matched by exact display text, and each If is separate. A setting that
        ' matches none of them keeps the designer's images and colours.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème classique" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann1
            ToolStrip1.BackgroundImage = My.Resources.Bann1_1
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann3
            ToolStrip1.BackgroundImage = My.Resources.Bann3_1
            Me.BackColor = Color.FromArgb(169, 192, 210)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann4
            ToolStrip1.BackgroundImage = My.Resources.Bann4_1
            Me.BackColor = Color.WhiteSmoke
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann5
            ToolStrip1.BackgroundImage = My.Resources.Bann5_1
            Me.BackColor = Color.FromArgb(223, 202, 120)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann6
            ToolStrip1.BackgroundImage = My.Resources.Bann6_1
            Me.BackColor = Color.FromArgb(209, 215, 226)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann7
            ToolStrip1.BackgroundImage = My.Resources.Bann7_1
            Me.BackColor = Color.FromArgb(226, 236, 236)
            ' This theme and the three after it also set ToolStripButton1's text to white.
            ToolStripButton1.ForeColor = Color.White
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann8
            ToolStrip1.BackgroundImage = My.Resources.Bann8_1
            Me.BackColor = Color.FromArgb(226, 236, 236)
            ToolStripButton1.ForeColor = Color.White
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann9
            ToolStrip1.BackgroundImage = My.Resources.Bann9_1
            Me.BackColor = Color.FromArgb(226, 236, 236)
            ToolStripButton1.ForeColor = Color.White
        End If
        ' This theme pairs the Bann7 menu image with the Bann9_1 toolbar image.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            MenuStrip1.BackgroundImage = My.Resources.Bann7
            ToolStrip1.BackgroundImage = My.Resources.Bann9_1
            Me.BackColor = Color.FromArgb(226, 236, 236)
            ToolStripButton1.ForeColor = Color.White
        End If
        ' Baseline for the hunting report. FormClosing compares RichTextBox_chasse.TextLength with
        ' it, so a length of 0 here and 120 at close counts as a change.
        taille_fichier_chasse = RichTextBox_chasse.TextLength
    End Sub
    'Fin du chargement
    'Fermeture du document
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The weather report is only checked when a weather file location has been set.
        If location_fichier_météo = Nothing Then

        Else
            ' Change detection uses length only. Replacing "12" with "15" keeps the same length
            ' and counts as unchanged.
            If taille_fichier_météo = RichTextBox1.TextLength Then
                modification_fichier_météo = "0"
            Else
                ' A weather box that was emptied is not counted as modified.
                If RichTextBox1.Text = "" Then
                    modification_fichier_météo = "0"
                Else
                    ' Sets the overall flag, the weather counter calc1 and nom_fichier for this
                    ' report.
                    modification_fichier = "1"
                    calc1 = "1"
                    modification_fichier_météo = "1"
                    nom_fichier = nom_fichier_météo
                End If
            End If
        End If

        ' The hunting auto-save sets modification_textbox to "1". Once it is set, the hunting
        ' report counts as modified whatever its length.
        If modification_textbox = 0 Then
            If location_fichier_chasse = Nothing Then

            Else
                If taille_fichier_chasse = RichTextBox_chasse.TextLength Then
                    modification_fichier_chasse = "0"
                Else
                    modification_fichier_chasse = "1"
                    modification_fichier = "1"
                    calc2 = "1"
                    ' When both reports changed, nom_fichier ends up with the hunting name,
                    ' because this block runs after the weather one.
                    nom_fichier = nom_fichier_chasse
                End If
            End If
        Else
            modification_fichier_chasse = "1"
            modification_fichier = "1"
            calc2 = "1"
            nom_fichier = nom_fichier_chasse
        End If


        ' With no modification flag set, the form closes without asking.
        If modification_fichier = 0 Then
        Else
            ' CInt turns the two flags into a count. With calc1 and calc2 both "1", the setting
            ' becomes 2.
            My.Settings.ZENRETIX_RR_Nombre_de_modification = CInt(calc1) + CInt(calc2)
            ' ShowDialog waits for the answer, so autorisation_fermeture is read as the user left
            ' it. A zero cancels the close, and any other value lets the form close.
            ZENRETIX_ReportReader_confirmation.ShowDialog()
            If ZENRETIX_ReportReader_confirmation.autorisation_fermeture = 0 Then
                e.Cancel = True
            Else

            End If
        End If
    End Sub
    'Fin de la fermeture du document
    'Envoyer un commentaire à propos de l'éditeur de rapport
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The title and program-name label are set after Show, so they change on a window that is
        ' already visible.
        Commentaires_client.Show()
        Commentaires_client.Text = "Envoyer un commentaire à propos de ZENRETIX Editeur de rapport ALPHA"
        Commentaires_client.nomprog.Text = "ZENRETIX Editeur de rapport ALPHA"
    End Sub
    'Fin de l'envoi d'un commentaire
    'Reporter un bugs

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim result2 As MsgBoxResult

        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            result2 = MsgBox("Pour pouvoir reporter un bug, vous devez au préalable vous inscrire au programme client ZENRETIX Total Care." + Chr(13) + Chr(10) + "L'inscription ne prendra pas plus d'une minute!" + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "Après votre inscription, ce message n'apparaitrera plus.", MsgBoxStyle.Information + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel, "Inscription à ZENRETIX Total Care nécessaire")
            ' The registration form opens only on a Yes answer, and any other answer just closes
            ' the box. The caller is recorded in a setting before the form is shown.
            If result2 = MsgBoxResult.Yes Then
                My.Settings.ZENRETIX_Total_Care_Ouverture_depuis = "ZENRETIX ReportReader - Report de bug"
                ZENRETIX_Total_Care.Show()
            Else
            End If
        Else
            ' Users who are already registered go straight to Dialog1.
            Dialog1.Show()
        End If
    End Sub

    'Fin du report de bugs
    'Reinitialisation du texte d'invite (Rapport météo)
    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.GotFocus
        ' Despite its name, this handles GotFocus: the placeholder text is cleared when the user
        ' enters the box.
        If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
            RichTextBox1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Restores the placeholder when the box is left empty. The save and export code compare
    ''' against this exact text and store an empty string in its place.
    ''' </summary>
    Private Sub RichTextBox1_LostChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.LostFocus
        If RichTextBox1.Text = "" Then
            RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
        End If
    End Sub
    Private Sub EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem.Click
        Commentaires_client.Show()
        Commentaires_client.Text = "Envoyer un commentaire à propos de ZENRETIX ReportReader"
        Commentaires_client.nomprog.Text = "ZENRETIX ReportReader"
    End Sub
    'Outils rapides

    'Enregistrement (Toolbar) du rapport meteo
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click, EnregistrerToolStripButton1.Click
        ' The menu item and the toolbar button both lead to the same direct save.
        enregistrement_direct()
    End Sub
    'Fin de l'enregistrement (Toolbar) du rapport météo
    'Insertion de la date et l'heure du système (Rapport météo)
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click, InsérerDateEtHeureToolStripMenuItem1.Click
        ' "D" gives the long date and "t" the short time in the current culture. Setting
        ' SelectedText replaces the selection, or inserts at the caret when nothing is selected.
        Dim d As Date = Date.Today
        Dim h As Date = TimeOfDay
        RichTextBox1.SelectedText = d.ToString("D") + " " + h.ToString("t")
    End Sub
    'Fin de l'insertion de la date et l'heure du système
    'Aperçu avant impression (Toolbar)
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click, AperçuAvantImpressionToolStripMenuItem.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub
    'Fin de l'aperçu avant impression
    'Impression du document
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, ImprimerLeRapportÉcritToolStripMenuItem.Click
        ' Ouvre la fenêtre de dialogue imprimer
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Printing runs only when the user confirms the print dialog with OK.
            PrintDocument1.Print()
        End If
    End Sub
    'Annulation et rétablissement d'actions (menu déroulant)
    Private Sub AnnulerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnulerToolStripMenuItem.Click
        ' Undo and redo act on the weather box only, not on the hunting box.
        If RichTextBox1.CanUndo Then
            RichTextBox1.Undo()

        End If
    End Sub
    Private Sub RétablirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RétablirToolStripMenuItem.Click
        If RichTextBox1.CanRedo Then
            RichTextBox1.Redo()
        End If
    End Sub
    'Fin de l'annulation et rétablissement d'actions (menu déroulant)
    'Annulation et rétablissement d'actions (barre d'outils)
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Same undo and redo as the drop-down menu, for the toolbar buttons.
        If RichTextBox1.CanUndo Then
            RichTextBox1.Undo()
        End If
    End Sub
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If RichTextBox1.CanRedo Then
            RichTextBox1.Redo()
        End If
    End Sub
    'Fin de l'annulation et rétablissement d'actions (barre d'outils)
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Opens help with the problem topic for this editor already filled in.
        Aide.Show()
        Aide.choix_problème.Text = "Problèmes avec ZENRETIX ReportReader"
    End Sub
    Private Sub OptionsAvancéesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsAvancéesToolStripMenuItem.Click
        ' The tab index is set before Show, so the options window opens on its fifth tab.
        Options.TabControl1.SelectedIndex = 4
        Options.Text = "Options de ZENRETIX SmartReader"
        Options.Show()
    End Sub
    ''' <summary>
    ''' Each tick saves only the report on the selected TabControl2 tab: index 1 saves the hunting
    ''' report, any other index the weather report. Nothing is saved while the window title equals
    ''' the configured title setting. File names contain today's long date, so every tick on one day
    ''' overwrites the same file and a new day starts a new one.
    ''' </summary>
    Private Sub Sauvegarde_automatique_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sauvegarde_automatique.Tick
        'Sauvegarde des documents en cours (Chasse et rapport météo)

        'Verification de l'existence du dossier de documents + Création de ce dernier si inexistant
        If System.IO.File.Exists(Environment.SpecialFolder.MyDocuments & "\Atelier Météo") Then
        Else
            ' CreateDirectory does nothing when the folder already exists.
            Dim folderName As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Atelier Météo"
            System.IO.Directory.CreateDirectory(folderName)
        End If


        If TabControl2.SelectedIndex = 1 Then
            'Sauvegarde automatique du rapport de chasse
            If Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre Then

            Else
                ' The placeholder is kept out of the saved text.
                If RichTextBox_chasse.Text = "Ajouter des notes sur le rapport ici" Then
                    texte_temporaire = ""
                Else
                    texte_temporaire = RichTextBox_chasse.Text
                End If
                Dim d As Date = Date.Today
                ' The path has the form Documents\…\<long date>- Rapport de chasse (Sauvegarde
                ' automatique).smcr, with the date in the current culture.
                location_fichier_chasse = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Atelier Météo\" + d.ToString("D") + "- Rapport de chasse (Sauvegarde automatique).smcr"
                location_fichier_chasse_temporaire = location_fichier_chasse
                Try
                    ' The file is deleted first because File.Copy without overwrite fails when the
                    ' target exists. File.Delete does not throw when the file is missing, and
                    ' other errors are shown while the save goes on.
                    System.IO.File.Delete(location_fichier_chasse)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    ' Every auto-save starts again from the template in the application's startup
                    ' folder.
                    System.IO.File.Copy(Application.StartupPath + "\Ressources\Modéles\Chasse.smcr", location_fichier_chasse)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Called only after the template copy is in place at location_fichier_chasse.
                Déclaration_enregistrement_chasse()

                ' Marks the hunting report as modified for FormClosing, so closing after an
                ' auto-save always asks for confirmation.
                modification_textbox = "1"
            End If

        Else

            If Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre Then

            Else
                Dim d As Date = Date.Today
                location_fichier_météo = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Atelier Météo\" + d.ToString("D") + "- Rapport météo (Sauvegarde automatique).smmr"
                location_fichier_météo_temporaire = location_fichier_météo
                Try
                    ' Same delete-then-copy order as for the hunting report, this time with the
                    ' .smmr weather template.
                    System.IO.File.Delete(location_fichier_météo)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    System.IO.File.Copy(Application.StartupPath + "\Ressources\Modéles\document.smmr", location_fichier_météo)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' t13 holds the comment text that is written into the XML below.
                If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                    t13 = ""
                Else
                    t13 = RichTextBox1.Text
                End If

                Try
                    Dim fichier_commentaires_xml As New XmlDocument()
                    ' With no resolver, Load does not fetch external DTDs or entities named by the
                    ' file.
                    fichier_commentaires_xml.XmlResolver = Nothing
                    ' Loads the fresh template copy, not the previous save.
                    fichier_commentaires_xml.Load(location_fichier_météo)

                    ' Only direct children of Informations are edited, and elements with other
                    ' names keep the template text. If that element is missing, or a child is not
                    ' an element, an exception is thrown and shown below. The file then stays as the
                    ' bare template.
                    For Each node As XmlElement In fichier_commentaires_xml.DocumentElement("Informations").ChildNodes
                        ' Each element name maps to one shared string. t3, t4, t6, t11 and t21 are
                        ' not written here; only the Word export writes them.
                        If node.Name = "VilleetDate" Then
                            node.InnerText = t1
                        End If
                        If node.Name = "Heure_observation" Then
                            node.InnerText = t2
                        End If
                        If node.Name = "Conditions" Then
                            node.InnerText = t5
                        End If
                        If node.Name = "Température" Then
                            node.InnerText = t7
                        End If
                        If node.Name = "Température_haute" Then
                            node.InnerText = t8
                        End If
                        If node.Name = "Température_basse" Then
                            node.InnerText = t9
                        End If
                        If node.Name = "Température_ressentie" Then
                            node.InnerText = t10
                        End If
                        If node.Name = "Vitesse_vent" Then
                            node.InnerText = t12
                        End If
                        If node.Name = "Direction_vent" Then
                            node.InnerText = t14
                        End If
                        If node.Name = "Pression" Then
                            node.InnerText = t15
                        End If
                        If node.Name = "Rosée" Then
                            node.InnerText = t16
                        End If
                        If node.Name = "Humidité" Then
                            node.InnerText = t17
                        End If
                        If node.Name = "Visibilité" Then
                            node.InnerText = t18
                        End If
                        If node.Name = "Précipitation_dern_heure" Then
                            node.InnerText = t19
                        End If
                        If node.Name = "Précipitation_dern_24h" Then
                            node.InnerText = t20
                        End If
                        If node.Name = "Indice_UV" Then
                            node.InnerText = t22
                        End If
                    Next
                    ' Only Texte children of Commentaires receive t13. If Commentaires is missing,
                    ' the exception skips Save, so the field values set above are not written
                    ' either.
                    For Each node As XmlElement In fichier_commentaires_xml.DocumentElement("Commentaires").ChildNodes

                        If node.Name = "Texte" Then
                            node.InnerText = t13
                        End If

                    Next

                    ' Save is reached only when both loops finish without an exception.
                    fichier_commentaires_xml.Save(location_fichier_météo)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If


        End If

    End Sub
    Private Sub ExporterEnFormatMicrosoftWordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExporterEnFormatMicrosoftWordToolStripMenuItem.Click
        ' The timer is stopped so no auto-save runs while the dialog is open or the file is being
        ' written. It is restarted afterwards, whether or not a file was written.
        Sauvegarde_automatique.Stop()
        Dim myDialog As New SaveFileDialog
        myDialog.DefaultExt = "*.rtf"
        ' Both filter choices get the same plain-text content below; only the extension differs.
        myDialog.Filter = "Format RTF (*.rtf)|*.rtf|Document Word 97-2003 (*.doc)|*.doc"
        myDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Atelier Météo\"

        'Verification de l'existence du dossier de documents + Création de ce dernier si inexistant
        If System.IO.File.Exists(Environment.SpecialFolder.MyDocuments & "\Atelier Météo") Then
        Else
            Dim folderName As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Atelier Météo"
            System.IO.Directory.CreateDirectory(folderName)
        End If


        If myDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                t13 = ""
            Else
                t13 = RichTextBox1.Text
            End If
            Dim _AppPath As String
            _AppPath = myDialog.FileName
            Dim _DataStream As FileStream
            ' File.Create followed by Close creates an empty file, or empties an existing one,
            ' before StreamWriter opens it.
            _DataStream = File.Create(_AppPath)
            _DataStream.Close()
            Dim _write As StreamWriter
            _write = New StreamWriter(_AppPath)
            _write.WriteLine(t1)
            _write.WriteLine(t2)
            _write.WriteLine(t3)
            _write.WriteLine(t4)
            _write.WriteLine(t5)
            _write.WriteLine(t6)
            _write.WriteLine(t7)
            _write.WriteLine(t8)
            _write.WriteLine(t9)
            _write.WriteLine(t10)
            _write.WriteLine(t11)
            _write.WriteLine(t12)
            _write.WriteLine(t14)
            _write.WriteLine(t15)
            _write.WriteLine(t16)
            _write.WriteLine(t17)
            _write.WriteLine(t18)
            _write.WriteLine(t19)
            _write.WriteLine(t20)
            _write.WriteLine(t21)
            _write.WriteLine(t22)

            _write.WriteLine(t13)
            _write.Close()

            ' Resets the weather baseline, so FormClosing treats the exported text as unchanged.
            taille_fichier_météo = RichTextBox1.TextLength
        End If
        Sauvegarde_automatique.Start()
    End Sub
    Private Sub QuitterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem1.Click
        ' Close raises FormClosing, so the modification check and confirmation still apply.
        Me.Close()
    End Sub
    Private Sub ÀProposDeCeLogicielToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÀProposDeCeLogicielToolStripMenuItem1.Click
        AboutBox_zenretix_sm.Show()
    End Sub
    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click
        Aide.Show()
        Aide.choix_problème.Text = "Problèmes avec ZENRETIX ReportReader"
    End Sub

    Private Sub VisiterNotreSiteWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisiterNotreSiteWebToolStripMenuItem.Click
        ' A setting chooses between the built-in browser form and opening the site's address
        ' through the system's default handler.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()

        Else
            Dim p As System.Diagnostics.Process
            p = New System.Diagnostics.Process
            p.StartInfo.FileName = "http://www.atelier-meteo.example/"
            p.StartInfo.Verb = "Open"
            p.StartInfo.CreateNoWindow = True
            p.Start()
        End If
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Local time, in the current culture's short format.
        Dim h As Date = TimeOfDay
        RichTextBox1.SelectedText = h.ToString("t")
    End Sub


    Private Sub HeureClassiqueLocaleformatHhmmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeureClassiqueLocaleformatHhmmToolStripMenuItem.Click
        Dim h As Date = TimeOfDay
        RichTextBox1.SelectedText = h.ToString("t")
    End Sub

    ''' <summary>
    ''' "T" adds seconds through the long time format.
    ''' </summary>
    Private Sub HeurePréciseformatHhmmssToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeurePréciseformatHhmmssToolStripMenuItem.Click
        Dim h As Date = TimeOfDay
        RichTextBox1.SelectedText = h.ToString("T")
    End Sub

    Private Sub HeureClassiqueUTCformatHhmmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeureClassiqueUTCformatHhmmToolStripMenuItem.Click
        ' UTC time, formatted with the current culture's short time pattern.
        Dim h As Date = Date.UtcNow
        RichTextBox1.SelectedText = h.ToString("t")
    End Sub

    Private Sub HeurePréciseUTCformatHhmmssToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeurePréciseUTCformatHhmmssToolStripMenuItem.Click
        Dim h As Date = Date.UtcNow
        RichTextBox1.SelectedText = h.ToString("T")
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Aide.Show()
        Aide.choix_problème.Text = "Problèmes avec ZENRETIX ReportReader"
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click, CollerToolStripButton1.Click, CollerToolStripMenuItem.Click
        ' Paste goes to whichever rich box has focus. When neither has focus, nothing happens; cut
        ' and copy below follow the same rule.
        If RichTextBox1.Focused = True Then
            RichTextBox1.Paste()
        ElseIf RichTextBox_chasse.Focused = True Then
            RichTextBox_chasse.Paste()
        End If
    End Sub
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click, CouperToolStripButton1.Click, CouperToolStripMenuItem1.Click
        If RichTextBox1.Focused = True Then
            RichTextBox1.Cut()
        ElseIf RichTextBox_chasse.Focused = True Then
            RichTextBox_chasse.Cut()
        End If
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click, CopierToolStripButton1.Click, CopierToolStripMenuItem1.Click
        If RichTextBox1.Focused = True Then
            RichTextBox1.Copy()
        ElseIf RichTextBox_chasse.Focused = True Then
            RichTextBox_chasse.Copy()
        End If
    End Sub


End Class
