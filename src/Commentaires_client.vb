' Collects user feedback and emails it. Load disables a fixed set of other forms, sets the
' background from the saved theme and may prefill the sender address. The OK handler checks the
' two fields, gets the client IP (downloaded, then cached in settings), builds a message with the
' feedback, app version, sender, IP and a timestamp, and sends it over SMTP. FormClosing
' re-enables the forms that Load disabled, so the two handlers must stay paired.
Imports System.Net.Mail
Imports Microsoft.Win32


Public Class Commentaires_client

    'Variables utilisées pour obtenir l'adresse IP du client.
    Private SourceIP As String = Nothing
    ''' <summary>
    ''' Sends the User-Agent header and returns the whole response body as one string. The WebClient
    ''' is disposed by Using, and any network error goes up to the caller, which catches it.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Dim source As String
        Using web As New System.Net.WebClient
            web.Headers(System.Net.HttpRequestHeader.UserAgent) = UserAgent
            source = web.DownloadString(address)
        End Using
        Return source
    End Function

    ''' <summary>
    ''' The address is checked before the feedback text, so one click reports at most one empty
    ''' field. That field turns red (255, 102, 102).
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' Both fields go back to white first, so a highlight from an earlier click does not
        ' linger.
        TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
        contenu.BackColor = Color.FromArgb(255, 255, 255)
        If TextBox_mail.Text = "" Then
            MsgBox("Impossible d'envoyer votre avis. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)

        Else
            If contenu.Text = "" Then
                MsgBox("Impossible d'envoyer votre avis. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & "Veuillez entrer un avis.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                contenu.BackColor = Color.FromArgb(255, 102, 102)
            Else
                'Obtention de l'adresse IP et vérification préalable.
                If My.Settings.ZENRETIX_IPConnector_Obtenue = False Then
                    ' The download runs only while the flag is False. If it fails, placeholder
                    ' text goes into the body and the flag stays False, so the next send tries
                    ' again.
                    Try
                        'Toujours obtenir l'IP si celle-ci n'a pas pu l'être dernièrement.
                        SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
                        ' The IP and the flag are set in My.Settings, but nothing in this method
                        ' saves them at this point.
                        My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
                        My.Settings.ZENRETIX_IPConnector_Obtenue = True

                    Catch ex As Exception
                        SourceIP = "Adresse IP client non obtenue"

                    End Try
                Else
                    ' Reuses the cached address without any network request.
                    SourceIP = My.Settings.ZENRETIX_IPConnector_IP_compléte

                End If
                Dim TimeStamp As DateTime = Microsoft.VisualBasic.DateAndTime.Now
                Dim TStampString As String = Nothing
                ' The "o" round-trip format gives date, time with fractional seconds and the
                ' offset. It appears in the body as the temporary user ID.
                TStampString = TimeStamp.ToString("o")


                ' Disposed after both the success and the failure paths, since every exception in
                ' the Try below is caught.
                Dim zenretix_rep As New System.Net.Mail.MailMessage

                ' Any exception in this block lands in the Catch: a malformed sender address, an
                ' SMTP or network error. The dialog then stays open with the address field in red.
                Try

                    'Définit le sujet.
                    zenretix_rep.Subject = "Avis sur " + nomprog.Text
                    'Définit l'adresse e-mail de l'expéditeur
                    zenretix_rep.From = New System.Net.Mail.MailAddress(TextBox_mail.Text)

                    'Définit le corps du message
                    zenretix_rep.Body = "CONTENU DU MESSAGE/AVIS: " + vbNewLine + vbNewLine + contenu.Text + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbNewLine + vbNewLine + "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbNewLine + vbNewLine + "Envoyé par: [ " + TextBox_mail.Text + " ]" + vbNewLine + "Adresse IP: [ " + SourceIP + " ]" +
                                  vbNewLine + "ID utilisateur temporaire: [ " + TStampString + " ]"
                    'Définit le destinataire: 
                    Dim zenretix As System.Net.Mail.MailAddressCollection = zenretix_rep.To

                    ' The recipient is added through the collection reference. Setting the local
                    ' to Nothing afterwards only drops that reference; the message keeps its
                    ' recipient.
                    zenretix.Add(New System.Net.Mail.MailAddress("contact@feedback.example", "Centre d'informations Exemple"))

                    'Supprime toute trace des adresses prises en compte.
                    zenretix = Nothing

                    Dim commentaires As String
                    For Each commentaires In contenu.Lines
                    Next

                    'Serveur SMTP et méthode d'identification.
                    Using smtp As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                        ' With SSL on port 587, the connection is upgraded to TLS before the
                        ' credentials are sent.
                        smtp.EnableSsl = True
                        smtp.Credentials = New System.Net.NetworkCredential("<smtp-user>", "<smtp-password>")
                        'Envoie le mail.
                        smtp.Send(zenretix_rep)
                    End Using

                    Me.Cursor = Cursors.Arrow
                    ' Runs only when the program name text matches exactly and feedback has not
                    ' been recorded before. The flag is then saved, so this block runs once per
                    ' user settings.
                    If nomprog.Text = "ZENRETIX Surveillance météorologique" Then
                        If My.Settings.ZENRETIX_SM_Commentaire_effectué = False Then
                            My.Settings.ZENRETIX_SM_Commentaire_effectué = True
                            My.Settings.Save()
                            'Si le formulaire est modifiée, modifier la note
                            If My.Settings.ZENRETIX_SM_Commentaire_effectué = False Then
                                ' With the flag just set to True, this check selects the help text
                                ' for the link label.
                                fenetre1.LinkLabel3.Text = "Donner son avis sur l'application..."

                            Else
                                fenetre1.LinkLabel3.Text = "Consulter l'aide..."

                            End If

                        End If


                    End If

                    ' Shown only after Send returns without throwing.
                    MsgBox("Votre avis à bien été envoyé!" & vbNewLine & "Merci de votre participation.", MsgBoxStyle.Information, "Confirmation d'envoi")

                    ' Recipients and attachments are cleared before the form closes.
                    zenretix_rep.To.Clear()
                    zenretix_rep.Attachments.Clear()
                    TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
                    Me.Close()


                Catch ex As Exception
                    ' The cursor is restored here because the Arrow at the top of the Try was
                    ' skipped.
                    Me.Cursor = Cursors.Arrow

                    MsgBox("Impossible d'envoyer votre avis." & vbNewLine & vbNewLine & "Veuillez procéder à quelques vérifications avant de réessayer:" &
                          vbNewLine & "Vérifiez l'exactitude de l'adresse e-mail." & vbNewLine & "Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application. Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")

                    zenretix_rep.To.Clear()
                    zenretix_rep.Attachments.Clear()
                    ' The address field is highlighted because the message asks the user to check
                    ' the address first.
                    TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)

                End Try
                ' The message is released after either outcome.
                zenretix_rep.Dispose()
                Me.DialogResult = DialogResult.OK

            End If
        End If
        ' Also restores the cursor when validation stops early and no send was attempted.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Re-enables the same eight forms that Load disabled. This runs for OK, Cancel and any other
    ''' way the dialog is closed.
    ''' </summary>
    Private Sub comm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        fenetre1.Enabled = True
        Aide.Enabled = True
        Updateform.Enabled = True
        Navigateur.Enabled = True
        Dialog1.Enabled = True
        Cartes.Enabled = True
        calculs_orageux.Enabled = True
        ZENRETIX_ReportReader.Enabled = True
    End Sub

    ''' <summary>
    ''' Disables eight other forms while the dialog is open, so the user can only work in this one.
    ''' </summary>
    Private Sub Commentaires_client_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        fenetre1.Enabled = False
        Aide.Enabled = False
        Updateform.Enabled = False
        Navigateur.Enabled = False
        Dialog1.Enabled = False
        Cartes.Enabled = False
        calculs_orageux.Enabled = False
        ZENRETIX_ReportReader.Enabled = False

        ' Theme names are compared as exact strings. A theme that matches none of them keeps the
        ' designer background.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            BackColor = Color.FromArgb(169, 192, 210)

        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            BackColor = Color.WhiteSmoke

        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            BackColor = Color.FromArgb(223, 202, 120)

        End If

        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            BackColor = Color.FromArgb(209, 215, 226)

        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            BackColor = Color.FromArgb(226, 236, 236)

        End If
        ' These last three themes share the same color.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            BackColor = Color.FromArgb(226, 236, 236)

        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            BackColor = Color.FromArgb(226, 236, 236)

        End If

        'ZENRETIX Total Care
        If My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True Then
            ' The address is prefilled only when both flags are True.
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
                If My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = True Then
                    ' The balloon tip stays for 5000 ms.
                    fenetre1.NotifyIcon1.ShowBalloonTip(5000, "Vous avez gagné du temps avec ZENRETIX Total Care!", vbNewLine + "Grâce à votre inscription à ZENRETIX Total Care, les champs concernant les informations sur votre identité ont été automatiquement pré-remplis pour vous." + vbNewLine +
                                                           "Si toutefois ce ne sont pas vos coordonnés qui sont affichées, vous pouvez les modifier.", ToolTipIcon.Info)
                    ' The flag is cleared so the tip shows only once. It is not saved here.
                    My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = False
                End If
            End If
        End If

    End Sub
End Class
