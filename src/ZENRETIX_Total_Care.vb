''' <summary>
''' Collects a user's details for ZENRETIX Total Care registration, mails them and stores them in
''' My.Settings only once the mail has gone out. On load, an existing registration refills the
''' fields from those same settings, so the form also serves to edit it. OK checks the fields in a
''' fixed order, fetches the client IP once and caches it in settings, builds the message body and
''' sends it over SMTP. On success it updates fenetre1's menu item and link text and saves the
''' settings. SourceIP carries the IP from the lookup into the message body within one click.
''' </summary>
Public Class ZENRETIX_Total_Care

    'Adresse IP du client pour l'envoi en cours.
    Dim SourceIP As String = Nothing

    ''' <summary>
    ''' Returns the whole response body as a string, sent with the given User-Agent header. Request
    ''' errors propagate to the caller, which catches them in OK_Button_Click.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Using client As New System.Net.WebClient()
            client.Headers(System.Net.HttpRequestHeader.UserAgent) = UserAgent
            Return client.DownloadString(address)
        End Using
    End Function

    ''' <summary>
    ''' Un inscrit ("Modifier inscription...") retrouve les champs remplis de son inscription, comme
    ''' sur la page 2 du premier paramétrage (Bienvenue).
    ''' </summary>
    Private Sub ZENRETIX_Total_Care_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
            TextBox_nom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_nom
            TextBox_prenom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom
            TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
            ' The Try covers only the combo and radio restore, so the name and mail fields filled
            ' above stay filled if something here throws.
            Try
                ComboBox_version_windows.Text = My.Settings.ZENRETIX_Total_Care_Version_windows
                ComboBox_Vousetnous.Text = My.Settings.ZENRETIX_Total_Care_Connu_de
                TextBox_vousnous_plus.Text = My.Settings.ZENRETIX_Total_Care_Connu_de_précisément
                ' RadioButton1 stands for consent to e-mailing and RadioButton2 for refusal, so
                ' one of them is always checked for a registered user.
                If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True Then
                    RadioButton1.Checked = True
                Else
                    RadioButton2.Checked = True
                End If
                ' These strings must match exactly, spelling included, what OK_Button_Click
                ' stores. Any other stored value leaves all three usage radios unchecked.
                If My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle" Then
                    RadioButton3.Checked = True
                ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée" Then
                    RadioButton4.Checked = True
                ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire" Then
                    RadioButton5.Checked = True
                End If
            Catch ex As Exception

            End Try
            Label6.Text = "La réactualisation de l'inscription au programme ZENRETIX Total Care nous permet d'offrir une assistance personnalisée et plus efficace. D'autre part, l'inscription à ZENRETIX Total Care vous permettra de nous envoyer des rapports de bug, des avis de temps dangereux et bien plus..." + vbCrLf + vbCrLf + "       La réactualisation de votre inscription ne prendra pas plus d'une minute, merci de modifier les champs qui auraient pu changer."
        End If
    End Sub

    ''' <summary>
    ''' L'inscription de la page 2 du premier paramétrage: le premier champ vide a son message et passe
    ''' en rouge; l'inscription n'est enregistrée qu'une fois le mail envoyé. La dernière ligne du mail
    ''' dit d'où le formulaire a été ouvert (ZENRETIX_Total_Care_Ouverture_depuis).
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' All six fields are reset to white first, so only the field that fails this attempt stays
        ' red.
        TextBox_nom.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
        TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 255, 255)
        ComboBox_version_windows.BackColor = Color.FromArgb(255, 255, 255)
        ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 255, 255)

        ' "Non" is sent whenever RadioButton1 is unchecked, including when neither consent radio
        ' is checked.
        Dim Autorisation As String = "Non"
        If RadioButton1.Checked = True Then Autorisation = "Oui"
        ' Left empty when no usage radio is checked. That is not a validation error, so an empty
        ' string is sent and stored.
        Dim Optique As String = ""
        If RadioButton3.Checked = True Then
            Optique = "Professionelle"
        ElseIf RadioButton4.Checked = True Then
            Optique = "Privée"
        ElseIf RadioButton5.Checked = True Then
            Optique = "Scolaire"
        End If

        ' The chain stops at the first missing field, giving one message and one red field per
        ' click. Example: with both the surname and the mail empty, only the surname message
        ' shows.
        If TextBox_nom.Text = "" Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer votre nom de famille.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_nom.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf TextBox_prenom.Text = "" Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer votre prénom.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_prenom.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf TextBox_mail.Text = "" Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf TextBox_vousnous_plus.Text = "" Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez nous indiquer comment avez-vous connus Nordwind Logiciels.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf ComboBox_version_windows.Text = "Choisir dans la liste..." Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez choisir une version de Windows.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            ComboBox_version_windows.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf ComboBox_Vousetnous.Text = "Choisir dans la liste..." Then
            MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez nous indiquer comment avez-vous connus Nordwind Logiciels.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 102, 102)
        Else
            Me.Cursor = Cursors.WaitCursor
            ' The IP is fetched only until one lookup succeeds. Then it is cached and the flag
            ' set, so later registrations reuse it without a network call. A failed lookup sets
            ' neither, so the next click tries again, and this mail carries the fallback text
            ' instead.
            If My.Settings.ZENRETIX_IPConnector_Obtenue = False Then
                Try
                    SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
                    My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
                    My.Settings.ZENRETIX_IPConnector_Obtenue = True
                Catch ex As Exception
                    SourceIP = "Adresse IP client non obtenue"
                End Try
            Else
                SourceIP = My.Settings.ZENRETIX_IPConnector_IP_compléte
            End If
            ' The "o" round-trip format gives an ISO 8601 local timestamp with its offset, which
            ' the body labels as the temporary user ID.
            Dim Inscription_time As String = Date.Now.ToString("o")

            Dim Mail_Inscription As New System.Net.Mail.MailMessage()
            Try
                Mail_Inscription.Subject = "Inscription à ZENRETIX Total Care"
                ' MailAddress throws on a malformed address. That lands in the Catch below and
                ' turns the mail field red, just as a send failure does.
                Mail_Inscription.From = New System.Net.Mail.MailAddress(TextBox_mail.Text)
                Mail_Inscription.Body = "INFORMATIONS CONCERNANT L'INSCRIPTION:" + vbCrLf + vbCrLf + _
                "Nom: " + TextBox_nom.Text + vbCrLf + _
                "Prénom: " + TextBox_prenom.Text + vbCrLf + _
                "Version de Windows utilisée: " + ComboBox_version_windows.Text + vbCrLf + _
                "Optique d'utilisation: " + Optique + vbCrLf + _
                "Autorisation e-mailing: " + Autorisation + vbCrLf + _
                "A connu(e) Nordwind Logiciels depuis: " + ComboBox_Vousetnous.Text + " >Plus précisément: " + TextBox_vousnous_plus.Text + vbCrLf + vbCrLf + vbCrLf + _
                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                "Envoyé par: [ " + TextBox_mail.Text + " ]" + vbCrLf + _
                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                "Adresse IP: [ " + SourceIP + " ]" + vbCrLf + _
                "ID utilisateur temporaire: [ " + Inscription_time + " ]" + vbCrLf + vbCrLf + _
                "Inscription: Depuis " + My.Settings.ZENRETIX_Total_Care_Ouverture_depuis

                Mail_Inscription.To.Add(New System.Net.Mail.MailAddress("totalcare@nordwind.example", "Inscription ZENRETIX Total Care"))

                ' On port 587 with EnableSsl, SmtpClient upgrades the connection with STARTTLS
                ' before it authenticates.
                Using SmtpMail As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                    SmtpMail.EnableSsl = True
                    SmtpMail.Credentials = New System.Net.NetworkCredential("rapports@nordwind.example", "<SMTP_PASSWORD>")
                    SmtpMail.Send(Mail_Inscription)
                End Using

                ' Rien n'est enregistré avant que l'envoi ait abouti.
                My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = TextBox_mail.Text
                My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = TextBox_nom.Text
                My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = TextBox_prenom.Text
                My.Settings.ZENRETIX_Total_Care_Version_windows = ComboBox_version_windows.Text
                My.Settings.ZENRETIX_Total_Care_Connu_de = ComboBox_Vousetnous.Text
                My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = TextBox_vousnous_plus.Text
                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = RadioButton1.Checked
                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = Optique
                ' Setting this flag is what makes the next Load refill the fields and show the
                ' re-registration text.
                My.Settings.ZENRETIX_Total_Care_Inscription = True
                ' fenetre1 is the main form's default instance. Enabling unregistration and
                ' relabelling the link show the new registered state there.
                fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
                fenetre1.LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
                ' Save persists the registration together with the IP cached above. Before this
                ' call, those setting changes live only in memory.
                My.Settings.Save()
                Mail_Inscription.To.Clear()

                Me.Cursor = Cursors.Arrow
                ' The cursor is reset before the message box, so the arrow shows while the
                ' confirmation waits for the user.
                MsgBox("Votre inscription à ZENRETIX Total Care a bien été enregistrée!" + vbCrLf + "Merci de votre participation.", MsgBoxStyle.Information, "Confirmation d'envoi")
                Me.Close()

            Catch ex As Exception
                ' Nothing was stored on this path, so the user can correct the address and click
                ' OK again with every field still filled.
                MsgBox("Impossible de finaliser votre inscription. Nous vous invitons à réessayez ultérieurement." + vbCrLf + vbCrLf + _
                       "Veuillez procéder à quelques vérifications avant de réessayer:" + vbCrLf + _
                       "- Vérifiez l'exactitude de l'adresse e-mail." + vbCrLf + _
                       "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." + vbCrLf + vbCrLf + _
                       "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                Mail_Inscription.To.Clear()
                TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
            End Try
            ' Dispose and the cursor reset run whether the send succeeded or failed. On success,
            ' Close has already been called by then.
            Mail_Inscription.Dispose()
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Closing without sending leaves every setting, and any previous registration, unchanged.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
