' Emails the report currently open in the main reader form as a file attachment. On send, the
' sender, recipient and password fields are checked in that order, and the first empty one is
' shown in red. If all are filled, the report is first saved through the reader form, and the
' matching saved file is attached. The message goes out over SMTP with SSL, using the sender's
' address and password as the login, and the message is always disposed afterwards. On load, the
' window colour follows the stored theme, and the sender address may be filled in from settings.
Imports System

Public Class Envoi_mail

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click 'Cliquez sur le bouton "Envoyer"
        ' The wait cursor is set back to the arrow on every exit path: each validation branch, the
        ' success path and the Catch.
        Me.Cursor = Cursors.WaitCursor
        ' All four fields go back to white first, so red left over from an earlier failed attempt
        ' is cleared and only the field found empty this time is marked.
        TextBox_correspondant.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_objet.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_mot_de_passe.BackColor = Color.FromArgb(255, 255, 255)

        ' The checks stop at the first empty field, in this order: sender, recipient, password.
        ' The subject may be left blank.
        If TextBox_mail.Text = "" Then
            MsgBox("Impossible d'envoyer votre rapport. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & _
                   "Veuillez entrer votre adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
            Me.Cursor = Cursors.Arrow
        ElseIf TextBox_correspondant.Text = "" Then
            MsgBox("Impossible d'envoyer votre rapport. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & _
                   "Veuillez entrer l'adresse e-mail de votre correspondant.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_correspondant.BackColor = Color.FromArgb(255, 102, 102)
            Me.Cursor = Cursors.Arrow
        ElseIf TextBox_mot_de_passe.Text = "" Then
            MsgBox("Impossible d'envoyer votre rapport. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & _
                   "Veuillez entrer votre mot de passe de messagerie.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_mot_de_passe.BackColor = Color.FromArgb(255, 102, 102)
            Me.Cursor = Cursors.Arrow
        Else
            ' The report is saved before the attachment is built, so the file on disk matches the
            ' current report. The same SelectedIndex test below picks the path to attach, so the
            ' two tests must stay in step. Index 0 calls enregistrement_direct, and any other
            ' index calls Enregistrement_chasse.
            If ZENRETIX_ReportReader.TabControl2.SelectedIndex = 0 Then
                ZENRETIX_ReportReader.enregistrement_direct()
            Else
                ZENRETIX_ReportReader.Enregistrement_chasse()
            End If

            ' Declared outside the Try so the Finally can dispose it. It stays Nothing if a
            ' MailAddress constructor rejects the text and throws.
            Dim objmail As System.Net.Mail.MailMessage = Nothing
            Try
                ' A malformed address throws a FormatException here, which goes to the Catch and
                ' shows the general failure message.
                Dim objfrom As New System.Net.Mail.MailAddress(TextBox_mail.Text)
                Dim objto As New System.Net.Mail.MailAddress(TextBox_correspondant.Text)
                objmail = New System.Net.Mail.MailMessage(objfrom, objto)
                ' A blank subject becomes a placeholder, and it is also written back into the text
                ' box.
                If TextBox_objet.Text = "" Then
                    TextBox_objet.Text = "Pas d'objet"
                End If
                objmail.Subject = TextBox_objet.Text
                objmail.Body = "Rapport météorologique automatiquement joint en pièce jointe depuis ZENRETIX Surveillance météorologique." & vbNewLine & vbNewLine & "Pour lire ce rapport vous devez posséder l'application ZENRETIX Surveillance météorologique Professional. Pour la télécharger, rendez-vous sur: www.editeur-meteo.example/telechargements"
                If (ZENRETIX_ReportReader.TabControl2.SelectedIndex = 0) Then
                    ' The attachment opens the file at the saved path, so a missing file throws
                    ' and goes to the Catch. Disposing the message later also releases this
                    ' attachment.
                    Dim pj As New System.Net.Mail.Attachment(ZENRETIX_ReportReader.location_fichier_météo)
                    objmail.Attachments.Add(pj)
                Else
                    Dim pj As New System.Net.Mail.Attachment(ZENRETIX_ReportReader.location_fichier_chasse)
                    objmail.Attachments.Add(pj)
                End If

                ' Port 587 with EnableSsl set upgrades the connection to TLS, and the sender's own
                ' address and password are used as the login.
                Dim client As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                client.EnableSsl = True
                client.Credentials = New System.Net.NetworkCredential(TextBox_mail.Text, TextBox_mot_de_passe.Text)

                ' Send blocks until the server answers, so the window stays unresponsive under the
                ' wait cursor until then.
                client.Send(objmail)
                Me.Cursor = Cursors.Arrow
                MsgBox("Votre rapport à correctement été envoyé à " & TextBox_correspondant.Text & "." & vbNewLine & vbNewLine & _
                       "Cliquez sur OK pour revenir à l'édition du rapport en cours.", MsgBoxStyle.Information, "Confirmation d'envoi")
                ' The dialog closes only after a successful send. On failure it stays open with
                ' the entries kept, so the user can retry.
                Me.Close()
            Catch ex As Exception
                Me.Cursor = Cursors.Arrow
                MsgBox("Impossible d'envoyer votre rapport à " & TextBox_correspondant.Text & "." & vbNewLine & vbNewLine & _
                       "Veuillez procéder à quelques vérifications avant de réessayer:" & vbNewLine & _
                       "- Vérifiez l'exactitude de l'adresse e-mail." & vbNewLine & _
                       "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." & vbNewLine & _
                       "- Assurez-vous que le rapport à été correctement enregistré sur l'ordinateur." & vbNewLine & vbNewLine & _
                       "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            Finally
                If objmail IsNot Nothing Then
                    objmail.Dispose()
                End If
            End Try
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Only the Cancel path sets DialogResult; the success path closes without setting it.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Envoi_mail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The themes are matched by exact string comparison. A value that matches none of them
        ' leaves the window with its designer colour.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            Me.BackColor = Color.FromArgb(&HFFA9C0D2)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            Me.BackColor = Color.WhiteSmoke
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            Me.BackColor = Color.FromArgb(&HFFDFCA78)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(&HFFD1D7E2)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(&HFFE2ECEC)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            Me.BackColor = Color.FromArgb(&HFFE2ECEC)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            Me.BackColor = Color.FromArgb(&HFFE2ECEC)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            Me.BackColor = Color.FromArgb(&HFFE2ECEC)
        End If

        ' The sender address is filled in only when both flags are True; the recipient and
        ' password are always typed by the user.
        If My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True AndAlso My.Settings.ZENRETIX_Total_Care_Inscription = True Then
            TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
            If My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = True Then
                fenetre1.NotifyIcon1.ShowBalloonTip(5000, "Vous avez gagné du temps avec ZENRETIX Total Care!", vbNewLine & "Grâce à votre inscription à ZENRETIX Total Care, les champs concernant les informations sur votre identité ont été automatiquement pré-remplis pour vous." & vbNewLine & "Si toutefois ce ne sont pas vos coordonnés qui sont affichées, vous pouvez les modifier.", ToolTipIcon.Info)
                ' The flag is switched off after the first display, so later openings of the
                ' dialog still fill in the field but skip the balloon.
                My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = False
            End If
        End If

    End Sub
End Class
