''' <summary>
''' Sends the user's bug description by mail and closes the dialog with OK only when the send
''' succeeds. OK_Button_Click checks the text box, then resolves the client IP, either downloading
''' it once through DownloadSource and caching it in My.Settings or reading the cached value back.
''' It then builds the body from the description, application version, registration address, IP and
''' a timestamp. SourceIP carries the IP between these steps and is overwritten on every send, and
''' Cancel closes with Cancel.
''' </summary>
Public Class Dialog1

    'Adresse IP du client pour l'envoi en cours.
    Private SourceIP As String = Nothing

    ''' <summary>
    ''' Sends the given User-Agent header and returns the response body as text; network or HTTP
    ''' errors propagate to the caller's Try block.
    ''' </summary>
    Private Function DownloadSource(ByVal address As String, ByVal UserAgent As String) As String
        Using web As New System.Net.WebClient
            web.Headers(System.Net.HttpRequestHeader.UserAgent) = UserAgent
            Return web.DownloadString(address)
        End Using
    End Function

    ''' <summary>
    ''' Le bug décrit part comme un avis de Commentaires_client, envoyé depuis l'adresse de
    ''' l'inscription à ZENRETIX Total Care que le report de bug demande.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Cursor = Cursors.WaitCursor
        contenu.BackColor = Color.FromArgb(255, 255, 255)
        ' An empty description stops here and tints the box red; the white reset just above clears
        ' that tint on the next attempt.
        If contenu.Text = "" Then
            MsgBox("Impossible d'envoyer votre rapport de bug. Tous les champs n'ont pas été remplis!" & vbNewLine & vbNewLine & "Veuillez décrire le bug rencontré.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
            contenu.BackColor = Color.FromArgb(255, 102, 102)
        Else
            ' The download happens only while the flag is False; after one success later sends
            ' reuse the cached value and skip the network call.
            If My.Settings.ZENRETIX_IPConnector_Obtenue = False Then
                Try
                    SourceIP = DownloadSource(My.Settings.ZENRETIX_SM_Lien_site_obtention_IP, "IE")
                    My.Settings.ZENRETIX_IPConnector_IP_compléte = SourceIP
                    My.Settings.ZENRETIX_IPConnector_Obtenue = True
                Catch ex As Exception
                    ' A failed lookup puts this fixed text in the body and leaves the flag False,
                    ' so the next send tries the download again.
                    SourceIP = "Adresse IP client non obtenue"
                End Try
            Else
                SourceIP = My.Settings.ZENRETIX_IPConnector_IP_compléte
            End If
            ' The "o" round-trip format gives a local timestamp with fractional seconds and UTC
            ' offset, used as the temporary user ID.
            Dim TStampString As String = Microsoft.VisualBasic.DateAndTime.Now.ToString("o")

            Dim zenretix_rep As New System.Net.Mail.MailMessage
            Try
                zenretix_rep.Subject = "Report de bug"
                ' An empty or malformed registration address throws here and lands in the Catch
                ' block with the failure message.
                zenretix_rep.From = New System.Net.Mail.MailAddress(My.Settings.ZENRETIX_Total_Care_Enregistrement_mail)
                zenretix_rep.Body = "DESCRIPTION DU BUG: " + vbNewLine + vbNewLine + contenu.Text + vbNewLine + vbNewLine + vbNewLine + "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbNewLine + vbNewLine + "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbNewLine + vbNewLine + "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbNewLine + "Adresse IP: [ " + SourceIP + " ]" +
                                  vbNewLine + "ID utilisateur temporaire: [ " + TStampString + " ]"
                zenretix_rep.To.Add(New System.Net.Mail.MailAddress("totalcare@nordwind.example", "Report de bug ZENRETIX Total Care"))

                Dim smtp As New System.Net.Mail.SmtpClient("smtp.live.com", 587)
                smtp.EnableSsl = True
                smtp.Credentials = New System.Net.NetworkCredential("<smtp-user>", "<smtp-password>")
                ' Send is synchronous; any connection, authentication or relay failure throws,
                ' skipping the confirmation and the OK result.
                smtp.Send(zenretix_rep)

                Me.Cursor = Cursors.Arrow
                MsgBox("Votre rapport de bug a bien été envoyé!" & vbNewLine & "Merci de votre participation.", MsgBoxStyle.Information, "Confirmation d'envoi")
                zenretix_rep.To.Clear()
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()

            Catch ex As Exception
                Me.Cursor = Cursors.Arrow
                MsgBox("Impossible d'envoyer votre rapport de bug." & vbNewLine & vbNewLine & "Veuillez procéder à quelques vérifications avant de réessayer:" &
                      vbNewLine & "Vérifiez l'exactitude de l'adresse e-mail de votre inscription à ZENRETIX Total Care." & vbNewLine & "Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application. Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                zenretix_rep.To.Clear()
            End Try
        End If
        ' Restores the cursor on every path, including the empty-description branch, which sets
        ' none itself.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
