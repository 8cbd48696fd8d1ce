' Displays and saves two kinds of XML report in one form: weather reports, whose bulletin values
' are gathered into the fields t1 to t22 and joined into one text beside editable notes, and
' hunting reports, whose elements fill text boxes and check boxes. ouverture_document chooses the
' branch from the file extension. Each branch records the file location, the file name and a
' baseline, either the notes length or a snapshot of the fields, that the change flags are
' compared against. Saving reloads or copies the XML and writes it back. Printing and e-mail work
' from whichever report tab is selected.
Imports System.IO
Imports System.Xml

Partial Public Class ZENRETIX_ReportReader
    Inherits Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Pieces of the weather report text, filled from the Informations element in
    ''' ouverture_document; t3, t4, t6, t11 and t21 are set there to a separator line and blank
    ''' lines, and t13 holds the notes.
    ''' </summary>
    Private t1 As String = Nothing
    Private t2 As String = Nothing
    Private t3 As String = Nothing
    Private t4 As String = Nothing
    Private t5 As String = Nothing
    Private t6 As String = Nothing
    Private t7 As String = Nothing
    Private t8 As String = Nothing
    Private t9 As String = Nothing
    Private t10 As String = Nothing
    Private t11 As String = Nothing
    Private t12 As String = Nothing
    Private t13 As String = Nothing
    Private t14 As String = Nothing
    Private t15 As String = Nothing
    Private t16 As String = Nothing
    Private t17 As String = Nothing
    Private t18 As String = Nothing
    Private t19 As String = Nothing
    Private t20 As String = Nothing
    Private t21 As String = Nothing
    Private t22 As String = Nothing
    Private ck1s As String = Nothing
    Private ck2s As String = Nothing
    Private ck3s As String = Nothing
    Private ck4s As String = Nothing
    Private ck5s As String = Nothing
    Private ck6s As String = Nothing
    Private ck7s As String = Nothing
    ''' <summary>
    ''' Values of TextBox2 to TextBox18 as last opened or saved, recorded by
    ''' Rapport_chasse_enregistré as the baseline for spotting later edits.
    ''' </summary>
    Private tb1s As String = Nothing
    Private tb2s As String = Nothing
    Private tb3s As String = Nothing
    Private tb4s As String = Nothing
    Private tb5s As String = Nothing
    Private tb6s As String = Nothing
    Private tb7s As String = Nothing
    Private tb8s As String = Nothing
    Private tb9s As String = Nothing
    Private tb10s As String = Nothing
    Private tb11s As String = Nothing
    Private tb12s As String = Nothing
    Private tb13s As String = Nothing
    Private tb14s As String = Nothing
    Private tb15s As String = Nothing
    Private tb16s As String = Nothing
    Private tb17s As String = Nothing
    Private tb18s As String = Nothing
    Private tbcs As String = Nothing
    ''' <summary>
    ''' The flags are Strings holding "0" or "1"; integer literals assigned to them are converted to
    ''' text, and comparisons with numbers such as aucun_enregistrement = 0 convert the text back to
    ''' a number.
    ''' </summary>
    Public premiere_ouverture As String = "0"
    Public premiere_ouverture_document_météo As String = "0"
    Public premiere_ouverture_chasse As String = "0"
    Public autorisation As String = "0"
    Public autorisation_textbox As String = "1"
    Public autorisation_textbox_ouverture As String = "0"
    Public version As String = ""
    Public global_doc_filename As String = ""
    Public modification_fichier As String = 0
    Public modification_textbox As String = 0
    ''' <summary>
    ''' Baseline length of the notes, stored as text, taken from TextLength when a report is opened
    ''' or saved.
    ''' </summary>
    Public taille_fichier_météo As String = Nothing
    Public taille_fichier_chasse As String = Nothing
    Public location_fichier_météo As String = Nothing
    Public location_fichier_chasse As String = Nothing
    Public location_fichier_chasse_temporaire As String = Nothing
    Public location_fichier_météo_temporaire As String = Nothing
    Public modification_fichier_météo As String = 0
    Public modification_fichier_chasse As String = 0
    ''' <summary>
    ''' While "0", Enregistrement_chasse asks for a file name and copies the template;
    ''' Rapport_chasse_enregistré sets it to "1".
    ''' </summary>
    Public aucun_enregistrement As String = 0
    Public calc1 As String = 0
    Public calc2 As String = 0
    Public nom_fichier As String = Nothing
    Public nom_fichier_météo As String = Nothing
    Public nom_fichier_chasse As String = Nothing
    Public lien_enregistrement As String = Nothing
    Private texte_temporaire As String = Nothing
    ''' <summary>
    ''' Text still waiting to be printed, kept between the PrintPage events of one print job.
    ''' </summary>
    Private texte_à_imprimer As String = Nothing

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Ouverture d'un rapport météo (*.smmr) ou d'un rapport de chasse (*.smcr)
    Friend Sub ouverture_document()
        ' CreateDirectory has no effect when the folder exists, so the dialog can always start in
        ' it.
        Dim dossier As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive"
        Directory.CreateDirectory(dossier)
        OpenFileDialog1.InitialDirectory = dossier & "\"
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Try
            Dim rapport As New XmlDocument
            ' With no resolver, external DTDs and entities referenced by the file are not fetched
            ' while loading.
            rapport.XmlResolver = Nothing
            rapport.Load(OpenFileDialog1.FileName)
            ' The extension is compared in lower case, so ".SMCR" also opens as a hunting report;
            ' every other extension goes to the weather branch.
            If OpenFileDialog1.FileName.ToLower.EndsWith(".smcr") Then
                ' Les champs sont remplis avant que la comparaison ne soit permise : l'ouverture
                ' elle-même ne compte pas comme une modification du rapport de chasse.
                premiere_ouverture_chasse = 1
                autorisation_textbox_ouverture = 0
                ' Each child is matched by exact element name; unknown elements are ignored, and
                ' fields whose element is absent keep their current text. A missing section gives
                ' Nothing, and the resulting exception is shown by the outer Catch.
                For Each l As XmlElement In rapport.DocumentElement("Fiche_signalitique").ChildNodes
                    If l.Name = "Nom" Then TextBox1.Text = l.InnerText
                    If l.Name = "Prénom" Then TextBox2.Text = l.InnerText
                    If l.Name = "Lieu_installation" Then TextBox3.Text = l.InnerText
                    If l.Name = "Précisions_lieu" Then TextBox4.Text = l.InnerText
                    If l.Name = "Date_début" Then TextBox5.Text = l.InnerText
                    If l.Name = "Heure_début" Then TextBox7.Text = l.InnerText
                    If l.Name = "Date_fin" Then TextBox6.Text = l.InnerText
                    If l.Name = "Heure_fin" Then TextBox8.Text = l.InnerText
                Next
                For Each l As XmlElement In rapport.DocumentElement("Conditions").ChildNodes
                    If l.Name = "Température" Then TextBox9.Text = l.InnerText
                    If l.Name = "Point_rosée" Then TextBox10.Text = l.InnerText
                    If l.Name = "Vitesse_direction_vent" Then TextBox11.Text = l.InnerText
                    If l.Name = "Pression" Then TextBox12.Text = l.InnerText
                    If l.Name = "Humidité" Then TextBox13.Text = l.InnerText
                Next
                For Each l As XmlElement In rapport.DocumentElement("Description").ChildNodes
                    If l.Name = "Km_séparation" Then TextBox14.Text = l.InnerText
                    If l.Name = "Taille" Then TextBox16.Text = l.InnerText
                    ' Les cases à cocher sont enregistrées sous la forme "True" ou "False".
                    If l.Name = "Vent" Then CheckBox1.Checked = (l.InnerText = "True")
                    If l.Name = "Vent_précisions" Then TextBox15.Text = l.InnerText
                    ' Only the exact text "True" checks a box; "true" or an empty value leaves it
                    ' unchecked.
                    If l.Name = "Pluie" Then CheckBox2.Checked = (l.InnerText = "True")
                    If l.Name = "Pluie_précisions" Then TextBox17.Text = l.InnerText
                    If l.Name = "Grêle" Then CheckBox3.Checked = (l.InnerText = "True")
                    If l.Name = "Grêle_précisions" Then TextBox18.Text = l.InnerText
                    If l.Name = "Tuba" Then CheckBox4.Checked = (l.InnerText = "True")
                    If l.Name = "Foudre" Then CheckBox5.Checked = (l.InnerText = "True")
                    If l.Name = "Nuages" Then CheckBox6.Checked = (l.InnerText = "True")
                    If l.Name = "Supercellules" Then CheckBox7.Checked = (l.InnerText = "True")
                Next
                RichTextBox_chasse.Text = rapport.DocumentElement("Commentaires")("Texte").InnerText
                location_fichier_chasse = OpenFileDialog1.FileName
                ' Called only once every field is filled, so the snapshot holds the loaded values
                ' and comparison is re-enabled with no pending change.
                Rapport_chasse_enregistré()
                ' Tab 1 holds the hunting report and tab 0 the weather report;
                ' EnvoyerToolStripMenuItem_Click chooses what to save from this index.
                TabControl2.SelectedIndex = 1
            Else
                ' Même lecture et même présentation que pour le rapport converti (ToolStripButton37_Click).
                For Each i As XmlElement In rapport.DocumentElement("Informations").ChildNodes
                    If i.Name = "VilleetDate" Then t1 = i.InnerText
                    If i.Name = "Heure_observation" Then t2 = i.InnerText
                    If i.Name = "Conditions" Then t5 = i.InnerText
                    If i.Name = "Température" Then t7 = i.InnerText
                    If i.Name = "Température_haute" Then t8 = i.InnerText
                    If i.Name = "Température_basse" Then t9 = i.InnerText
                    If i.Name = "Température_ressentie" Then t10 = i.InnerText
                    If i.Name = "Vitesse_vent" Then t12 = i.InnerText
                    If i.Name = "Direction_vent" Then t14 = i.InnerText
                    If i.Name = "Pression" Then t15 = i.InnerText
                    If i.Name = "Rosée" Then t16 = i.InnerText
                    If i.Name = "Humidité" Then t17 = i.InnerText
                    If i.Name = "Visibilité" Then t18 = i.InnerText
                    If i.Name = "Précipitation_dern_heure" Then t19 = i.InnerText
                    If i.Name = "Précipitation_dern_24h" Then t20 = i.InnerText
                    If i.Name = "Indice_UV" Then t22 = i.InnerText
                Next
                t13 = rapport.DocumentElement("Commentaires")("Texte").InnerText
                t3 = "-----------------------------------------------------------------------------------------------"
                t4 = ""
                t6 = ""
                t11 = ""
                t21 = ""
                ' Each value follows its label on its own line, and the blank lines t4, t6, t11
                ' and t21 separate the groups; for example an element holding "12 °C" gives the
                ' line "Température: 12 °C".
                RichTextBox2.Text = t1 & vbCrLf & t2 & vbCrLf & t3 & vbCrLf & t4 & vbCrLf & "Conditions lors de l'observation: " & t5 & vbCrLf & t6 & vbCrLf & "Température: " & t7 & vbCrLf & "Température la plus haute prévue: " & t8 & vbCrLf & "Température la plus basse prévue: " & t9 & vbCrLf & "Température ressentie: " & t10 & vbCrLf & t11 & vbCrLf & "Vitesse du vent: " & t12 & vbCrLf & "Direction du vent: " & t14 & vbCrLf & "Pression: " & t15 & vbCrLf & "Point de rosée: " & t16 & vbCrLf & "Humidité: " & t17 & vbCrLf & "Visibilité: " & t18 & vbCrLf & "Précipitation pendant la dernière heure (mm): " & t19 & vbCrLf & "Précipitation pendant les dernières 24h (mm): " & t20 & vbCrLf & t21 & vbCrLf & "Indice UV: " & t22
                ' An empty Texte element gives "", which VB treats as equal to Nothing, so the
                ' prompt text is shown instead.
                If t13 = Nothing Then
                    RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
                Else
                    RichTextBox1.Text = t13
                End If
                RichTextBox1.Enabled = True
                RichTextBox2.Enabled = True
                Label_start.Visible = False
                location_fichier_météo = OpenFileDialog1.FileName
                nom_fichier_météo = Path.GetFileName(location_fichier_météo)
                ' The notes length at opening becomes the baseline for the weather change flag,
                ' which is cleared just below.
                taille_fichier_météo = RichTextBox1.TextLength
                modification_fichier_météo = "0"
                ' Reset first so that an image from a previously opened report does not stay
                ' visible if loading fails.
                PictureBox1.Image = PictureBox1.InitialImage
                Try
                    ' The image is looked for under the full report path plus "_image.jpg", so
                    ' rapport.smmr gives rapport.smmr_image.jpg; any load failure shows the error
                    ' label and the preview instead.
                    PictureBox1.Load(location_fichier_météo & "_image.jpg")
                    Label_erreur_image.Visible = False
                    PictureBox_prévisu.Visible = False
                Catch ex As Exception
                    Label_erreur_image.Visible = True
                    PictureBox_prévisu.Visible = True
                End Try
                Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_météo
                TabControl2.SelectedIndex = 0
            End If
            ' Reached only when the whole load succeeded; a failure goes to the message box and
            ' leaves the commands as they were.
            Affichage_des_icônes_correspondant()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Enregistrement des notes du rapport météo dans le fichier ouvert
    Friend Sub enregistrement_direct()
        ' Sans rapport météo ouvert, il n'y a rien à enregistrer.
        If location_fichier_météo = Nothing Then
            Exit Sub
        End If
        Try
            Dim fichier As New XmlDocument
            fichier.XmlResolver = Nothing
            ' The file is reloaded from disk so that every other element is written back
            ' unchanged.
            fichier.Load(location_fichier_météo)
            ' Seules les notes se modifient ici : les informations du bulletin restent celles du fichier.
            ' Le texte d'invite n'est pas une note : il s'enregistre vide.
            If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                fichier.DocumentElement("Commentaires")("Texte").InnerText = ""
            Else
                fichier.DocumentElement("Commentaires")("Texte").InnerText = RichTextBox1.Text
            End If
            ' After a successful save, the current notes length becomes the new baseline and the
            ' change flag is cleared; if Save throws, both stay as they were.
            fichier.Save(location_fichier_météo)
            taille_fichier_météo = RichTextBox1.TextLength
            modification_fichier_météo = "0"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Enregistrement du rapport de chasse : le nom du fichier est demandé tant que le rapport n'a pas
    'été enregistré, et après "Enregistrer sous" (aucun_enregistrement remis à 0)
    Friend Sub Enregistrement_chasse()
        ' "0" means no file has been chosen yet for this hunting report.
        If aucun_enregistrement = 0 Then
            Dim dossier As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive"
            Directory.CreateDirectory(dossier)
            SaveFileDialog1.InitialDirectory = dossier & "\"
            If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            location_fichier_chasse = SaveFileDialog1.FileName
            ' Comme le rapport météo, le fichier part d'une copie du modèle.
            File.Copy(Application.StartupPath & "\Ressources\Modéles\Chasse.smcr", location_fichier_chasse, True)
        End If
        texte_temporaire = RichTextBox_chasse.Text
        Déclaration_enregistrement_chasse()
        ' Sets aucun_enregistrement to 1, so the next save writes straight to
        ' location_fichier_chasse without a dialog; cancelling the dialog exits before this and
        ' leaves every flag untouched.
        Rapport_chasse_enregistré()
    End Sub

    ''' <summary>
    ''' Le rapport de chasse affiché est désormais celui de location_fichier_chasse. Les valeurs des
    ''' champs sont gardées pour que TextBoxN_TextChanged signale les modifications suivantes.
    ''' </summary>
    Private Sub Rapport_chasse_enregistré()
        ' Snapshot of the fields as they now stand, compared against when the user edits them.
        tb2s = TextBox2.Text
        tb3s = TextBox3.Text
        tb4s = TextBox4.Text
        tb5s = TextBox5.Text
        tb6s = TextBox6.Text
        tb7s = TextBox7.Text
        tb8s = TextBox8.Text
        tb9s = TextBox9.Text
        tb10s = TextBox10.Text
        tb11s = TextBox11.Text
        tb12s = TextBox12.Text
        tb13s = TextBox13.Text
        tb14s = TextBox14.Text
        tb15s = TextBox15.Text
        tb16s = TextBox16.Text
        tb17s = TextBox17.Text
        tb18s = TextBox18.Text
        ' Comparison is allowed again, the file is known, no change is pending, and the notes
        ' length becomes the new baseline.
        premiere_ouverture_chasse = 1
        autorisation_textbox_ouverture = 1
        aucun_enregistrement = 1
        modification_fichier_chasse = "0"
        modification_textbox = 0
        taille_fichier_chasse = RichTextBox_chasse.TextLength
        nom_fichier_chasse = Path.GetFileName(location_fichier_chasse)
        ' The title is the configured title, a dash, and the file name without its folder.
        Me.Text = My.Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre & " - " & nom_fichier_chasse
    End Sub

    'Effacement du rapport de chasse : tous les champs et toutes les cases sont vidés
    Private Sub Effacement_chasse()
        ' Eighteen text boxes and eleven check boxes are reset; the notes box, the snapshots and
        ' the flags are left as they are.
        For Each champ As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18}
            champ.Clear()
        Next
        For Each case_à_cocher As CheckBox In New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11}
            case_à_cocher.Checked = False
        Next
    End Sub

    'Les commandes désactivées au chargement sont activées dès qu'un rapport est ouvert ou commencé
    Private Sub Affichage_des_icônes_correspondant()
        ' Commands are only enabled here, never disabled.
        EnregistrerToolStripMenuItem.Enabled = True
        EnregistrerSousToolStripMenuItem1.Enabled = True
        AperçuAvantImpressionToolStripMenuItem.Enabled = True
        ImprimerLeRapportÉcritToolStripMenuItem.Enabled = True
        EditionToolStripMenuItem1.Enabled = True
        EnregistrerToolStripButton1.Enabled = True
        CouperToolStripButton1.Enabled = True
        CollerToolStripButton1.Enabled = True
        CopierToolStripButton1.Enabled = True
        ToolStripButton3.Enabled = True
        ToolStripButton4.Enabled = True
        ToolStripButton5.Enabled = True
        ToolStripButton6.Enabled = True
        ToolStripButton7.Enabled = True
        ToolStripButton9.Enabled = True
        ExporterEnFormatMicrosoftWordToolStripMenuItem.Enabled = True
    End Sub

    'Impression et aperçu : le texte du rapport est dessiné page après page dans les marges
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage, PrintDocument2.PrintPage
        ' texte_à_imprimer garde ce qui reste à imprimer d'une page à la suivante ; vide, il vaut
        ' Nothing et l'impression suivante repart du début du rapport.
        If texte_à_imprimer = Nothing Then
            ' PrintDocument1 prints the weather report, with the bulletin followed by the notes;
            ' PrintDocument2 prints the hunting report.
            If sender Is PrintDocument1 Then
                texte_à_imprimer = RichTextBox2.Text & vbCrLf & vbCrLf & RichTextBox1.Text
            Else
                ' Each label is followed by its field values, and paired values are joined with "
                ' / ".
                texte_à_imprimer = TabPage_chasse.Text & vbCrLf & vbCrLf & _
                    Label28.Text & " " & TextBox1.Text & " " & TextBox2.Text & vbCrLf & _
                    Label29.Text & " " & TextBox3.Text & vbCrLf & _
                    Label30.Text & " " & TextBox4.Text & vbCrLf & _
                    Label31.Text & " " & TextBox5.Text & " " & TextBox7.Text & vbCrLf & _
                    Label32.Text & " " & TextBox6.Text & " " & TextBox8.Text & vbCrLf & _
                    Label33.Text & " " & TextBox9.Text & " / " & TextBox10.Text & vbCrLf & _
                    Label34.Text & " " & TextBox11.Text & " / " & TextBox12.Text & vbCrLf & _
                    Label35.Text & " " & TextBox13.Text & vbCrLf & _
                    Label36.Text & " " & TextBox14.Text & " / " & TextBox16.Text & vbCrLf & vbCrLf
                ' Only boxes 1 to 7 are printed, each checked box adding its caption and a space,
                ' so two checked boxes give both captions on one line.
                For Each case_à_cocher As CheckBox In New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7}
                    If case_à_cocher.Checked Then texte_à_imprimer &= case_à_cocher.Text & " "
                Next
                texte_à_imprimer &= vbCrLf & TextBox15.Text & vbCrLf & TextBox17.Text & vbCrLf & TextBox18.Text & vbCrLf & vbCrLf & RichTextBox_chasse.Text
            End If
        End If
        Dim caractères, lignes As Integer
        ' Measures how many characters of the remaining text fit inside the margins with the notes
        ' font; caractères receives that count.
        e.Graphics.MeasureString(texte_à_imprimer, RichTextBox1.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, caractères, lignes)
        ' Draws only the part that fits, with the same font and format used to measure it, so the
        ' count matches what is drawn.
        e.Graphics.DrawString(texte_à_imprimer.Substring(0, caractères), RichTextBox1.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        texte_à_imprimer = texte_à_imprimer.Substring(caractères)
        ' With 5000 characters of which 1800 fit, page one draws 0 to 1799 and keeps 3200, so
        ' another page follows; the last page leaves "", which counts as Nothing, so the next
        ' print job rebuilds the text.
        e.HasMorePages = texte_à_imprimer.Length > 0
    End Sub

    'Envoi du rapport par e-mail : le rapport affiché est enregistré avant l'ouverture de la fenêtre d'envoi
    Private Sub EnvoyerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnvoyerToolStripMenuItem.Click, DepuisMessagerieParDéfautToolStripMenuItem.Click, DepuisOfficeOutlookToolStripMenuItem.Click, DepuisWindowsLiveMailToolStripMenuItem.Click
        ' Tab 0 saves the weather notes into their file; any other tab saves the hunting report,
        ' possibly through the save dialog.
        If TabControl2.SelectedIndex = 0 Then
            enregistrement_direct()
        Else
            Enregistrement_chasse()
        End If
        ' The e-mail window opens even if the hunting save dialog was cancelled, because
        ' Enregistrement_chasse returns without reporting it.
        Envoi_mail.Show()
    End Sub

End Class
