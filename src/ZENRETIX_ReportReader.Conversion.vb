Imports System
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO
Imports System.IO.Path
Imports System.Globalization.TextInfo

Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text.TextRenderingHint
Imports System.Drawing.Point
Imports System.Drawing.Size

Imports Microsoft.Win32

Partial Public Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens an old-format report, converts it in place to the template structure and optionally
    ''' shows it. Three paths repeat the same steps: no report open yet, a report open with
    ''' unchanged notes, and a report open with changes, where the user is first asked to save.
    ''' </summary>
    Private Sub ToolStripButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton37.Click
        ' The first tab is selected before any dialog or message box opens, and the closing block
        ' selects it again. The handler therefore leaves tab 0 active on every path, whether the
        ' user cancels, the file is refused or the conversion succeeds.
        TabControl2.SelectedIndex = 0
        ' In VB, a String compared with = Nothing is also True for "", so both an unset path and
        ' an empty path take this first-open branch.
        If location_fichier_météo = Nothing Then
            ' Each of the four open paths builds its own dialog with the same extension, filter
            ' and starting folder. The filter lists only .smmr files, and the dialog starts in the
            ' Studio Nuage folder under the user's Documents.
            Dim openmf As New OpenFileDialog
            openmf.DefaultExt = "*.smmr"
            openmf.Filter = "Fichiers ZENRETIX ReportReader - Météorologic Reports (*.smmr)|*.smmr"
            openmf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage\"
            ' On cancel, nothing in this block runs and only the trailing reset applies.
            If openmf.ShowDialog = DialogResult.OK And openmf.FileName.Length > 0 Then
                ' Editing, saving, printing and export controls are enabled as soon as a file is
                ' picked, before its format is checked.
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
                ' Label_start is hidden as soon as a file is picked. Nothing in this handler shows
                ' it again, even when the format check or the conversion later refuses the file.
                Label_start.Visible = False

                RichTextBox1.Enabled = True
                RichTextBox2.Enabled = True
                ' The path is stored before the format check. Even when the file is refused or the
                ' conversion fails, the field is no longer empty, so the next click takes the Else
                ' branch with its change check instead of this one.
                location_fichier_météo = openmf.FileName
                ' The old format is twelve fixed lines followed by free notes. The order of these
                ' reads is the format, so no read may be moved, added or skipped.
                Dim sr As New StreamReader(openmf.FileName)

                ' t1 to t22 are fields of the form, not locals. What this read leaves in them is
                ' still there for the display step below if the read-back fails part way.
                t1 = sr.ReadLine() 'ville
                t2 = sr.ReadLine() 'heure d'observation

                t3 = sr.ReadLine() 'titre conditions
                t4 = sr.ReadLine() 'temp
                ' This unlabelled fifth line is written to Vitesse_vent by the mapping below.
                t5 = sr.ReadLine()

                ' The sixth line goes to Direction_vent in the converted file.
                t6 = sr.ReadLine() 'titre vent
                ' The seventh line goes to Pression.
                t7 = sr.ReadLine() 'pression
                ' The eighth line goes to Température_haute.
                t8 = sr.ReadLine() 'tempmax
                ' The ninth line goes to Humidité and the tenth, t10, to Visibilité.
                t9 = sr.ReadLine()
                t10 = sr.ReadLine()
                ' The eleventh line goes to Rosée.
                t11 = sr.ReadLine() 'rosée
                ' The twelfth line goes to Température_ressentie. It is the last fixed line, and
                ' everything after it counts as notes.
                t12 = sr.ReadLine()
                ' ReadToEnd returns "" rather than Nothing at the end of the stream, so a file of
                ' exactly twelve lines gives t13 = "". ReadLine past the end gives Nothing for the
                ' remaining t values.
                t13 = sr.ReadToEnd()
                ' The reader is closed before the same path is read into memory, deleted and
                ' recreated below. A StreamReader opened on a path lets others read the file but
                ' not delete it, so with the reader still open the File.Delete call would throw on
                ' Windows.
                sr.Close()


                ' The test is a substring match on the second line only. When it matches, nothing
                ' has been written yet and the file is left as it was. A file of fewer than two
                ' lines leaves t2 Nothing and is left as it was in the same way.
                If t2 Is Nothing OrElse t2.Contains("2.0") Then
                    ' OrElse stops at a Nothing t2, so Contains is never called on it. The test
                    ' matches "2.0" anywhere in the second line, so an old time line such as
                    ' "12.05" also contains it and is refused in the same way.
                    MsgBox("Ce rapport est déjà enregistré sous le dernier format ZENRETIX ReportReader." & vbCrLf & "Le processus de conversion va s'interrompre pour protéger votre rapport.", MsgBoxStyle.Exclamation, "Conversion impossible")
                Else


                    ' taille_fichier_météo is the notes length that later counts as unmodified. It
                    ' is set again after conversion and once more at the end of the handler.
                    taille_fichier_météo = RichTextBox1.TextLength

                    ' Cleared before conversion so the previous report's image is not shown beside
                    ' the new data.
                    PictureBox1.Image = PictureBox1.InitialImage

                    ' The original bytes are kept to be written back if the conversion fails.
                    Dim contenu_original As Byte() = File.ReadAllBytes(location_fichier_météo)
                    ' This local flag alone decides whether the success question is asked. It
                    ' starts False and only the Catch sets it.
                    Dim conversion_échouée As Boolean = False

                    ' Any failure while copying the template, loading, filling or saving ends in
                    ' the Catch, which writes the original bytes back and reports the error
                    ' instead of the success box.
                    Try
                        ' File.Copy without an overwrite flag throws if the target exists, so the
                        ' original must be deleted first. From this point the old report exists
                        ' only in memory.
                        File.Delete(location_fichier_météo)

                        ' The template is looked up under the executable's folder and is the only
                        ' source of the new structure.
                        File.Copy(Application.StartupPath & "\Ressources\Modéles\document.smmr", location_fichier_météo)

                        If File.Exists(Environment.SpecialFolder.MyDocuments & "\Studio Nuage") Then

                        Else
                            Dim Répertoire As String
                            ' CreateDirectory does nothing when the folder already exists, so
                            ' reaching it again is not an error.
                            Répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage"
                            Directory.CreateDirectory(Répertoire)
                        End If

                        ' This loads the template copy that now sits at the user's path, not the
                        ' old report. The old report survives only in contenu_original and in t1
                        ' to t13.
                        Dim xmlDoc As New XmlDocument
                        xmlDoc.Load(location_fichier_météo)

                        ' The template must have Informations and Commentaires under its root.
                        ' Each child is cast to XmlElement, so a comment node among them throws.
                        ' Children are matched by name, and any element not listed keeps its
                        ' template text.
                        For Each i As XmlElement In xmlDoc.DocumentElement.Item("Informations").ChildNodes
                            ' The If blocks are independent rather than ElseIf, but an element has
                            ' one name, so at most one block assigns per child and the template's
                            ' element order does not matter. For example, the old lines "Lyon" and
                            ' "14h00" become "Ville: Lyon" and "Heure d'observation: 14h00".
                            If i.Name = "VilleetDate" Then
                                ' Mapping from old-format lines to elements: t1 and t2 get a label
                                ' prefix, and t3 to t12 are copied as read.
                                i.InnerText = "Ville: " & t1
                            End If
                            ' A t2 that reaches this point never contains "2.0", because files
                            ' whose second line does were sent to the refusal message above.
                            If i.Name = "Heure_observation" Then
                                i.InnerText = "Heure d'observation: " & t2
                            End If
                            ' Conditions receives the third line, t3, which the reader marks as a
                            ' conditions title.
                            If i.Name = "Conditions" Then
                                i.InnerText = t3
                            End If

                            ' Température receives the fourth line, t4. Example: an old fourth
                            ' line "18°C" is stored here as the element text "18°C".
                            If i.Name = "Température" Then
                                i.InnerText = t4
                            End If
                            ' Température_haute receives the eighth line, t8, which the reader
                            ' marks as the maximum temperature.
                            If i.Name = "Température_haute" Then
                                i.InnerText = t8
                            End If
                            If i.Name = "Température_basse" Then
                                ' Fields the old format has no line for get the fixed text "N/A".
                                i.InnerText = "N/A"
                            End If
                            ' Température_ressentie receives t12. Four of the sixteen listed names
                            ' get "N/A", and the other twelve take t1 to t12, each line used
                            ' exactly once.
                            If i.Name = "Température_ressentie" Then
                                i.InnerText = t12
                            End If
                            ' Lines five to seven keep their order in the template: Vitesse_vent
                            ' takes t5, Direction_vent t6 and Pression t7.
                            If i.Name = "Vitesse_vent" Then
                                i.InnerText = t5
                            End If
                            If i.Name = "Direction_vent" Then
                                i.InnerText = t6
                            End If
                            If i.Name = "Pression" Then
                                i.InnerText = t7
                            End If
                            ' Rosée takes t11, while Humidité and Visibilité take t9 and t10 just
                            ' below.
                            If i.Name = "Rosée" Then
                                i.InnerText = t11
                            End If
                            If i.Name = "Humidité" Then
                                i.InnerText = t9
                            End If
                            If i.Name = "Visibilité" Then
                                i.InnerText = t10
                            End If
                            ' Both precipitation fields and Indice_UV have no source line, so like
                            ' Température_basse they always get the fixed "N/A" when the template
                            ' contains them.
                            If i.Name = "Précipitation_dern_heure" Then
                                i.InnerText = "N/A"
                            End If
                            If i.Name = "Précipitation_dern_24h" Then
                                i.InnerText = "N/A"
                            End If
                            If i.Name = "Indice_UV" Then
                                i.InnerText = "N/A"
                            End If
                        Next

                        ' Item returns Nothing when the template has no Commentaires element.
                        ' Reading ChildNodes then throws, and the Catch puts the original bytes
                        ' back.
                        For Each i As XmlElement In xmlDoc.DocumentElement.Item("Commentaires").ChildNodes
                            If i.Name = "Texte" Then
                                ' t13 holds every line after the twelfth, line breaks included, as
                                ' one notes text. InnerText escapes any markup characters in it.
                                i.InnerText = t13
                            End If
                        Next

                        ' Save writes over the path the user picked, replacing the template copy
                        ' with the filled document.
                        xmlDoc.Save(location_fichier_météo)
                    Catch ex As Exception
                        ' Setting the flag suppresses the success question, so reponse stays No
                        ' and none of the display code runs for the failed file.
                        conversion_échouée = True
                        ' The bytes read before the delete are written back to the same path. If
                        ' the delete succeeded and the copy failed, this recreates the file; if a
                        ' partly filled template is already there, this overwrites it.
                        File.WriteAllBytes(location_fichier_météo, contenu_original)
                        ' The box appends the exception's own message to the fixed French text, so
                        ' the user sees the underlying cause, such as a missing template file.
                        MsgBox("La conversion du rapport a échoué." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Conversion impossible")
                    End Try
                    ' The notes box has not been touched since the earlier baseline, so this gives
                    ' the same length again.
                    taille_fichier_météo = RichTextBox1.TextLength
                    ' Only Yes loads the report into the view; No leaves the converted file on
                    ' disk and the view without it.
                    Dim reponse As MsgBoxResult = MsgBoxResult.No
                    ' reponse starts as No so that a failed conversion falls through without a
                    ' question. YesNo + Information combines the button set and the icon flags by
                    ' addition.
                    If Not conversion_échouée Then reponse = MsgBox("Conversion de compatibilité réussie avec succès." & vbCrLf & "Le rapport converti est automatiquement enregistré." & vbCrLf & vbCrLf & "Voulez-vous ouvrir le rapport converti?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Conversion de compatibilité réussie")
                    If reponse = MsgBoxResult.Yes Then

                        ' Both boxes were already enabled when the file was picked; these lines
                        ' keep them enabled for the reloaded content.
                        RichTextBox1.Enabled = True
                        RichTextBox2.Enabled = True

                        Try
                            ' The saved file is read back instead of reusing t1 to t13, so the
                            ' view shows the stored text with its "Ville: " and "Heure
                            ' d'observation: " prefixes. From here the t variables take new
                            ' meanings: t5 is conditions, t12 wind speed, t13 notes.
                            Dim xmlDoc = New XPathDocument(location_fichier_météo)
                            ' XPathDocument gives a read-only navigator over the saved file, so
                            ' nothing in this block writes back to disk.
                            Dim xNav As XPathNavigator = xmlDoc.CreateNavigator()

                            ' The path starts at the document root, so the root element must be
                            ' named ZENRETIX_ReportReader. Otherwise the loop never runs and t1,
                            ' t2, t5 and the rest keep the old-format lines read above.
                            Dim Localite_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Informations")
                            ' Each match of the path overwrites the t fields again, so if the file
                            ' held several Informations elements, the last one would be the one
                            ' displayed.
                            While Localite_node.MoveNext()
                                ' SelectSingleNode gives Nothing for a missing child, so .Value
                                ' throws. The Catch then skips every later field, and those t
                                ' values keep their earlier content.
                                t1 = Localite_node.Current.SelectSingleNode("VilleetDate").Value
                                ' t2 now holds the stored text with its "Heure d'observation: "
                                ' prefix, no longer the raw old line.
                                t2 = Localite_node.Current.SelectSingleNode("Heure_observation").Value

                                ' t5 now takes the Conditions text, which the conversion wrote
                                ' from old line t3.
                                t5 = Localite_node.Current.SelectSingleNode("Conditions").Value

                                ' t7 takes Température, written from old line t4. The "18°C"
                                ' example above is shown as "Température: 18°C".
                                t7 = Localite_node.Current.SelectSingleNode("Température").Value
                                t8 = Localite_node.Current.SelectSingleNode("Température_haute").Value
                                ' t9 reads Température_basse, which the conversion set to "N/A"
                                ' whenever the template has that element.
                                t9 = Localite_node.Current.SelectSingleNode("Température_basse").Value
                                t10 = Localite_node.Current.SelectSingleNode("Température_ressentie").Value

                                ' t12 now holds Vitesse_vent, which came from old line t5. t14 to
                                ' t20 and t22 take the remaining fields in layout order, and t21
                                ' is never read here.
                                t12 = Localite_node.Current.SelectSingleNode("Vitesse_vent").Value
                                t14 = Localite_node.Current.SelectSingleNode("Direction_vent").Value
                                t15 = Localite_node.Current.SelectSingleNode("Pression").Value
                                t16 = Localite_node.Current.SelectSingleNode("Rosée").Value
                                t17 = Localite_node.Current.SelectSingleNode("Humidité").Value
                                t18 = Localite_node.Current.SelectSingleNode("Visibilité").Value
                                t19 = Localite_node.Current.SelectSingleNode("Précipitation_dern_heure").Value
                                t20 = Localite_node.Current.SelectSingleNode("Précipitation_dern_24h").Value

                                ' After a conversion, Indice_UV shows the "N/A" the mapping wrote,
                                ' as do both precipitation fields.
                                t22 = Localite_node.Current.SelectSingleNode("Indice_UV").Value
                            End While

                            ' Commentaires is read after Informations in the same Try. A throw in
                            ' the first loop skips this one too, leaving t13 as the raw notes from
                            ' the old file.
                            Dim Commentaire_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Commentaires")
                            While Commentaire_node.MoveNext()
                                ' Value is the concatenated text inside Texte, so an empty element
                                ' gives "" and the placeholder test below then fires.
                                t13 = Commentaire_node.Current.SelectSingleNode("Texte").Value
                            End While
                        Catch ex As Exception
                        End Try

                        ' t3 becomes a separator line, and t4, t6, t11 and t21 are cleared so they
                        ' print as blank spacer lines in the layout below.
                        t3 = "-----------------------------------------------------------------------------------------------"
                        t4 = ""
                        t6 = ""
                        t11 = ""
                        t21 = ""
                        ' One field per line in a fixed order. t14 to t22 are set only by the
                        ' read-back block above, so when it fails they keep whatever they held
                        ' before.
                        RichTextBox2.Text = t1 & vbCrLf & t2 & vbCrLf & t3 & vbCrLf & t4 & vbCrLf & "Conditions lors de l'observation: " & t5 & vbCrLf & t6 & vbCrLf & "Température: " & t7 & vbCrLf & "Température la plus haute prévue: " & t8 & vbCrLf & "Température la plus basse prévue: " & t9 & vbCrLf & "Température ressentie: " & t10 & vbCrLf & t11 & vbCrLf & "Vitesse du vent: " & t12 & vbCrLf & "Direction du vent: " & t14 & vbCrLf & "Pression: " & t15 & vbCrLf & "Point de rosée: " & t16 & vbCrLf & "Humidité: " & t17 & vbCrLf & "Visibilité: " & t18 & vbCrLf & "Précipitation pendant la dernière heure (mm): " & t19 & vbCrLf & "Précipitation pendant les dernières 24h (mm): " & t20 & vbCrLf & t21 & vbCrLf & "Indice UV: " & t22

                        ' = Nothing is also True for "", so an empty Texte element shows the
                        ' placeholder. The open handler recognises that exact text and clears it
                        ' when it runs again.
                        If t13 = Nothing Then
                            RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
                        Else
                            RichTextBox1.Text = t13
                        End If

                        ' The length baseline is taken after the notes are filled, so an untouched
                        ' placeholder or untouched notes count as unmodified.
                        taille_fichier_météo = RichTextBox1.TextLength

                        ' The picture is reset first so that a failed load does not leave the
                        ' previous report's image on screen.
                        PictureBox1.Image = PictureBox1.InitialImage
                        ' This Try guards only the picture. Whether or not the load fails, the
                        ' handler goes on to the closing block.
                        Try
                            ' The image is a sidecar file named after the full report path, so
                            ' "rapport.smmr" looks for "rapport.smmr_image.jpg". A missing or
                            ' unreadable file throws, and the error label and preview are shown
                            ' instead.
                            PictureBox1.Load(location_fichier_météo & "_image.jpg")
                            ' A successful load hides both the error label and the preview,
                            ' undoing whatever a previous failed load had shown.
                            Label_erreur_image.Visible = False
                            PictureBox_prévisu.Visible = False
                        Catch ex As Exception
                            Label_erreur_image.Visible = True
                            PictureBox_prévisu.Visible = True
                        End Try

                    End If
                End If

            End If
        Else
            ' Change detection compares lengths only. Replacing "12" by "15" keeps the length and
            ' counts as unchanged. Any edit that changes the length counts as a change, unless the
            ' box ends up empty.
            If taille_fichier_météo = RichTextBox1.TextLength Then
                ' Only a value of 1 leads to the save question below. Both 0 cases go straight to
                ' the file dialog.
                modification_fichier_météo = 0
            Else
                If RichTextBox1.Text = "" Then
                    modification_fichier_météo = 0
                Else
                    modification_fichier_météo = 1
                End If
            End If

            ' The placeholder is removed before the dialog opens, so the box stays empty even when
            ' the dialog is then cancelled.
            If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                RichTextBox1.Text = ""
            End If


            ' 0 opens the dialog directly; 1 first asks whether to save the current report.
            If modification_fichier_météo = 0 Then

                ' This is the same dialog as the first-open branch. Cancelling it leaves the
                ' current report, its path and its notes in place, apart from the placeholder
                ' removed just above.
                Dim openmf As New OpenFileDialog
                openmf.DefaultExt = "*.smmr"
                openmf.Filter = "Fichiers ZENRETIX ReportReader - Météorologic Reports (*.smmr)|*.smmr"
                openmf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage\"
                If openmf.ShowDialog = DialogResult.OK And openmf.FileName.Length > 0 Then
                    ' As in the first-open branch, saving, printing and editing controls are
                    ' enabled before the picked file's format is checked.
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

                    ' ToolStripButton9 is not enabled on this path, unlike the other open paths.
                    ExporterEnFormatMicrosoftWordToolStripMenuItem.Enabled = True
                    Label_start.Visible = False

                    ' The current notes stop counting as modified once another report is picked.
                    modification_fichier_météo = 0
                    RichTextBox1.Enabled = True
                    RichTextBox2.Enabled = True
                    ' The new path replaces the current one at once, so even a file that is then
                    ' refused becomes the stored current path.
                    location_fichier_météo = openmf.FileName
                    ' This is the same twelve-line read as the first-open branch. The previous
                    ' report's values in t1 to t13 are overwritten here whether or not the
                    ' conversion goes ahead.
                    Dim sr As New StreamReader(openmf.FileName)

                    t1 = sr.ReadLine() 'ville
                    t2 = sr.ReadLine() 'heure d'observation

                    t3 = sr.ReadLine() 'titre conditions
                    t4 = sr.ReadLine() 'temp
                    t5 = sr.ReadLine()

                    t6 = sr.ReadLine() 'titre vent
                    t7 = sr.ReadLine() 'pression
                    t8 = sr.ReadLine() 'tempmax
                    t9 = sr.ReadLine()
                    t10 = sr.ReadLine()
                    t11 = sr.ReadLine() 'rosée
                    t12 = sr.ReadLine()
                    ' ReadToEnd takes everything after line twelve as the notes. At the end of the
                    ' stream it gives "", not Nothing.
                    t13 = sr.ReadToEnd()
                    ' The reader is closed before dest_file is read, deleted and recreated below,
                    ' for the same file-sharing reason as in the first-open branch.
                    sr.Close()


                    ' Same format check as the first-open branch; a match leaves the picked file
                    ' untouched.
                    If t2 Is Nothing OrElse t2.Contains("2.0") Then
                        ' On refusal, both boxes keep the previous report's text, while the stored
                        ' path now names the refused file.
                        MsgBox("Ce rapport est déjà enregistré sous le dernier format ZENRETIX ReportReader." & vbCrLf & "Le processus de conversion va s'interrompre pour protéger votre rapport.", MsgBoxStyle.Exclamation, "Conversion impossible")
                    Else
                        ' The boxes were already enabled when the file was picked; these lines
                        ' leave them enabled.
                        RichTextBox1.Enabled = True
                        RichTextBox2.Enabled = True

                        ' The baseline here is the length of the notes still on screen, which
                        ' belong to the previous report.
                        taille_fichier_météo = RichTextBox1.TextLength

                        ' The image is cleared even if the conversion then fails, so a failure
                        ' shows the initial image beside the previous report's text.
                        PictureBox1.Image = PictureBox1.InitialImage

                        ' dest_file is the picked path, so the template copy replaces the original
                        ' under the same name.
                        Dim dest_file As String
                        dest_file = location_fichier_météo
                        ' As in the first-open branch, a failed conversion writes the original back.
                        Dim contenu_original As Byte() = File.ReadAllBytes(dest_file)
                        ' This flag is set only by the Catch below and decides whether the success
                        ' question is asked.
                        Dim conversion_échouée As Boolean = False
                        Try
                            ' From this delete until the save, the original report exists only in
                            ' contenu_original.
                            File.Delete(dest_file)
                            ' The template path is built from the executable's folder. If the
                            ' Ressources folder is missing, this copy throws and the Catch
                            ' restores the original.
                            File.Copy(Application.StartupPath & "\Ressources\Modéles\document.smmr", dest_file)

                            If File.Exists(Environment.SpecialFolder.MyDocuments & "\Studio Nuage") Then

                            Else
                                Dim Répertoire As String
                                Répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage"
                                Directory.CreateDirectory(Répertoire)
                            End If

                            ' The loaded document is the template copy, not the old file, which is
                            ' why the t fields must already hold the old lines.
                            Dim xmlDoc As New XmlDocument
                            xmlDoc.Load(dest_file)

                            ' This mapping repeats the first-open branch. Any change to the
                            ' element names must be made in all four conversion loops and in the
                            ' four read-back blocks.
                            For Each i As XmlElement In xmlDoc.DocumentElement.Item("Informations").ChildNodes
                                If i.Name = "VilleetDate" Then
                                    i.InnerText = "Ville: " & t1
                                End If
                                If i.Name = "Heure_observation" Then
                                    i.InnerText = "Heure d'observation: " & t2
                                End If
                                If i.Name = "Conditions" Then
                                    i.InnerText = t3
                                End If

                                If i.Name = "Température" Then
                                    i.InnerText = t4
                                End If
                                If i.Name = "Température_haute" Then
                                    i.InnerText = t8
                                End If
                                If i.Name = "Température_basse" Then
                                    i.InnerText = "N/A"
                                End If
                                If i.Name = "Température_ressentie" Then
                                    i.InnerText = t12
                                End If
                                If i.Name = "Vitesse_vent" Then
                                    i.InnerText = t5
                                End If
                                If i.Name = "Direction_vent" Then
                                    i.InnerText = t6
                                End If
                                If i.Name = "Pression" Then
                                    i.InnerText = t7
                                End If
                                If i.Name = "Rosée" Then
                                    i.InnerText = t11
                                End If
                                If i.Name = "Humidité" Then
                                    i.InnerText = t9
                                End If
                                If i.Name = "Visibilité" Then
                                    i.InnerText = t10
                                End If
                                If i.Name = "Précipitation_dern_heure" Then
                                    i.InnerText = "N/A"
                                End If
                                If i.Name = "Précipitation_dern_24h" Then
                                    i.InnerText = "N/A"
                                End If
                                If i.Name = "Indice_UV" Then
                                    i.InnerText = "N/A"
                                End If
                            Next

                            ' Texte receives every line after the twelfth, as in the first-open
                            ' branch.
                            For Each i As XmlElement In xmlDoc.DocumentElement.Item("Commentaires").ChildNodes
                                If i.Name = "Texte" Then
                                    i.InnerText = t13
                                End If
                            Next

                            xmlDoc.Save(dest_file)
                        Catch ex As Exception
                            ' Once the flag is set, the success question is skipped and the
                            ' display block below does not run.
                            conversion_échouée = True
                            ' The original bytes go back to dest_file, which is also the stored
                            ' current path, so a later save targets the restored file.
                            File.WriteAllBytes(dest_file, contenu_original)
                            MsgBox("La conversion du rapport a échoué." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Conversion impossible")
                        End Try
                        ' The notes box is unchanged by the conversion, so this repeats the
                        ' baseline taken before it.
                        taille_fichier_météo = RichTextBox1.TextLength
                        Dim reponse As MsgBoxResult = MsgBoxResult.No
                        ' This is the same YesNo question as the first-open branch. The two
                        ' branches after the save question use YesNoCancel instead.
                        If Not conversion_échouée Then reponse = MsgBox("Conversion de compatibilité réussie avec succès." & vbCrLf & "Le rapport converti est automatiquement enregistré." & vbCrLf & vbCrLf & "Voulez-vous ouvrir le rapport converti?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Conversion de compatibilité réussie")
                        If reponse = MsgBoxResult.Yes Then

                            RichTextBox1.Enabled = True
                            RichTextBox2.Enabled = True

                            Try
                                ' dest_file and location_fichier_météo hold the same path here, so
                                ' the read-back sees the file just saved.
                                Dim xmlDoc = New XPathDocument(dest_file)
                                Dim xNav As XPathNavigator = xmlDoc.CreateNavigator()

                                ' As in the first-open branch, the root element must be named
                                ' ZENRETIX_ReportReader for this loop to run at all.
                                Dim Localite_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Informations")
                                While Localite_node.MoveNext()
                                    t1 = Localite_node.Current.SelectSingleNode("VilleetDate").Value
                                    t2 = Localite_node.Current.SelectSingleNode("Heure_observation").Value

                                    t5 = Localite_node.Current.SelectSingleNode("Conditions").Value

                                    t7 = Localite_node.Current.SelectSingleNode("Température").Value
                                    t8 = Localite_node.Current.SelectSingleNode("Température_haute").Value
                                    t9 = Localite_node.Current.SelectSingleNode("Température_basse").Value
                                    t10 = Localite_node.Current.SelectSingleNode("Température_ressentie").Value

                                    t12 = Localite_node.Current.SelectSingleNode("Vitesse_vent").Value
                                    t14 = Localite_node.Current.SelectSingleNode("Direction_vent").Value
                                    t15 = Localite_node.Current.SelectSingleNode("Pression").Value
                                    t16 = Localite_node.Current.SelectSingleNode("Rosée").Value
                                    t17 = Localite_node.Current.SelectSingleNode("Humidité").Value
                                    t18 = Localite_node.Current.SelectSingleNode("Visibilité").Value
                                    t19 = Localite_node.Current.SelectSingleNode("Précipitation_dern_heure").Value
                                    t20 = Localite_node.Current.SelectSingleNode("Précipitation_dern_24h").Value

                                    t22 = Localite_node.Current.SelectSingleNode("Indice_UV").Value
                                End While

                                Dim Commentaire_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Commentaires")
                                While Commentaire_node.MoveNext()
                                    t13 = Commentaire_node.Current.SelectSingleNode("Texte").Value
                                End While
                            Catch ex As Exception
                            End Try

                            ' The separator and blank spacer lines are set after the read-back, so
                            ' they replace whatever t3, t4, t6 and t11 held from the old lines.
                            t3 = "-----------------------------------------------------------------------------------------------"
                            t4 = ""
                            t6 = ""
                            t11 = ""
                            t21 = ""
                            ' The layout string is the same in all four display blocks. Any change
                            ' to a label or to the field order must be repeated in each of them.
                            RichTextBox2.Text = t1 & vbCrLf & t2 & vbCrLf & t3 & vbCrLf & t4 & vbCrLf & "Conditions lors de l'observation: " & t5 & vbCrLf & t6 & vbCrLf & "Température: " & t7 & vbCrLf & "Température la plus haute prévue: " & t8 & vbCrLf & "Température la plus basse prévue: " & t9 & vbCrLf & "Température ressentie: " & t10 & vbCrLf & t11 & vbCrLf & "Vitesse du vent: " & t12 & vbCrLf & "Direction du vent: " & t14 & vbCrLf & "Pression: " & t15 & vbCrLf & "Point de rosée: " & t16 & vbCrLf & "Humidité: " & t17 & vbCrLf & "Visibilité: " & t18 & vbCrLf & "Précipitation pendant la dernière heure (mm): " & t19 & vbCrLf & "Précipitation pendant les dernières 24h (mm): " & t20 & vbCrLf & t21 & vbCrLf & "Indice UV: " & t22

                            ' A Texte element that is empty, or a t13 of "" from a twelve-line
                            ' file, shows the placeholder instead.
                            If t13 = Nothing Then
                                RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
                            Else
                                RichTextBox1.Text = t13
                            End If

                            ' This baseline makes the freshly displayed notes count as unmodified
                            ' until their length changes.
                            taille_fichier_météo = RichTextBox1.TextLength

                            PictureBox1.Image = PictureBox1.InitialImage
                            Try
                                ' The sidecar name is built from location_fichier_météo, which
                                ' equals dest_file on this path.
                                PictureBox1.Load(location_fichier_météo & "_image.jpg")
                                Label_erreur_image.Visible = False
                                PictureBox_prévisu.Visible = False
                            Catch ex As Exception
                                Label_erreur_image.Visible = True
                                PictureBox_prévisu.Visible = True
                            End Try

                        End If
                    End If

                End If
            Else
                ' The box offers only Yes and No, and both continue to the file dialog: Yes after
                ' saving the current report, No without saving it.
                Dim reponse As MsgBoxResult = MsgBox("Voulez-vous enregistrer les modifications apportées à votre rapport avant d'en ouvrir un autre?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Avertissement avant fermeture de votre rapport ZENRETIX ReportReader")
                If reponse = MsgBoxResult.Yes Then
                    ' Runs while location_fichier_météo still names the current report; the path
                    ' is replaced only after a new file is chosen.
                    enregistrement_direct()

                    ' The dialog opens only after enregistrement_direct returns. Cancelling it
                    ' keeps the current report loaded, and the closing block clears the modified
                    ' state.
                    Dim openmf As New OpenFileDialog
                    openmf.DefaultExt = "*.smmr"
                    openmf.Filter = "Fichiers ZENRETIX ReportReader - Météorologic Reports (*.smmr)|*.smmr"
                    openmf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage\"
                    If openmf.ShowDialog = DialogResult.OK And openmf.FileName.Length > 0 Then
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
                        Label_start.Visible = False

                        ' The save question has been answered, so the current notes no longer
                        ' count as modified; the closing block clears the flag again.
                        modification_fichier_météo = 0
                        RichTextBox1.Enabled = True
                        RichTextBox2.Enabled = True
                        ' The saved report's path is replaced only after a new file has been
                        ' chosen in the dialog.
                        location_fichier_météo = openmf.FileName
                        ' The new file is read with the same twelve fixed reads as the other
                        ' branches, overwriting the saved report's values in t1 to t13.
                        Dim sr As New StreamReader(openmf.FileName)

                        t1 = sr.ReadLine() 'ville
                        t2 = sr.ReadLine() 'heure d'observation

                        t3 = sr.ReadLine() 'titre conditions
                        t4 = sr.ReadLine() 'temp
                        t5 = sr.ReadLine()

                        t6 = sr.ReadLine() 'titre vent
                        t7 = sr.ReadLine() 'pression
                        t8 = sr.ReadLine() 'tempmax
                        t9 = sr.ReadLine()
                        t10 = sr.ReadLine()
                        t11 = sr.ReadLine() 'rosée
                        t12 = sr.ReadLine()
                        ' The remainder of the file after line twelve becomes the notes text, line
                        ' breaks included.
                        t13 = sr.ReadToEnd()
                        sr.Close()


                        ' Same format check as the first-open branch; a match leaves the picked
                        ' file untouched.
                        If t2 Is Nothing OrElse t2.Contains("2.0") Then
                            ' The report saved just before stays on screen, but the stored path
                            ' now names the refused file.
                            MsgBox("Ce rapport est déjà enregistré sous le dernier format ZENRETIX ReportReader." & vbCrLf & "Le processus de conversion va s'interrompre pour protéger votre rapport.", MsgBoxStyle.Exclamation, "Conversion impossible")
                        Else


                            ' The baseline is taken from the saved report's notes, which are still
                            ' in the box.
                            taille_fichier_météo = RichTextBox1.TextLength

                            ' The previous image is cleared before conversion, so it is not shown
                            ' beside the new data.
                            PictureBox1.Image = PictureBox1.InitialImage

                            Dim dest_file As String
                            dest_file = location_fichier_météo
                            ' As in the first-open branch, a failed conversion writes the original back.
                            Dim contenu_original As Byte() = File.ReadAllBytes(dest_file)
                            ' This flag is local to this branch, as in the other conversion
                            ' branches.
                            Dim conversion_échouée As Boolean = False
                            Try
                                ' The file is deleted so that File.Copy, which has no overwrite
                                ' flag, can place the template under the same name.
                                File.Delete(dest_file)
                                ' A missing template makes this copy throw, and the Catch writes
                                ' the saved bytes back.
                                File.Copy(Application.StartupPath & "\Ressources\Modéles\document.smmr", dest_file)

                                If File.Exists(Environment.SpecialFolder.MyDocuments & "\Studio Nuage") Then

                                Else
                                    Dim Répertoire As String
                                    Répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage"
                                    Directory.CreateDirectory(Répertoire)
                                End If

                                Dim xmlDoc As New XmlDocument
                                ' The loaded document is the fresh template at dest_file, filled
                                ' below from the twelve old lines.
                                xmlDoc.Load(dest_file)

                                ' This is the same element-by-name mapping as the other branches;
                                ' t3 to t12 are copied as read.
                                For Each i As XmlElement In xmlDoc.DocumentElement.Item("Informations").ChildNodes
                                    If i.Name = "VilleetDate" Then
                                        i.InnerText = "Ville: " & t1
                                    End If
                                    If i.Name = "Heure_observation" Then
                                        i.InnerText = "Heure d'observation: " & t2
                                    End If
                                    If i.Name = "Conditions" Then
                                        i.InnerText = t3
                                    End If

                                    If i.Name = "Température" Then
                                        i.InnerText = t4
                                    End If
                                    If i.Name = "Température_haute" Then
                                        i.InnerText = t8
                                    End If
                                    If i.Name = "Température_basse" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Température_ressentie" Then
                                        i.InnerText = t12
                                    End If
                                    If i.Name = "Vitesse_vent" Then
                                        i.InnerText = t5
                                    End If
                                    If i.Name = "Direction_vent" Then
                                        i.InnerText = t6
                                    End If
                                    If i.Name = "Pression" Then
                                        i.InnerText = t7
                                    End If
                                    If i.Name = "Rosée" Then
                                        i.InnerText = t11
                                    End If
                                    If i.Name = "Humidité" Then
                                        i.InnerText = t9
                                    End If
                                    If i.Name = "Visibilité" Then
                                        i.InnerText = t10
                                    End If
                                    If i.Name = "Précipitation_dern_heure" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Précipitation_dern_24h" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Indice_UV" Then
                                        i.InnerText = "N/A"
                                    End If
                                Next

                                ' Texte receives t13, the remaining lines of the old file.
                                For Each i As XmlElement In xmlDoc.DocumentElement.Item("Commentaires").ChildNodes
                                    If i.Name = "Texte" Then
                                        i.InnerText = t13
                                    End If
                                Next

                                ' The filled document replaces the template copy at the picked
                                ' path.
                                xmlDoc.Save(dest_file)

                            Catch ex As Exception
                                ' The failure flag keeps a_OKCancel at No, so nothing is displayed
                                ' for this file.
                                conversion_échouée = True
                                ' The original bytes read before the delete are restored at
                                ' dest_file.
                                File.WriteAllBytes(dest_file, contenu_original)
                                ' The exception message is shown after the fixed French text, and
                                ' the handler then goes on to the closing block.
                                MsgBox("La conversion du rapport a échoué." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Conversion impossible")
                            End Try
                            ' The notes are unchanged since the earlier baseline, so this length
                            ' is the same again.
                            taille_fichier_météo = RichTextBox1.TextLength
                            ' This box offers Yes, No and Cancel, but only Yes loads the converted
                            ' report; No and Cancel both skip the display.
                            Dim a_OKCancel As MsgBoxResult = MsgBoxResult.No
                            If Not conversion_échouée Then a_OKCancel = MsgBox("Conversion de compatibilité réussie avec succès." & vbCrLf & "Le rapport converti est automatiquement enregistré." & vbCrLf & vbCrLf & "Voulez-vous ouvrir le rapport converti?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Conversion de compatibilité réussie")
                            If a_OKCancel = MsgBoxResult.Yes Then

                                Try
                                    ' The read-back opens the saved file rather than reusing the t
                                    ' fields, so the display shows the stored prefixes.
                                    Dim xmlDoc = New XPathDocument(dest_file)
                                    Dim xNav As XPathNavigator = xmlDoc.CreateNavigator()

                                    ' If the root element has another name, this select finds
                                    ' nothing and the old lines stay in the t fields for the
                                    ' layout below.
                                    Dim Localite_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Informations")
                                    While Localite_node.MoveNext()
                                        ' A missing child makes .Value throw here, and the empty
                                        ' Catch leaves every later field with its earlier content.
                                        t1 = Localite_node.Current.SelectSingleNode("VilleetDate").Value
                                        t2 = Localite_node.Current.SelectSingleNode("Heure_observation").Value

                                        t5 = Localite_node.Current.SelectSingleNode("Conditions").Value

                                        t7 = Localite_node.Current.SelectSingleNode("Température").Value
                                        t8 = Localite_node.Current.SelectSingleNode("Température_haute").Value
                                        t9 = Localite_node.Current.SelectSingleNode("Température_basse").Value
                                        t10 = Localite_node.Current.SelectSingleNode("Température_ressentie").Value

                                        t12 = Localite_node.Current.SelectSingleNode("Vitesse_vent").Value
                                        t14 = Localite_node.Current.SelectSingleNode("Direction_vent").Value
                                        t15 = Localite_node.Current.SelectSingleNode("Pression").Value
                                        t16 = Localite_node.Current.SelectSingleNode("Rosée").Value
                                        t17 = Localite_node.Current.SelectSingleNode("Humidité").Value
                                        t18 = Localite_node.Current.SelectSingleNode("Visibilité").Value
                                        t19 = Localite_node.Current.SelectSingleNode("Précipitation_dern_heure").Value
                                        t20 = Localite_node.Current.SelectSingleNode("Précipitation_dern_24h").Value

                                        t22 = Localite_node.Current.SelectSingleNode("Indice_UV").Value
                                    End While

                                    Dim Commentaire_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Commentaires")
                                    While Commentaire_node.MoveNext()
                                        ' When a Commentaires element has no Texte child, this
                                        ' throws and t13 keeps the old notes.
                                        t13 = Commentaire_node.Current.SelectSingleNode("Texte").Value
                                    End While
                                Catch ex As Exception
                                End Try

                                ' These assignments run after the read-back, whether it succeeded
                                ' or not.
                                t3 = "-----------------------------------------------------------------------------------------------"
                                t4 = ""
                                t6 = ""
                                t11 = ""
                                t21 = ""
                                ' Each field takes its own line in the notes layout. Fields never
                                ' filled print as an empty value after their label.
                                RichTextBox2.Text = t1 & vbCrLf & t2 & vbCrLf & t3 & vbCrLf & t4 & vbCrLf & "Conditions lors de l'observation: " & t5 & vbCrLf & t6 & vbCrLf & "Température: " & t7 & vbCrLf & "Température la plus haute prévue: " & t8 & vbCrLf & "Température la plus basse prévue: " & t9 & vbCrLf & "Température ressentie: " & t10 & vbCrLf & t11 & vbCrLf & "Vitesse du vent: " & t12 & vbCrLf & "Direction du vent: " & t14 & vbCrLf & "Pression: " & t15 & vbCrLf & "Point de rosée: " & t16 & vbCrLf & "Humidité: " & t17 & vbCrLf & "Visibilité: " & t18 & vbCrLf & "Précipitation pendant la dernière heure (mm): " & t19 & vbCrLf & "Précipitation pendant les dernières 24h (mm): " & t20 & vbCrLf & t21 & vbCrLf & "Indice UV: " & t22

                                If t13 = Nothing Then
                                    ' The open handler recognises this exact placeholder text and
                                    ' clears it on its next run.
                                    RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
                                Else
                                    RichTextBox1.Text = t13
                                End If

                                ' Taken after the notes are filled, so an untouched placeholder
                                ' counts as unmodified.
                                taille_fichier_météo = RichTextBox1.TextLength

                                PictureBox1.Image = PictureBox1.InitialImage
                                Try
                                    ' The image is looked up as the report path plus "_image.jpg"
                                    ' and is never created by the conversion itself.
                                    PictureBox1.Load(location_fichier_météo & "_image.jpg")
                                    Label_erreur_image.Visible = False
                                    PictureBox_prévisu.Visible = False
                                Catch ex As Exception
                                    Label_erreur_image.Visible = True
                                    PictureBox_prévisu.Visible = True
                                End Try

                            End If
                        End If

                    End If
                Else


                    ' On the No path, nothing is written for the current report. Its edits stay in
                    ' the box unless a converted report is loaded over them.
                    Dim openmf As New OpenFileDialog
                    openmf.DefaultExt = "*.smmr"
                    openmf.Filter = "Fichiers ZENRETIX ReportReader - Météorologic Reports (*.smmr)|*.smmr"
                    openmf.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage\"
                    ' As on every path, And evaluates both sides; a fresh dialog's FileName is
                    ' empty after a cancel, so the length test also fails.
                    If openmf.ShowDialog = DialogResult.OK And openmf.FileName.Length > 0 Then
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
                        Label_start.Visible = False

                        ' The unsaved edits stop counting as modified here, because the user chose
                        ' not to save them.
                        modification_fichier_météo = 0
                        RichTextBox1.Enabled = True
                        RichTextBox2.Enabled = True
                        ' The current path is replaced by the picked file before its format is
                        ' known.
                        location_fichier_météo = openmf.FileName
                        ' The old-format read starts here; the order of the twelve reads is the
                        ' format itself.
                        Dim sr As New StreamReader(openmf.FileName)

                        t1 = sr.ReadLine() 'ville
                        t2 = sr.ReadLine() 'heure d'observation

                        t3 = sr.ReadLine() 'titre conditions
                        t4 = sr.ReadLine() 'temp
                        t5 = sr.ReadLine()

                        t6 = sr.ReadLine() 'titre vent
                        t7 = sr.ReadLine() 'pression
                        t8 = sr.ReadLine() 'tempmax
                        t9 = sr.ReadLine()
                        t10 = sr.ReadLine()
                        t11 = sr.ReadLine() 'rosée
                        t12 = sr.ReadLine()
                        ' Everything after the twelfth line, empty lines included, goes into t13.
                        t13 = sr.ReadToEnd()
                        sr.Close()


                        ' Same format check as the first-open branch; a match leaves the picked
                        ' file untouched.
                        If t2 Is Nothing OrElse t2.Contains("2.0") Then
                            ' The refused file is left as it was, and the unsaved notes of the
                            ' previous report remain in the box.
                            MsgBox("Ce rapport est déjà enregistré sous le dernier format ZENRETIX ReportReader." & vbCrLf & "Le processus de conversion va s'interrompre pour protéger votre rapport.", MsgBoxStyle.Exclamation, "Conversion impossible")
                        Else


                            ' The baseline is taken from the notes still on screen, which belong
                            ' to the previous report.
                            taille_fichier_météo = RichTextBox1.TextLength

                            PictureBox1.Image = PictureBox1.InitialImage

                            Dim dest_file As String
                            dest_file = location_fichier_météo
                            ' As in the first-open branch, a failed conversion writes the original back.
                            Dim contenu_original As Byte() = File.ReadAllBytes(dest_file)
                            Dim conversion_échouée As Boolean = False
                            Try
                                ' The delete makes way for the template copy; from here only
                                ' contenu_original holds the old file.
                                File.Delete(dest_file)
                                ' The template must be in Ressources\Modéles under the
                                ' executable's folder, or this copy throws.
                                File.Copy(Application.StartupPath & "\Ressources\Modéles\document.smmr", dest_file)

                                If File.Exists(Environment.SpecialFolder.MyDocuments & "\Studio Nuage") Then

                                Else
                                    Dim Répertoire As String
                                    Répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Studio Nuage"
                                    Directory.CreateDirectory(Répertoire)
                                End If

                                ' The template copy is parsed here; a malformed template throws,
                                ' and the original is restored.
                                Dim xmlDoc As New XmlDocument
                                xmlDoc.Load(dest_file)

                                ' This mapping must stay identical to the other three conversion
                                ' loops, or files would convert differently depending on which
                                ' button path was taken.
                                For Each i As XmlElement In xmlDoc.DocumentElement.Item("Informations").ChildNodes
                                    If i.Name = "VilleetDate" Then
                                        i.InnerText = "Ville: " & t1
                                    End If
                                    If i.Name = "Heure_observation" Then
                                        i.InnerText = "Heure d'observation: " & t2
                                    End If
                                    If i.Name = "Conditions" Then
                                        i.InnerText = t3
                                    End If

                                    If i.Name = "Température" Then
                                        i.InnerText = t4
                                    End If
                                    If i.Name = "Température_haute" Then
                                        i.InnerText = t8
                                    End If
                                    If i.Name = "Température_basse" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Température_ressentie" Then
                                        i.InnerText = t12
                                    End If
                                    If i.Name = "Vitesse_vent" Then
                                        i.InnerText = t5
                                    End If
                                    If i.Name = "Direction_vent" Then
                                        i.InnerText = t6
                                    End If
                                    If i.Name = "Pression" Then
                                        i.InnerText = t7
                                    End If
                                    If i.Name = "Rosée" Then
                                        i.InnerText = t11
                                    End If
                                    If i.Name = "Humidité" Then
                                        i.InnerText = t9
                                    End If
                                    If i.Name = "Visibilité" Then
                                        i.InnerText = t10
                                    End If
                                    If i.Name = "Précipitation_dern_heure" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Précipitation_dern_24h" Then
                                        i.InnerText = "N/A"
                                    End If
                                    If i.Name = "Indice_UV" Then
                                        i.InnerText = "N/A"
                                    End If
                                Next

                                ' Texte receives t13, whose markup characters InnerText escapes.
                                For Each i As XmlElement In xmlDoc.DocumentElement.Item("Commentaires").ChildNodes
                                    If i.Name = "Texte" Then
                                        i.InnerText = t13
                                    End If
                                Next

                                ' The save overwrites the template copy with the filled document
                                ' at the picked path.
                                xmlDoc.Save(dest_file)

                            Catch ex As Exception
                                ' The flag keeps the success question from appearing after a
                                ' failed conversion.
                                conversion_échouée = True
                                ' The old report is written back byte for byte from memory.
                                File.WriteAllBytes(dest_file, contenu_original)
                                MsgBox("La conversion du rapport a échoué." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Conversion impossible")
                            End Try
                            taille_fichier_météo = RichTextBox1.TextLength
                            Dim a_OKCancel As MsgBoxResult = MsgBoxResult.No
                            ' a_OKCancel starts as No, so a failure skips the question and the
                            ' display.
                            If Not conversion_échouée Then a_OKCancel = MsgBox("Conversion de compatibilité réussie avec succès." & vbCrLf & "Le rapport converti est automatiquement enregistré." & vbCrLf & vbCrLf & "Voulez-vous ouvrir le rapport converti?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Conversion de compatibilité réussie")
                            If a_OKCancel = MsgBoxResult.Yes Then

                                Try
                                    ' The converted file is opened read-only for the display step.
                                    Dim xmlDoc = New XPathDocument(dest_file)
                                    Dim xNav As XPathNavigator = xmlDoc.CreateNavigator()

                                    ' The path starts at the root, so only an element named
                                    ' ZENRETIX_ReportReader at the top is matched.
                                    Dim Localite_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Informations")
                                    While Localite_node.MoveNext()
                                        t1 = Localite_node.Current.SelectSingleNode("VilleetDate").Value
                                        t2 = Localite_node.Current.SelectSingleNode("Heure_observation").Value

                                        t5 = Localite_node.Current.SelectSingleNode("Conditions").Value

                                        t7 = Localite_node.Current.SelectSingleNode("Température").Value
                                        t8 = Localite_node.Current.SelectSingleNode("Température_haute").Value
                                        t9 = Localite_node.Current.SelectSingleNode("Température_basse").Value
                                        t10 = Localite_node.Current.SelectSingleNode("Température_ressentie").Value

                                        t12 = Localite_node.Current.SelectSingleNode("Vitesse_vent").Value
                                        t14 = Localite_node.Current.SelectSingleNode("Direction_vent").Value
                                        t15 = Localite_node.Current.SelectSingleNode("Pression").Value
                                        t16 = Localite_node.Current.SelectSingleNode("Rosée").Value
                                        t17 = Localite_node.Current.SelectSingleNode("Humidité").Value
                                        t18 = Localite_node.Current.SelectSingleNode("Visibilité").Value
                                        t19 = Localite_node.Current.SelectSingleNode("Précipitation_dern_heure").Value
                                        t20 = Localite_node.Current.SelectSingleNode("Précipitation_dern_24h").Value

                                        t22 = Localite_node.Current.SelectSingleNode("Indice_UV").Value
                                    End While

                                    Dim Commentaire_node As XPathNodeIterator = xNav.Select("ZENRETIX_ReportReader/Commentaires")
                                    While Commentaire_node.MoveNext()
                                        ' The last Texte found wins if several Commentaires
                                        ' elements exist.
                                        t13 = Commentaire_node.Current.SelectSingleNode("Texte").Value
                                    End While
                                Catch ex As Exception
                                End Try

                                ' t3 becomes the separator, replacing the old third line it held.
                                t3 = "-----------------------------------------------------------------------------------------------"
                                t4 = ""
                                t6 = ""
                                t11 = ""
                                t21 = ""
                                ' Both the labels and the field order here match the three other
                                ' display blocks.
                                RichTextBox2.Text = t1 & vbCrLf & t2 & vbCrLf & t3 & vbCrLf & t4 & vbCrLf & "Conditions lors de l'observation: " & t5 & vbCrLf & t6 & vbCrLf & "Température: " & t7 & vbCrLf & "Température la plus haute prévue: " & t8 & vbCrLf & "Température la plus basse prévue: " & t9 & vbCrLf & "Température ressentie: " & t10 & vbCrLf & t11 & vbCrLf & "Vitesse du vent: " & t12 & vbCrLf & "Direction du vent: " & t14 & vbCrLf & "Pression: " & t15 & vbCrLf & "Point de rosée: " & t16 & vbCrLf & "Humidité: " & t17 & vbCrLf & "Visibilité: " & t18 & vbCrLf & "Précipitation pendant la dernière heure (mm): " & t19 & vbCrLf & "Précipitation pendant les dernières 24h (mm): " & t20 & vbCrLf & t21 & vbCrLf & "Indice UV: " & t22

                                ' Nothing and "" both select the placeholder in VB's = comparison.
                                If t13 = Nothing Then
                                    RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
                                Else
                                    RichTextBox1.Text = t13
                                End If

                                ' Notes that the user leaves untouched keep this length and count
                                ' as unmodified.
                                taille_fichier_météo = RichTextBox1.TextLength

                                PictureBox1.Image = PictureBox1.InitialImage
                                Try
                                    ' A failed load shows the error label and the preview instead
                                    ' of the report image.
                                    PictureBox1.Load(location_fichier_météo & "_image.jpg")
                                    Label_erreur_image.Visible = False
                                    PictureBox_prévisu.Visible = False
                                Catch ex As Exception
                                    Label_erreur_image.Visible = True
                                    PictureBox_prévisu.Visible = True
                                End Try

                            End If
                        End If

                    End If
                End If
            End If
        End If
        ' This runs on every path, including a cancelled dialog and a refused conversion. Flags
        ' are cleared, the length baseline is retaken from the current notes and the autosave
        ' timer is started.
        TabControl2.SelectedIndex = 0
        ' version is cleared on every exit from this handler; nothing in the handler reads it.
        version = ""
        ' autorisation is set to 1 on every path, and this handler never tests it.
        autorisation = 1
        ' Clearing the flag here makes a converted report start unmodified, and the same goes for
        ' a report left open after a cancelled dialog.
        modification_fichier_météo = 0
        ' modification_fichier is cleared alongside, although this handler never reads it.
        modification_fichier = 0
        ' Taken last, so edits still in the box after a cancelled dialog count as unmodified from
        ' now on.
        taille_fichier_météo = RichTextBox1.TextLength
        ' Start is called on every path, so it follows any click on this button, including
        ' cancelled and refused ones.
        Sauvegarde_automatique.Start()
    End Sub

End Class
