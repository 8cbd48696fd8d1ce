Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Xml

Public Class ReportReaderTests

    ''' <summary>
    ''' The notes box shows this text when a report has no notes, and saving it writes empty notes.
    ''' </summary>
    Private Const Invite As String = "Ajouter des notes sur le rapport ici"

    ''' <summary>
    ''' Profil neuf, modèles à côté du programme (Application.StartupPath, ici l'hôte des tests) et un
    ''' dossier vide pour les rapports.
    ''' </summary>
    Private Function Préparer() As String
        ' Resets the settings and both answer queues, so no answer left by an earlier test lands
        ' on this test's boxes. Dialogues.Start also binds its watcher to the current thread.
        FreshProfile()
        MessageBoxes.Start()
        Dialogues.Start()
        ' The program loads its templates from StartupPath, which here belongs to the test host.
        ' The templates shipped beside the test assembly are copied there, overwriting any copy an
        ' earlier test changed.
        Dim modèles = Path.Combine(Application.StartupPath, "Ressources", "Modéles")
        Directory.CreateDirectory(modèles)
        For Each modèle In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Modéles"))
            File.Copy(modèle, Path.Combine(modèles, Path.GetFileName(modèle)), True)
        Next
        ' Each call makes a new GUID-named folder, so report files from different tests never
        ' meet.
        Dim dossier = Path.Combine(Path.GetTempPath(), "rapports-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dossier)
        Return dossier
    End Function

    ''' <summary>Un rapport météo tel que fenetre1 l'enregistre : le modèle copié puis rempli.</summary>
    Private Function RapportMétéo(dossier As String) As String
        Dim chemin = Path.Combine(dossier, "Châlons.smmr")
        Dim xml As New XmlDocument
        xml.Load(Path.Combine(Application.StartupPath, "Ressources", "Modéles", "document.smmr"))
        ' Only the two fields the tests look for are filled; everything else is left as the
        ' template has it.
        xml.DocumentElement("Informations")("VilleetDate").InnerText = "Ville: Châlons le 01/06/2012"
        xml.DocumentElement("Informations")("Température").InnerText = "21 °C"
        xml.Save(chemin)
        Return chemin
    End Function

    Private Function Ouvrir(chemin As String) As RalviLio.ZENRETIX_ReportReader
        Dim rr = Forms.ZENRETIX_ReportReader
        rr.Show()
        ' The file answer is queued before the click, so the watcher types the path as soon as the
        ' open box appears.
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(chemin))
        rr.ToolStripButton31.PerformClick()
        Return rr
    End Function

    ''' <summary>
    ''' Reads one element straight from the saved XML (root, then section, then element), so what
    ''' was written is checked apart from the form.
    ''' </summary>
    Private Function Texte(chemin As String, section As String, élément As String) As String
        Dim xml As New XmlDocument
        xml.Load(chemin)
        Return xml.DocumentElement(section)(élément).InnerText
    End Function

    <Fact>
    Public Sub Un_rapport_météo_enregistré_fermé_puis_rouvert_garde_ses_champs()
        Dim rapport = RapportMétéo(Préparer())
        Dim rr = Ouvrir(rapport)
        ' A field's value appears with its label in front: the 21 °C in Température shows as
        ' Température: 21 °C.
        Assert.Contains("Ville: Châlons le 01/06/2012", rr.RichTextBox2.Text)
        Assert.Contains("Température: 21 °C", rr.RichTextBox2.Text)
        Assert.Equal(Invite, rr.RichTextBox1.Text)
        ' A loaded report hides the start label and enables the Word export.
        Assert.False(rr.Label_start.Visible)
        Assert.True(rr.ExporterEnFormatMicrosoftWordToolStripMenuItem.Enabled)
        Dim relevé = rr.RichTextBox2.Text
        rr.RichTextBox1.Text = "Cumulonimbus à l'ouest."
        ' A report opened from a file is saved by ToolStripButton32 over that same file without
        ' asking for a name. The notes go to Commentaires/Texte.
        rr.ToolStripButton32.PerformClick()
        Assert.Equal("Cumulonimbus à l'ouest.", Texte(rapport, "Commentaires", "Texte"))
        ' Enregistré : la fermeture ne pose pas de question.
        rr.Close()
        Assert.True(rr.IsDisposed)

        rr = Ouvrir(rapport)
        ' Reopening the file must rebuild the same field text and the saved notes.
        Assert.Equal(relevé, rr.RichTextBox2.Text)
        Assert.Equal("Cumulonimbus à l'ouest.", rr.RichTextBox1.Text)
        rr.Close()

        ' Ouvert au lancement (réglage des options) : il s'enregistre et s'imprime aussi.
        Settings.ZENRETIX_RR_lancement_bd_ouvrir = True
        ' With the launch setting on, the open box appears during Show, so its answer is queued
        ' before Show.
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(rapport))
        rr = Forms.ZENRETIX_ReportReader
        rr.Show()
        Assert.Equal("Cumulonimbus à l'ouest.", rr.RichTextBox1.Text)
        Assert.True(rr.EnregistrerToolStripMenuItem.Enabled AndAlso rr.ImprimerLeRapportÉcritToolStripMenuItem.Enabled)
        rr.Close()
    End Sub

    <Fact>
    Public Sub Fermer_avec_des_notes_modifiées_demande_et_suit_la_réponse()
        Dim rapport = RapportMétéo(Préparer())
        Dim rr = Ouvrir(rapport)
        rr.RichTextBox1.Text = "Orage au loin."
        ' Cancel in the confirmation box stops the close, so the form is not disposed.
        Dialogues.Réponses.Enqueue(Sub(f) CType(f, RalviLio.ZENRETIX_ReportReader_confirmation).Cancel_Button.PerformClick())
        rr.Close()
        Assert.False(rr.IsDisposed)
        ' The question names how many reports are unsaved and their file names.
        Assert.Contains(" 1 rapport(s) (Châlons.smmr)", Forms.ZENRETIX_ReportReader_confirmation.question.Text)

        ' Enregistrer saves the notes and then lets the close go through.
        Dialogues.Réponses.Enqueue(Sub(f) CType(f, RalviLio.ZENRETIX_ReportReader_confirmation).Enregistrer_Button.PerformClick())
        rr.Close()
        Assert.True(rr.IsDisposed)
        Assert.Equal("Orage au loin.", Texte(rapport, "Commentaires", "Texte"))
    End Sub

    <Fact>
    Public Sub Enregistrer_sans_notes_écrit_des_notes_vides()
        Dim rapport = RapportMétéo(Préparer())
        Dim rr = Ouvrir(rapport)
        ' Notes equal to the placeholder count as no notes.
        rr.RichTextBox1.Text = Invite
        rr.ToolStripButton32.PerformClick()
        Assert.Equal("", Texte(rapport, "Commentaires", "Texte"))
        ' Enregistrer sous aussi.
        Dim copie = Path.Combine(Path.GetDirectoryName(rapport), "copie.smmr")
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(copie))
        ' ToolStripButton33 saves under a new name, and the copy gets empty notes too.
        rr.ToolStripButton33.PerformClick()
        Assert.Equal("", Texte(copie, "Commentaires", "Texte"))
        rr.Close()
    End Sub

    <Fact>
    Public Sub Un_nouveau_rapport_reste_ouvert_quand_l_enregistrement_demandé_à_la_fermeture_est_annulé()
        Dim chasse = Path.Combine(Préparer(), "Chasse du 2 juin.smcr")
        Dim rr = Forms.ZENRETIX_ReportReader
        rr.Show()
        ' Tab 1 holds the chase report, which has no file until its first save.
        rr.TabControl2.SelectedIndex = 1
        rr.TextBox2.Text = "Léa"
        ' La boîte d'enregistrement s'ouvre depuis le bouton : il est cliqué hors de la veille.
        Dim enregistrer As Action(Of Form) = Sub(f) f.BeginInvoke(New Action(AddressOf CType(f, RalviLio.ZENRETIX_ReportReader_confirmation).Enregistrer_Button.PerformClick))
        Dialogues.Réponses.Enqueue(enregistrer)
        ' The second answer cancels the save box that Enregistrer opens. The close is then given
        ' up and the report stays marked modified, "1".
        Dialogues.Réponses.Enqueue(Sub(f) f.DialogResult = DialogResult.Cancel)
        rr.Close()
        Assert.False(rr.IsDisposed)
        Assert.Equal("1", rr.modification_fichier_chasse)

        Dialogues.Réponses.Enqueue(enregistrer)
        ' This time the save box gets a path, so the close completes and the typed first name
        ' reaches Fiche_signalitique/Prénom.
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(chasse))
        rr.Close()
        Assert.True(rr.IsDisposed)
        Assert.Equal("Léa", Texte(chasse, "Fiche_signalitique", "Prénom"))
    End Sub

    <Fact>
    Public Sub Le_rapport_de_chasse_est_enregistré_effacé_puis_rouvert()
        Dim chasse = Path.Combine(Préparer(), "Chasse du 1er juin.smcr")
        ' The window title is this setting followed by either the file name or the unsaved marker.
        Settings.ZENRETIX_API_Vers_ZENRETIX_ReportReader_Titre = "ZENRETIX ReportReader 2.1"
        Dim rr = Forms.ZENRETIX_ReportReader
        rr.Show()
        rr.TabControl2.SelectedIndex = 1
        rr.TextBox1.Text = "Martin"
        rr.TextBox2.Text = "Léa"
        ' Un rapport commencé n'a pas encore de fichier.
        Assert.Equal("ZENRETIX ReportReader 2.1 - 'rapport non enregistré'", rr.Text)
        ' ToolStripButton41 is already enabled while the chase report has no file.
        Assert.True(rr.ToolStripButton41.Enabled)
        rr.TextBox9.Text = "24 °C"
        rr.CheckBox3.Checked = True
        rr.TextBox18.Text = "Grêlons de 2 cm"
        rr.RichTextBox_chasse.Text = "Supercellule au sud."
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(chasse))
        ' The first save of a chase report asks for a name. Each field goes to its own XML
        ' section, and the checked box is written as the text True.
        rr.ToolStripButton32.PerformClick()
        Assert.Equal("Martin", Texte(chasse, "Fiche_signalitique", "Nom"))
        Assert.Equal("Léa", Texte(chasse, "Fiche_signalitique", "Prénom"))
        Assert.Equal("24 °C", Texte(chasse, "Conditions", "Température"))
        Assert.Equal("True", Texte(chasse, "Description", "Grêle"))
        Assert.Equal("Supercellule au sud.", Texte(chasse, "Commentaires", "Texte"))
        ' After the save, the title carries the file name.
        Assert.Equal("ZENRETIX ReportReader 2.1 - Chasse du 1er juin.smcr", rr.Text)

        ' ToolStripButton19 empties the chase fields, unchecks CheckBox3 and marks the report
        ' modified.
        rr.ToolStripButton19.PerformClick()
        Assert.Equal("", rr.TextBox2.Text & rr.TextBox9.Text & rr.TextBox18.Text & rr.RichTextBox_chasse.Text)
        Assert.False(rr.CheckBox3.Checked)
        Assert.Equal("1", rr.modification_fichier_chasse)

        Dialogues.Réponses.Enqueue(Dialogues.Fichier(chasse))
        ' Opening a .smcr file switches to tab 1 and fills the fields back from the file.
        rr.ToolStripButton31.PerformClick()
        Assert.Equal(1, rr.TabControl2.SelectedIndex)
        Assert.Equal("Léa", rr.TextBox2.Text)
        Assert.Equal("Grêlons de 2 cm", rr.TextBox18.Text)
        Assert.True(rr.CheckBox3.Checked)
        Assert.Equal("Supercellule au sud.", rr.RichTextBox_chasse.Text)
        ' Le rapport rouvert n'est pas modifié ; une modification ne redemande pas de nom.
        Assert.Equal("0", rr.modification_fichier_chasse)
        rr.TextBox2.Text = "Léa B."
        Assert.Equal("1", rr.modification_fichier_chasse)
        ' A report that already has a file is saved to it with no box, and the flag goes back to
        ' "0".
        rr.ToolStripButton32.PerformClick()
        Assert.Equal("Léa B.", Texte(chasse, "Fiche_signalitique", "Prénom"))
        Assert.Equal("0", rr.modification_fichier_chasse)
        rr.Close()
        Assert.True(rr.IsDisposed)
    End Sub

    <Fact>
    Public Sub L_export_RTF_écrit_les_champs_puis_les_notes()
        Dim dossier = Préparer()
        Dim rr = Ouvrir(RapportMétéo(dossier))
        rr.RichTextBox1.Text = "Ciel voilé."
        Dim rtf = Path.Combine(dossier, "Châlons.rtf")
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(rtf))
        rr.ToolStripButton34.PerformClick()
        Dim lignes = File.ReadAllLines(rtf)
        ' The export writes one value per line: 22 lines in all, VilleetDate first, the
        ' temperature value at index 6 and the notes last.
        Assert.Equal(22, lignes.Length)
        Assert.Equal("Ville: Châlons le 01/06/2012", lignes(0))
        Assert.Equal("21 °C", lignes(6))
        Assert.Equal("Ciel voilé.", lignes(21))
        rr.Close()
    End Sub

    <Fact>
    Public Sub Un_ancien_rapport_est_converti_au_format_du_modèle_une_seule_fois()
        Dim ancien = Path.Combine(Préparer(), "ancien.smmr")
        ' Old reports are plain lines read by position. The first feeds VilleetDate, the second
        ' the observation time, the seventh Pression, the eighth Température_haute and the last
        ' the notes.
        File.WriteAllLines(ancien, {"Châlons", "14:00", "Nuageux", "18 °C", "20 km/h", "Ouest", "1015 hPa", "22 °C", "70 %", "10 km", "12 °C", "17 °C", "Notes d'avant."})
        Dim rr = Forms.ZENRETIX_ReportReader
        rr.Show()
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(ancien))
        ' ToolStripButton37 rewrites the chosen file in place in the template's XML format, then
        ' shows it.
        rr.ToolStripButton37.PerformClick()
        Assert.Equal("Ville: Châlons", Texte(ancien, "Informations", "VilleetDate"))
        Assert.Equal("1015 hPa", Texte(ancien, "Informations", "Pression"))
        Assert.Equal("22 °C", Texte(ancien, "Informations", "Température_haute"))
        Assert.Contains("Heure d'observation: 14:00", rr.RichTextBox2.Text)
        Assert.Equal("Notes d'avant.", rr.RichTextBox1.Text.Trim())

        ' La deuxième ligne du format du modèle porte sa version : le rapport n'est plus converti.
        Dialogues.Réponses.Enqueue(Dialogues.Fichier(ancien))
        rr.ToolStripButton37.PerformClick()
        ' The second conversion is refused with a message, and the file stays as the first
        ' conversion wrote it.
        Assert.Contains(MessageBoxes.Seen, Function(m) m.StartsWith("Conversion impossible: Ce rapport est déjà enregistré"))
        Assert.Equal("Ville: Châlons", Texte(ancien, "Informations", "VilleetDate"))
        rr.Close()
    End Sub

    <Fact>
    Public Sub Un_modèle_illisible_est_signalé_et_l_ancien_rapport_reste_entier()
        Dim dossier = Préparer()
        Dim ancien = Path.Combine(dossier, "ancien.smmr")
        File.WriteAllLines(ancien, {"Châlons", "14:00", "Nuageux", "18 °C"})
        Dim avant = File.ReadAllBytes(ancien)
        Dim modèle = Path.Combine(Application.StartupPath, "Ressources", "Modéles", "document.smmr")
        ' The template becomes a bare root element with no sections, so nothing can be filled into
        ' it.
        File.WriteAllText(modèle, "<ZENRETIX_ReportReader version=""2.0"" />")
        Try
            Dim rr = Forms.ZENRETIX_ReportReader
            rr.Show()
            Dialogues.Réponses.Enqueue(Dialogues.Fichier(ancien))
            rr.ToolStripButton37.PerformClick()
            Assert.Contains(MessageBoxes.Seen, Function(m) m.StartsWith("Conversion impossible: La conversion du rapport a échoué"))
            Assert.DoesNotContain(MessageBoxes.Seen, Function(m) m.StartsWith("Conversion de compatibilité réussie"))
            ' A failed conversion must leave the old file unchanged byte for byte and show no
            ' success message.
            Assert.Equal(avant, File.ReadAllBytes(ancien))

            Dialogues.Réponses.Enqueue(Dialogues.Fichier(Path.Combine(dossier, "copie.smmr")))
            rr.ToolStripButton33.PerformClick()
            ' Saving under a new name then reports that the report could not be saved.
            Assert.Contains(MessageBoxes.Seen, Function(m) m.StartsWith("ZENRETIX ReportReader: Le rapport n'a pas pu être enregistré."))
            rr.Close()
        Finally
            ' The shipped template is put back even when an assertion fails, so later tests load a
            ' valid one.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ressources", "Modéles", "document.smmr"), modèle, True)
        End Try
    End Sub

    <Fact>
    Public Sub L_impression_dessine_le_texte_du_rapport_page_après_page()
        Dim rr = Ouvrir(RapportMétéo(Préparer()))
        ' 150 lines of notes need more than one page, so printing must carry on to further pages.
        rr.RichTextBox1.Text = String.Join(vbCrLf, Enumerable.Repeat("Ligne de notes sur l'orage.", 150))
        ' Sans imprimante sous Mono, PrintDocument.Print échoue avant PrintPage : les pages sont
        ' demandées au gestionnaire comme le fait l'aperçu, sur des pages en mémoire.
        Dim pages As New List(Of Bitmap)
        Dim encore As Boolean
        Do
            Dim page As New Bitmap(850, 1100)
            Using g = Graphics.FromImage(page)
                g.Clear(Color.White)
                ' 100 px margins on an 850 × 1100 page leave a 650 × 900 area for the text.
                Dim e As New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), New PageSettings())
                ' The handler is private, so it is called by reflection with PrintDocument1 as
                ' sender, as a print loop would call it.
                rr.GetType().GetMethod("PrintDocument_PrintPage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(rr, New Object() {rr.PrintDocument1, e})
                encore = e.HasMorePages
            End Using
            pages.Add(page)
        Loop While encore AndAlso pages.Count < 10
        Assert.InRange(pages.Count, 2, 9)
        For Each page In pages
            ' Each page must have at least one dark pixel (red below 128) inside the margin area.
            Dim encre = Enumerable.Range(0, 650).Any(Function(x) Enumerable.Range(100, 900).Any(Function(y) page.GetPixel(100 + x, y).R < 128))
            Assert.True(encre)
        Next
        ' Ne_pas_enregistrer lets the window close without saving the long notes.
        Dialogues.Réponses.Enqueue(Sub(f) CType(f, RalviLio.ZENRETIX_ReportReader_confirmation).Ne_pas_enregistrer_Button.PerformClick())
        rr.Close()
        Assert.True(rr.IsDisposed)
    End Sub

    <Fact>
    Public Sub L_envoi_enregistre_d_abord_et_un_fichier_absent_donne_le_message_de_l_éditeur()
        Dim rapport = RapportMétéo(Préparer())
        Dim rr = Ouvrir(rapport)
        rr.RichTextBox1.Text = "À transmettre."
        ' Sending saves the report first, so the notes are already in the file when the mail form
        ' opens.
        rr.DepuisOfficeOutlookToolStripMenuItem.PerformClick()
        Dim envoi = Forms.Envoi_mail
        Assert.True(envoi.Visible)
        Assert.Equal("À transmettre.", Texte(rapport, "Commentaires", "Texte"))

        envoi.TextBox_mail.Text = "moi@exemple.fr"
        envoi.TextBox_correspondant.Text = "toi@exemple.fr"
        envoi.TextBox_mot_de_passe.Text = "secret"
        ' With the file deleted, OK shows one message naming Châlons.smmr and another reporting
        ' the failed send to the recipient.
        File.Delete(rapport)
        envoi.OK_Button.PerformClick()
        Assert.Contains(MessageBoxes.Seen, Function(m) m.Contains("Châlons.smmr"))
        Assert.Contains(MessageBoxes.Seen, Function(m) m.StartsWith("Erreur lors de l'envoi: Impossible d'envoyer votre rapport à toi@exemple.fr."))
    End Sub

End Class

''' <summary>
''' Répond, depuis la boucle de messages, aux boîtes modales du rapport (choix de fichier,
''' confirmation de fermeture) : chaque réponse s'applique à la prochaine boîte affichée, la
''' dernière ouverte quand l'une s'ouvre depuis l'autre.
''' </summary>
Friend Module Dialogues
    ''' <summary>
    ''' Answers run in order, one per tick, on the topmost modal box. An answer stays queued until
    ''' some box is showing.
    ''' </summary>
    Friend ReadOnly Réponses As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' A Forms timer ticking every 100 ms through the message loop of the thread that called Start.
    ''' </summary>
    Private WithEvents Veille As System.Windows.Forms.Timer
    Private Fil As Threading.Thread

    Friend Sub Start()
        Réponses.Clear()
        ' The timer is rebuilt when Start runs on a different thread, because a Forms timer ticks
        ' only through the message loop of the thread that created it.
        If Veille Is Nothing OrElse Fil IsNot Threading.Thread.CurrentThread Then
            If Veille IsNot Nothing Then Veille.Dispose()
            Veille = New System.Windows.Forms.Timer With {.Interval = 100}
            Fil = Threading.Thread.CurrentThread
        End If
        Veille.Start()
    End Sub

    Private Sub Veille_Tick(sender As Object, e As EventArgs) Handles Veille.Tick
        ' Forms whose type is named MessageBoxForm are skipped, since message boxes are answered
        ' through MessageBoxes. LastOrDefault takes the most recently opened modal form, so a box
        ' opened from another box gets the answer.
        Dim boîte = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso f.GetType().Name <> "MessageBoxForm")
        ' Nothing is dequeued while no box is showing, so an answer always waits for its own box.
        If boîte IsNot Nothing AndAlso Réponses.Count > 0 Then Réponses.Dequeue()(boîte)
    End Sub

    ''' <summary>Tape le nom du fichier dans la boîte Ouvrir/Enregistrer puis la valide.</summary>
    Friend Function Fichier(chemin As String) As Action(Of Form)
        Return Sub(f)
                   Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
                   ' The modal form's private owner field leads to the FileDialog. Its file name
                   ' combo and open/save button are private too, so all three are reached with
                   ' NonPublic reflection.
                   Dim boîte = f.GetType().GetField("owner", flags).GetValue(f)
                   CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(boîte), ComboBox).Text = chemin
                   CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(boîte), Button).PerformClick()
               End Sub
    End Function
End Module
