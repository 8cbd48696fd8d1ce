Public Class Suggestions_villes

#Region "Variables"

    ''' <summary>
    ''' This holds the address for the current send and is reassigned on every valid click.
    ''' </summary>
    Dim SourceIP As String = Nothing

#End Region

#Region "Méthodes utiles"

    ''' <summary>
    ''' The full response body is returned. Network or HTTP errors are thrown from here and must be
    ''' caught by the caller.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String

        Using c = New System.Net.WebClient()
            c.Headers(System.Net.HttpRequestHeader.UserAgent) = UserAgent 'Ajout d'une chaine UserAgent (informatique) à l'étendue de visibilité
            DownloadSource = c.DownloadString(address) 'Obtention du résultat du site visité (message)
        End Using

    End Function

#End Region

#Region "Evènements"

#Region "Boutons"

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.Cursor = Cursors.WaitCursor 'gestion du curseur

        ' Colours are reset first, so a field flagged red on an earlier click clears once it is
        ' filled.
        Me.TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
        Me.contenu.BackColor = Color.FromArgb(255, 255, 255)

        ' The e-mail field is checked before the message, so each click flags at most one field.
        ' Text made only of spaces passes both checks.
        If Me.TextBox_mail.Text = "" Then
            MsgBox("Impossible d'envoyer votre suggestion. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
        Else
            If Me.contenu.Text = "" Then
                MsgBox("Impossible d'envoyer votre suggestion. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer un avis.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                Me.contenu.BackColor = Color.FromArgb(255, 102, 102)
            Else
                ' The lookup runs only until one succeeds. The flag is set only after a successful
                ' download, so a failed attempt is retried on the next click.
                If My.Settings.ZENRETIX_IPConnector_Obtenue = False Then
                    Try
                        SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE") 'Obtention de l'adresse IP du client.
                        ' Whatever the service returns is stored as is, without trimming or
                        ' checks, and is reused on every later send.
                        My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP 'Mise en réserve dans les paramètres utilisateurs.
                        My.Settings.ZENRETIX_IPConnector_Obtenue = True

                    Catch ex As Exception 'Se produit si il impossible d'obtenir cette information (Exemple: connexion impossible)

                        ' This placeholder goes only into this message. The settings are left
                        ' untouched, so it is never reused as a stored address.
                        SourceIP = "Adresse IP client non obtenue"

                    End Try
                Else
                    SourceIP = My.Settings.ZENRETIX_IPConnector_IP_compléte 'Récupération de l'adresse IP déjà obtenue dans les paramètres utilisateurs.
                End If

                'Obtention de l'hypothétique ID utilisateur temporaire créer lors de la suggestion d'une ville pour plus tard identifier le commentaire correctement.
                Dim DateHeure As Date = Now
                Dim ID_Temporaire As String = Nothing
                ' The "o" format gives yyyy-MM-ddTHH:mm:ss.fffffffzzz from local time, for example
                ' a +02:00 offset, so the ID carries its time zone.
                ID_Temporaire = DateHeure.ToString("o")

                'Déclaration d'une nouvelle instance [mailmessage]
                Dim comment As New System.Net.Mail.MailMessage

                Try

                    comment.Subject = "Suggestion pour l'ajout d'une ville" 'Ajout d'un sujet
                    ' MailAddress throws on a malformed address. The Catch below then reports it
                    ' as a send failure and turns the e-mail field red.
                    comment.From = New System.Net.Mail.MailAddress(Me.TextBox_mail.Text) 'Ajout du champ relatif à l'adresse mail de l'envoyeur
                    comment.Body = "CONTENU DU MESSAGE: " & vbCrLf & vbCrLf & Me.contenu.Text & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString) & vbCrLf & vbCrLf & "Envoyé par: [ " & Me.TextBox_mail.Text & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]" & vbCrLf & "ID utilisateur temporaire: [ " & ID_Temporaire & " ]"
                    With comment.To
                        .Add(New System.Net.Mail.MailAddress("informations@meteo-editeur.example", "Centre d'informations Éditeur Exemple")) 'Déclaration du champ relatif à l'adresse e-mail du destinataire 
                    End With

                    For Each line As String In contenu.Lines 'Mise en place d'une boucle d'étendue rélative à chaque ligne du champ txtbox de l'utilisateur

                    Next

                    ' Port 587 with EnableSsl uses STARTTLS. SmtpClient does not support implicit
                    ' SSL on port 465.
                    Using smtp As New System.Net.Mail.SmtpClient("smtp.live.com", 587) 'Déclaration d'une nouvelle instance MailClient (fournisseur: live | port: 587)
                        smtp.EnableSsl = True 'Activation du cryptage
                        smtp.Credentials = New System.Net.NetworkCredential("<SMTP_USER>", "<SMTP_PASSWORD>") 'Ajout des identifiants relatifs au compte
                        smtp.Send(comment) 'Envoi du message
                    End Using

                    Me.Cursor = Cursors.Arrow 'gestion du curseur

                    MsgBox("Votre suggestion à bien été envoyée!" + vbCrLf + "Merci de votre participation.", MsgBoxStyle.Information, "Confirmation d'envoi")
                    comment.To.Clear() 'Nettoyage des champs
                    comment.Attachments.Clear() 'Nettoyage des pièces jointes
                    Me.TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()

                Catch ex As Exception

                    Me.Cursor = Cursors.Arrow 'gestion du curseur

                    MsgBox("Impossible d'envoyer votre suggestion." + vbCrLf + vbCrLf + "Veuillez procéder à quelques vérifications avant de réessayer:" + vbCrLf + "Vérifiez l'exactitude de l'adresse e-mail." + vbCrLf + "Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application. Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                    comment.To.Clear() 'Nettoyage des champs
                    comment.Attachments.Clear() 'Nettoyage des pièces jointes
                    Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)

                Finally

                    comment.Dispose()

                End Try

            End If
        End If

        ' This also restores the cursor on the two validation paths, which leave no other reset.
        Me.Cursor = Cursors.Arrow 'gestion du curseur

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

#End Region

    Private Sub comm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub Commentaires_client_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Theme names must match exactly. When none matches, the colour set in the designer stays.
        ' The last three themes share one colour.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then Me.BackColor = Color.FromArgb(169, 192, 210)
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then Me.BackColor = Color.WhiteSmoke
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then Me.BackColor = Color.FromArgb(223, 202, 120)
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then Me.BackColor = Color.FromArgb(209, 215, 226)
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then Me.BackColor = Color.FromArgb(226, 236, 236)
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then Me.BackColor = Color.FromArgb(226, 236, 236)
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then Me.BackColor = Color.FromArgb(226, 236, 236)


        If My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True Then 'Si l'option est activée...
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then 'Si l'utilisateur est inscrit...
                Me.TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail ' Écriture intuitive automatique des champs concernés.
                If My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = True Then 'Envoi d'une notification (si nécessaire)
                    fenetre1.NotifyIcon1.ShowBalloonTip(5000, "Vous avez gagné du temps avec ZENRETIX Total Care!", vbCrLf & "Grâce à votre inscription à ZENRETIX Total Care, les champs concernant les informations sur votre identité ont été automatiquement pré-remplis pour vous." & vbCrLf & "Si toutefois ce ne sont pas vos coordonnés qui sont affichées, vous pouvez les modifier.", ToolTipIcon.Info)
                    ' The flag is cleared after the first display, so the prefill balloon is shown
                    ' only once.
                    My.Settings.ZENRETIX_Total_Care_Affichage_infobulle = False
                End If
            End If
        End If

    End Sub

#End Region

End Class
