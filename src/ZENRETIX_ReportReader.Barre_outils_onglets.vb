' Handles the form's toolbar buttons, which edit, stamp, print, save and export the two rich-text
' editors. Most handlers pick their target from the selected tab of TabControl2: index 0 pairs
' with RichTextBox1 and PrintDocument1/PrintPreviewDialog1, and index 1 pairs with
' RichTextBox_chasse and PrintDocument2/PrintPreviewDialog2. The bold, italic and underline
' handlers instead pick their target by keyboard focus. The save and export handlers stop the
' Sauvegarde_automatique timer while they write and start it again afterwards. The report is
' written from the class's t-numbered fields, either into a copy of an XML template or as plain
' lines.
Imports System.IO
Imports System.Xml

Partial Public Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The selected index of this tab control decides which editor most handlers act on. An index
    ''' other than 0 or 1 makes the editing handlers do nothing.
    ''' </summary>
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents RichTextBox_chasse As RichTextBox


    ''' <summary>
    ''' The formatting handlers choose their editor by which box has focus rather than by the
    ''' selected tab, so nothing happens when neither box is focused.
    ''' </summary>
    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click
        If RichTextBox1.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox1.SelectionFont
                Dim boldStyle As System.Drawing.FontStyle
                ' Xor flips only the Bold bit and keeps the other style bits. For example,
                ' Bold|Italic (1|2=3) Xor Bold (1) gives 2, which is Italic only, and applying it
                ' again restores 3.
                boldStyle = FontStyle.Bold Xor font.Style
                RichTextBox1.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, boldStyle)

            Catch ex As Exception

            End Try
        ElseIf RichTextBox_chasse.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox_chasse.SelectionFont
                Dim boldStyle As System.Drawing.FontStyle
                boldStyle = FontStyle.Bold Xor font.Style
                RichTextBox_chasse.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, boldStyle)

            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        If RichTextBox1.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox1.SelectionFont
                Dim italicStyle As System.Drawing.FontStyle
                ' Same toggle as the bold handler, on the Italic bit (2). A selection that is
                ' already italic loses italic and keeps its bold or underline.
                italicStyle = FontStyle.Italic Xor font.Style
                RichTextBox1.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, italicStyle)

            Catch ex As Exception

            End Try
        ElseIf RichTextBox_chasse.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox_chasse.SelectionFont
                Dim italicStyle As System.Drawing.FontStyle
                italicStyle = FontStyle.Italic Xor font.Style
                RichTextBox_chasse.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, italicStyle)

            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        If RichTextBox1.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox1.SelectionFont
                Dim underlineStyle As System.Drawing.FontStyle
                ' Same toggle on the Underline bit (4). A mixed-font selection again reaches the
                ' empty Catch and is left unchanged.
                underlineStyle = FontStyle.Underline Xor font.Style
                RichTextBox1.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, underlineStyle)

            Catch ex As Exception

            End Try
        ElseIf RichTextBox_chasse.Focused = True Then
            Try
                Dim font As System.Drawing.Font = RichTextBox_chasse.SelectionFont
                Dim underlineStyle As System.Drawing.FontStyle
                underlineStyle = FontStyle.Underline Xor font.Style
                RichTextBox_chasse.SelectionFont = New System.Drawing.Font(font.FontFamily, font.Size, underlineStyle)

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Also bound to the font menu item. The dialog is shown only when tab 0 or 1 is selected, and
    ''' the chosen font applies to the current selection or to the caret position.
    ''' </summary>
    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click, PoliceToolStripMenuItem.Click
        If TabControl2.SelectedIndex = 0 Then
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                RichTextBox1.SelectionFont = FontDialog1.Font
            End If
        ElseIf TabControl2.SelectedIndex = 1 Then
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                RichTextBox_chasse.SelectionFont = FontDialog1.Font
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undo and Redo rely on each RichTextBox's own history, so each tab keeps a separate undo
    ''' stack.
    ''' </summary>
    Private Sub ToolStripButton18_Click(sender As Object, e As EventArgs) Handles ToolStripButton18.Click
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.Undo()
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.Undo()
        End If
    End Sub

    Private Sub ToolStripButton17_Click(sender As Object, e As EventArgs) Handles ToolStripButton17.Click
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.Redo()
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.Redo()
        End If
    End Sub

    Private Sub ToolStripButton19_Click(sender As Object, e As EventArgs) Handles ToolStripButton19.Click
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.Clear()
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.Clear()
            ' Only the second tab runs Effacement_chasse after clearing. The first tab just
            ' empties its box.
            Effacement_chasse()
        End If
    End Sub

    Private Sub ToolStripButton20_Click(sender As Object, e As EventArgs) Handles ToolStripButton20.Click
        Dim heure_locale_courte As DateTime
        ' TimeOfDay returns a DateTime holding only the current local time, so only the time
        ' patterns are meaningful on it.
        heure_locale_courte = TimeOfDay
        If TabControl2.SelectedIndex = 0 Then
            ' "t" is the culture's short time pattern (hours and minutes). Assigning SelectedText
            ' replaces the selection, or inserts at the caret when nothing is selected.
            RichTextBox1.SelectedText = heure_locale_courte.ToString("t")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = heure_locale_courte.ToString("t")
        End If
    End Sub


    Private Sub ToolStripButton21_Click(sender As Object, e As EventArgs) Handles ToolStripButton21.Click
        Dim heure_UTC_courte As DateTime
        ' UtcNow gives the UTC clock, so this stamp differs from the local one by the machine's
        ' UTC offset.
        heure_UTC_courte = DateTime.UtcNow
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.SelectedText = heure_UTC_courte.ToString("t")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = heure_UTC_courte.ToString("t")
        End If
    End Sub

    Private Sub ToolStripButton23_Click(sender As Object, e As EventArgs) Handles ToolStripButton23.Click
        Dim heure_locale_longue As DateTime
        heure_locale_longue = TimeOfDay
        If TabControl2.SelectedIndex = 0 Then
            ' "T" is the culture's long time pattern, which adds seconds to the short form.
            RichTextBox1.SelectedText = heure_locale_longue.ToString("T")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = heure_locale_longue.ToString("T")
        End If
    End Sub

    Private Sub ToolStripButton22_Click(sender As Object, e As EventArgs) Handles ToolStripButton22.Click
        Dim heure_UTC_longue As DateTime
        heure_UTC_longue = DateTime.UtcNow
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.SelectedText = heure_UTC_longue.ToString("T")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = heure_UTC_longue.ToString("T")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the long date ("D", with weekday and month name in most cultures) followed by the
    ''' short time ("t"), separated by one space.
    ''' </summary>
    Private Sub ToolStripButton24_Click(sender As Object, e As EventArgs) Handles ToolStripButton24.Click
        Dim date_jour As DateTime
        Dim heure_locale_longue As DateTime
        date_jour = DateTime.Today
        heure_locale_longue = TimeOfDay
        If TabControl2.SelectedIndex = 0 Then
            RichTextBox1.SelectedText = date_jour.ToString("D") & " " & heure_locale_longue.ToString("t")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = date_jour.ToString("D") & " " & heure_locale_longue.ToString("t")
        End If

    End Sub

    Private Sub ToolStripButton25_Click(sender As Object, e As EventArgs) Handles ToolStripButton25.Click
        Dim date_jour As DateTime
        Dim heure_locale_longue As DateTime
        date_jour = DateTime.Today
        heure_locale_longue = TimeOfDay
        If TabControl2.SelectedIndex = 0 Then
            ' This stamp is the reverse mix of the previous one: short numeric date ("d") plus
            ' long time with seconds ("T").
            RichTextBox1.SelectedText = date_jour.ToString("d") & " " & heure_locale_longue.ToString("T")
        ElseIf TabControl2.SelectedIndex = 1 Then
            RichTextBox_chasse.SelectedText = date_jour.ToString("d") & " " & heure_locale_longue.ToString("T")
        End If
    End Sub

    ''' <summary>
    ''' Tab 0 prints PrintDocument1. Any other index first switches the view to tab 1 and then
    ''' prints PrintDocument2, so this handler always acts on one of the two documents.
    ''' </summary>
    Private Sub ToolStripButton26_Click(sender As Object, e As EventArgs) Handles ToolStripButton26.Click
        If TabControl2.SelectedIndex = 0 Then
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Printing starts only on OK. The dialog's choices take effect only to the extent
                ' that PrintDocument1 shares PrintDialog1's settings.
                PrintDocument1.Print()
            End If
        Else
            TabControl2.SelectedIndex = 1
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument2.Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same tab rule as printing. The preview dialogs render whatever PrintDocument each one is
    ''' bound to.
    ''' </summary>
    Private Sub ToolStripButton27_Click(sender As Object, e As EventArgs) Handles ToolStripButton27.Click
        If TabControl2.SelectedIndex = 0 Then
            PrintPreviewDialog1.ShowDialog()
        Else
            TabControl2.SelectedIndex = 1
            PrintPreviewDialog2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Quick print: sends straight to the printer without a dialog, using the documents' current
    ''' settings.
    ''' </summary>
    Private Sub ToolStripButton28_Click(sender As Object, e As EventArgs) Handles ToolStripButton28.Click
        If TabControl2.SelectedIndex = 0 Then
            PrintDocument1.Print()
        Else
            TabControl2.SelectedIndex = 1
            PrintDocument2.Print()
        End If
    End Sub

    Private Sub ToolStripButton29_Click(sender As Object, e As EventArgs) Handles ToolStripButton29.Click
        ' When the registration setting is False, the user is offered registration instead of the
        ' bug dialog. Only Yes acts, and No or Cancel just close the message.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            Dim inscription_total_care As MsgBoxResult
            inscription_total_care = MsgBox("Pour pouvoir reporter un bug, vous devez au préalable vous inscrire au programme client ZENRETIX Total Care." & vbNewLine & "L'inscription ne prendra pas plus d'une minute!" & vbNewLine & vbNewLine & "Après votre inscription, ce message n'apparaitrera plus.", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Inscription à ZENRETIX Total Care nécessaire")
            If inscription_total_care = MsgBoxResult.Yes Then
                ' Before showing the registration form, this stores which feature asked for it, so
                ' that form can read the origin from settings.
                My.Settings.ZENRETIX_Total_Care_Ouverture_depuis = "ZENRETIX ReportReader - Report de bug"
                ZENRETIX_Total_Care.Show()
            Else

            End If
        Else
            ' Registered users go straight to the bug-report dialog, shown modeless.
            Dialog1.Show()
        End If
    End Sub

    Private Sub ToolStripButton30_Click(sender As Object, e As EventArgs) Handles ToolStripButton30.Click
        ' The form is shown first and then retitled, and its program-name field is filled, so it
        ' opens already labeled for this program.
        Commentaires_client.Show()
        Commentaires_client.Text = "Envoyer un commentaire à propos de ZENRETIX ReportReader"
        Commentaires_client.nomprog.Text = "ZENRETIX ReportReader"
    End Sub

    ''' <summary>
    ''' Shares the open action with two other controls through ouverture_document.
    ''' </summary>
    Private Sub ToolStripButton31_Click(sender As Object, e As EventArgs) Handles ToolStripButton31.Click, OuvrirToolStripButton1.Click, OuvrirToolStripMenuItem1.Click
        ouverture_document()
    End Sub

    ''' <summary>
    ''' Tab 0 saves through enregistrement_direct. Any other index switches to tab 1 and saves
    ''' through Enregistrement_chasse.
    ''' </summary>
    Private Sub ToolStripButton32_Click(sender As Object, e As EventArgs) Handles ToolStripButton32.Click
        If TabControl2.SelectedIndex = 0 Then
            enregistrement_direct()
        Else
            TabControl2.SelectedIndex = 1
            Enregistrement_chasse()
        End If
    End Sub

    Private Sub ToolStripButton33_Click(sender As Object, e As EventArgs) Handles ToolStripButton33.Click, EnregistrerSousToolStripMenuItem1.Click
        ' Stopping the autosave timer keeps it from firing while the dialog is open or the file is
        ' being rewritten. It is restarted at the end of the handler.
        Sauvegarde_automatique.Stop()
        If TabControl2.SelectedIndex = 0 Then
            Dim nom_fichier As New SaveFileDialog()
            Dim chemin As String
            nom_fichier.DefaultExt = "*.smmr"
            nom_fichier.Filter = "Fichiers Surveillance Météorologique 2 - Météorologic Reports (*.smmr)|*.smmr"
            nom_fichier.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive\"
            If File.Exists(Environment.SpecialFolder.MyDocuments & "\Atelier Bellerive") Then

            Else
                Dim ZENRETIX_Creation_répertoire As String
                ZENRETIX_Creation_répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive"
                ' Creates the folder used as the dialog's starting directory.
                ' Directory.CreateDirectory returns normally when the folder already exists.
                Directory.CreateDirectory(ZENRETIX_Creation_répertoire)
            End If

            If nom_fichier.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' When the notes box still holds its placeholder prompt, the notes are saved as
                ' empty text rather than storing the prompt.
                If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                    t13 = ""
                Else
                    t13 = RichTextBox1.Text
                End If
                chemin = nom_fichier.FileName
                ' File.Copy without overwrite throws if the target exists, so any existing file is
                ' deleted first. Deleting a missing file does nothing. The saved file therefore
                ' always starts as a fresh copy of the template from the application's
                ' Ressources\Modéles folder.
                IO.File.Delete(chemin)
                IO.File.Copy(Windows.Forms.Application.StartupPath & "\Ressources\Modéles\document.smmr", chemin)

                Try
                    Dim fichier As New XmlDocument
                    ' With no resolver, Load does not fetch external DTDs or entities named in the
                    ' file.
                    fichier.XmlResolver = Nothing

                    fichier.Load(chemin)
                    ' The template's root must hold an "Informations" and a "Commentaires"
                    ' element, whose children are all elements. Otherwise the error is
                    ' reported and the saved file stays an unfilled copy of the template.
                    For Each enfant1 As XmlElement In fichier.DocumentElement("Informations").ChildNodes
                        ' Each template element is matched by exact name, including accents, and
                        ' receives one field's text. An element whose name matches none of these
                        ' stays as the template has it. Fields t3, t4, t6, t11 and t21 are not
                        ' written to this format.
                        If enfant1.Name = "VilleetDate" Then
                            enfant1.InnerText = t1
                        End If
                        If enfant1.Name = "Heure_observation" Then
                            enfant1.InnerText = t2
                        End If
                        If enfant1.Name = "Conditions" Then
                            enfant1.InnerText = t5
                        End If
                        If enfant1.Name = "Température" Then
                            enfant1.InnerText = t7
                        End If
                        If enfant1.Name = "Température_haute" Then
                            enfant1.InnerText = t8
                        End If
                        If enfant1.Name = "Température_basse" Then
                            enfant1.InnerText = t9
                        End If
                        If enfant1.Name = "Température_ressentie" Then
                            enfant1.InnerText = t10
                        End If
                        If enfant1.Name = "Vitesse_vent" Then
                            enfant1.InnerText = t12
                        End If
                        If enfant1.Name = "Direction_vent" Then
                            enfant1.InnerText = t14
                        End If
                        If enfant1.Name = "Pression" Then
                            enfant1.InnerText = t15
                        End If
                        If enfant1.Name = "Rosée" Then
                            enfant1.InnerText = t16
                        End If
                        If enfant1.Name = "Humidité" Then
                            enfant1.InnerText = t17
                        End If
                        If enfant1.Name = "Visibilité" Then
                            enfant1.InnerText = t18
                        End If
                        If enfant1.Name = "Précipitation_dern_heure" Then
                            enfant1.InnerText = t19
                        End If
                        If enfant1.Name = "Précipitation_dern_24h" Then
                            enfant1.InnerText = t20
                        End If
                        If enfant1.Name = "Indice_UV" Then
                            enfant1.InnerText = t22
                        End If
                    Next
                    ' Only a "Texte" child of Commentaires receives the notes. Its InnerText
                    ' setter escapes markup characters in the notes.
                    For Each enfant As XmlElement In fichier.DocumentElement("Commentaires").ChildNodes
                        If enfant.Name = "Texte" Then
                            enfant.InnerText = t13
                        End If
                    Next

                    ' Overwrites the copied template in place, so on success the file holds the
                    ' filled report.
                    fichier.Save(chemin)
                    ' Records the notes box length as it was at this save. The value is shared
                    ' with the rest of the class.
                    taille_fichier_météo = RichTextBox1.TextLength
                Catch ex As Exception
                    ' Load or Save errors, including a template that lacks either parent element,
                    ' are reported here. The handler then continues and restarts autosave.
                    MsgBox("Le rapport n'a pas pu être enregistré." & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "ZENRETIX ReportReader")
                End Try
            End If
        Else
            ' On the second tab, aucun_enregistrement is reset to 0 before delegating the save to
            ' Enregistrement_chasse.
            aucun_enregistrement = 0
            Enregistrement_chasse()
        End If
        Sauvegarde_automatique.Start()
    End Sub

    ''' <summary>
    ''' Exports the report as plain text lines, whichever of the two filter extensions is picked.
    ''' </summary>
    Private Sub ToolStripButton34_Click(sender As Object, e As EventArgs) Handles ToolStripButton34.Click
        Sauvegarde_automatique.Stop()
        Dim nom_fichier As New SaveFileDialog()
        Dim chemin As String
        nom_fichier.DefaultExt = "*.rtf"
        nom_fichier.Filter = "Format RTF (*.rtf)|*.rtf|Document Word 97-2003 (*.doc)|*.doc"
        nom_fichier.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive\"
        If File.Exists(Environment.SpecialFolder.MyDocuments & "\Atelier Bellerive") Then

        Else
            Dim ZENRETIX_Creation_répertoire As String
            ZENRETIX_Creation_répertoire = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Atelier Bellerive"
            Directory.CreateDirectory(ZENRETIX_Creation_répertoire)
        End If
        If nom_fichier.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same placeholder rule as the XML save: the prompt text is exported as an empty notes
            ' line.
            If RichTextBox1.Text = "Ajouter des notes sur le rapport ici" Then
                t13 = ""
            Else
                t13 = RichTextBox1.Text
            End If
            chemin = nom_fichier.FileName
            ' Creating and closing the file first guarantees it exists and is empty. The
            ' StreamWriter below then overwrites it with its default UTF-8 encoding.
            Dim fichier As FileStream = File.Create(chemin)
            fichier.Close()
            ' Writes one value per line: t1 to t12, then t14 to t22, and t13 last, for 22 lines in
            ' all. Because the notes come last, line breaks inside them do not shift the positions
            ' of the other 21 values.
            Dim écrire As StreamWriter = New StreamWriter(chemin)
            écrire.WriteLine(Me.t1)
            écrire.WriteLine(Me.t2)
            écrire.WriteLine(Me.t3)
            écrire.WriteLine(Me.t4)
            écrire.WriteLine(Me.t5)
            écrire.WriteLine(Me.t6)
            écrire.WriteLine(Me.t7)
            écrire.WriteLine(Me.t8)
            écrire.WriteLine(Me.t9)
            écrire.WriteLine(Me.t10)
            écrire.WriteLine(Me.t11)
            écrire.WriteLine(Me.t12)
            écrire.WriteLine(Me.t14)
            écrire.WriteLine(Me.t15)
            écrire.WriteLine(Me.t16)
            écrire.WriteLine(Me.t17)
            écrire.WriteLine(Me.t18)
            écrire.WriteLine(Me.t19)
            écrire.WriteLine(Me.t20)
            écrire.WriteLine(Me.t21)
            écrire.WriteLine(Me.t22)
            écrire.WriteLine(Me.t13)
            écrire.Close()
            ' Same bookkeeping as the XML save: records the notes length at export time.
            taille_fichier_météo = RichTextBox1.TextLength
        End If
        ' The timer restarts only when this point is reached. A failure in the file calls above
        ' leaves the handler before it.
        Sauvegarde_automatique.Start()
    End Sub
    Private Sub ToolStripButton35_Click(sender As Object, e As EventArgs) Handles ToolStripButton35.Click
        ' The setting chooses between the in-app browser form and the system's default handler for
        ' the address.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate("https://skydrive.live.com/")
        Else
            Dim Pro_lance_IE_skydrive As New Process
            ' Starting a Process whose FileName is a web address relies on shell execution, which
            ' hands the address to the registered default browser.
            Pro_lance_IE_skydrive.StartInfo.FileName = "https://skydrive.live.com/"
            Pro_lance_IE_skydrive.StartInfo.Verb = "Open"
            Pro_lance_IE_skydrive.StartInfo.CreateNoWindow = True
            Pro_lance_IE_skydrive.Start()
        End If

    End Sub

    ''' <summary>
    ''' Behaves exactly like ToolStripButton27: tab 0 previews document 1, and any other index
    ''' switches to tab 1 and previews document 2.
    ''' </summary>
    Private Sub ToolStripButton36_Click(sender As Object, e As EventArgs) Handles ToolStripButton36.Click
        If TabControl2.SelectedIndex = 0 Then
            PrintPreviewDialog1.ShowDialog()
        Else
            TabControl2.SelectedIndex = 1
            PrintPreviewDialog2.ShowDialog()
        End If
    End Sub
End Class
