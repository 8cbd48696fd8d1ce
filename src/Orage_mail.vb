''' <summary>
''' Collects a hazardous-weather report and emails it over SMTP. On OK, the three fields are reset
''' to white and checked in order. If all are filled, the client's public IP is fetched through
''' DownloadSource, or taken from settings once a download has succeeded. The message is then built
''' and sent, and the form closes on success. On load, the address box may be prefilled from the
''' registration settings.
''' </summary>
Public Class Orage_mail

    'Adresse IP du client pour l'envoi en cours.
    Dim SourceIP As String = Nothing

    ''' <summary>
    ''' Returns the page at address as a string, sending the given User-Agent header; any network or
    ''' HTTP error propagates to the caller.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Using c = New System.Net.WebClient()
            c.Headers(System.Net.HttpRequestHeader.UserAgent) = UserAgent
            DownloadSource = c.DownloadString(address)
        End Using
    End Function

    ''' <summary>
    ''' Le signalement part comme une suggestion de ville (Suggestions_villes): chaque champ vide a son
    ''' message et passe en rouge, un seul par clic, dans l'ordre adresse, lieu, description.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.Cursor = Cursors.WaitCursor

        ' All boxes go back to white first, so a red mark left by an earlier click clears once
        ' that field is filled.
        Me.TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
        Me.TextBox_lieu.BackColor = Color.FromArgb(255, 255, 255)
        Me.contenu.BackColor = Color.FromArgb(255, 255, 255)

        ' Only an exact empty string fails; a box holding just spaces passes this check.
        If Me.TextBox_mail.Text = "" Then
            MsgBox("Impossible d'envoyer votre signalement. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf Me.TextBox_lieu.Text = "" Then
            MsgBox("Impossible d'envoyer votre signalement. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez indiquer le lieu du phénomène.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            Me.TextBox_lieu.BackColor = Color.FromArgb(255, 102, 102)
        ElseIf Me.contenu.Text = "" Then
            MsgBox("Impossible d'envoyer votre signalement. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez décrire le phénomène observé.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            Me.contenu.BackColor = Color.FromArgb(255, 102, 102)
        Else
            ' The address page is read only until one download succeeds. A failure leaves the flag
            ' false, so the next send tries again.
            If My.Settings.ZENRETIX_IPConnector_Obtenue = False Then
                Try
                    SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
                    My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
                    My.Settings.ZENRETIX_IPConnector_Obtenue = True
                Catch ex As Exception
                    ' The report is still sent, with this text in place of the address.
                    SourceIP = "Adresse IP client non obtenue"
                End Try
            Else
                SourceIP = My.Settings.ZENRETIX_IPConnector_IP_compléte
            End If

            ' The round-trip "o" format gives local time down to fractions of a second, with its
            ' offset.
            Dim ID_Temporaire As String = Now.ToString("o")

            Dim signalement As New System.Net.Mail.MailMessage
            Try
                signalement.Subject = "Formation d'un phénomène dangereux"
                ' A malformed address makes MailAddress throw, which lands in the catch below and
                ' turns the address box red.
                signalement.From = New System.Net.Mail.MailAddress(Me.TextBox_mail.Text)
                signalement.Body = "LIEU DU PHENOMENE: " & Me.TextBox_lieu.Text & vbCrLf & vbCrLf & "DESCRIPTION DU PHENOMENE: " & vbCrLf & vbCrLf & Me.contenu.Text & vbCrLf & vbCrLf & vbCrLf & "INFORMATIONS CLIENT COMPLEMENTAIRES:" & vbCrLf & vbCrLf & "Version de l'application: " & String.Format("{0}", My.Application.Info.Version.ToString) & vbCrLf & vbCrLf & "Envoyé par: [ " & Me.TextBox_mail.Text & " ]" & vbCrLf & "Adresse IP: [ " & SourceIP & " ]" & vbCrLf & "ID utilisateur temporaire: [ " & ID_Temporaire & " ]"
                signalement.To.Add(New System.Net.Mail.MailAddress("alertes@meteo-editeur.example", "Centre d'alertes Éditeur Exemple"))

                ' With EnableSsl on port 587, the connection is upgraded with STARTTLS before the
                ' credentials are sent.
                Dim smtp As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                smtp.EnableSsl = True
                smtp.Credentials = New System.Net.NetworkCredential("<SMTP_USER>", "<SMTP_PASSWORD>")
                smtp.Send(signalement)

                Me.Cursor = Cursors.Arrow
                MsgBox("Votre signalement a bien été envoyé!" + vbCrLf + "Merci de votre vigilance.", MsgBoxStyle.Information, "Confirmation d'envoi")
                signalement.To.Clear()
                ' The form closes only after a successful send, so a failure keeps the typed text
                ' for a retry.
                Me.Close()

            Catch ex As Exception
                Me.Cursor = Cursors.Arrow
                MsgBox("Impossible d'envoyer votre signalement." + vbCrLf + vbCrLf + "Veuillez procéder à quelques vérifications avant de réessayer:" + vbCrLf + "Vérifiez l'exactitude de l'adresse e-mail." + vbCrLf + "Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application. Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                signalement.To.Clear()
                ' Any failure, including a network one, marks the address box, the field the
                ' message asks the user to check.
                Me.TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
            End Try
        End If

        ' Reached on every path, so validation failures also restore the arrow cursor.
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub Orage_mail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Comme Suggestions_villes: l'écriture intuitive reprend l'adresse de l'inscription.
        If My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True Then
            ' Both settings must be true; otherwise the box is left as it was.
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                Me.TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
            End If
        End If
    End Sub

End Class
