' Runs a multi-page setup wizard from one click handler on its Next button. Each click first does
' the work for the page being left, then moves TabControl1 forward one page and updates
' ProgressBar1, and also the Windows taskbar progress where the platform supports it. Page 0 shows
' whether the product key is already activated. Page 2 checks and e-mails a registration form.
' Page 3 can reset the application settings and the settings file to defaults, and the last page
' turns the button into a close button. On that last click an installation report built from
' My.Settings is mailed over SMTP, the main window fenetre1 is shown, the first-run flags are
' cleared and the form closes; the pages share state through My.Settings and a refresh-marker
' field read by the report.
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack
Imports System.IO
Imports System.Net.Mail
Imports System.Net


Imports Microsoft.Win32

Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order on every click: the close branch, then the page blocks for pages 3, 0
    ''' and 2, then the navigation chain at the end. Because the page blocks come before navigation,
    ''' each one acts on the page the user is leaving, and the chain then tests the same index again
    ''' to move forward. The close branch only runs once the caption reads "Fermer". That caption is
    ''' set in the same step that moves to page 4, so after Me.Close none of the later index tests,
    ''' which look for 0 to 3, can match.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suivant_Button.Click
        ' The caption is the only signal for the final click; it is set when the wizard moves from
        ' page 3 to page 4.
        If Suivant_Button.Text = "Fermer" Then
            ' Re-arms a timer on the main window with a 3000 ms (3 second) interval before that
            ' window is shown at the end of this branch.
            fenetre1.temps_affichage_infobulle.Enabled = True
            fenetre1.temps_affichage_infobulle.Interval = 3000

            ' Désactivation de la barre de progression
            ProgressBar1.Enabled = False

            ' Integration de la barre de progression au niveau de la barre des taches
            If TaskbarManager.IsPlatformSupported Then
                ' Clears the taskbar progress indicator now that the wizard is finishing; the
                ' platform check keeps the taskbar API from being called where it is unavailable.
                TaskbarManager.Instance.SetProgressState(Microsoft.WindowsAPICodePack.Taskbar.TaskbarProgressBarState.NoProgress, Me.Handle)
            End If

            ' Stops any sound playing through My.Computer.Audio before the report is built and
            ' sent.
            My.Computer.Audio.Stop()
            ' Editing of the statement Inscription to ZENRETIX Total Care
            Me.Cursor = Cursors.WaitCursor
            ' If reading the setting below throws, this stays Nothing, and Visual Basic string
            ' concatenation treats Nothing as empty, so the report line would end right after
            ' "Autorisation e-mailing: ".
            Dim OiNon As String = Nothing ' String which registers ' statement 'Non' or 'Oui'
            ' Verification statement 'Autorisation e-mailling' of settings
            Try
                ' Turns the boolean e-mailing permission setting into the text "Oui" or "Non" that
                ' the registered-user report bodies include.
                If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False Then
                    OiNon = "Non"
                Else
                    OiNon = "Oui"
                End If
            Catch ex As Exception

            End Try

            ' Chooses the report family from the patch-installation setting. True sends a mail
            ' whose subject and recipient display name end in "(Correctif)"; False uses
            ' "(Installation)". Inside each family the body depends on the registration flag and
            ' on the refresh marker.
            If My.Settings.ZENRETIX_SM_Correctif_en_installation = True Then
                ' Both stamps are taken at the same moment; the date part of TimeOfDay is not
                ' printed by the "T" pattern, so only its time counts.
                Dim DATE_d_Inscription As Date = Date.Today
                Dim HEURE_d_Inscription As DateTime = TimeOfDay
                ' Variable string which registers 'Inscription time' en short date and long time
                Dim Inscription_time As String = Nothing
                ' Joins the date in the current culture's short date pattern ("d") and the time in
                ' its long time pattern ("T") with a single space between them, so the format
                ' follows the user's regional settings.
                Inscription_time = DATE_d_Inscription.ToString("d") + " " + HEURE_d_Inscription.ToString("T")

                ' Created outside the Try so that it can be disposed after the Try whether sending
                ' succeeds or fails.
                Dim Mail_RapportInstallation As New MailMessage()

                Try

                    ' definition of the MailMesasge object 
                    Mail_RapportInstallation.Subject = "Rapport d'installation (Correctif)"
                    ' The sender is a fixed account, the same one used below to authenticate with
                    ' the SMTP server.
                    Mail_RapportInstallation.From = New MailAddress("rapports@nordwind.example")


                    ' Registered users get their stored name, e-mail, Windows version and usage
                    ' fields in the body. Unregistered users get "ND" placeholders, and their
                    ' sender line holds no e-mail.
                    If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                        ' The page-2 handler sets the marker to "1" when an already-registered
                        ' user submits the form. Here "1" labels the report "Actualisation", "2"
                        ' labels it "Actualisation ignorée", and any other value, Nothing
                        ' included, gives a full-registration report.
                        If actualisation_inscription_ZENRETIX_Total_Care = "1" Then
                            ' The "ID utilisateur" line is the current local time in the
                            ' round-trip "o" format (year-month-day, a "T", then the time with
                            ' seven fractional digits and the UTC offset). Each report therefore
                            ' gets a fresh ID, taken slightly after the installation time above.
                            Dim Date_Actualisation_ZENRETIX_Total_Care As DateTime = Date.Now
                            Dim Date_Installation As String = Nothing
                            Date_Installation = Date_Actualisation_ZENRETIX_Total_Care.ToString("o")
                            ' The patch name line is "KB", then one update setting, a literal "0",
                            ' then a second update setting, joined exactly as stored. This variant
                            ' reports the installation type "Correctif/Mise à jour" and the
                            ' registration type "Actualisation".
                            Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                                "ID utilisateur: " + Date_Installation + vbCrLf + _
                                "Type d'installation: Correctif/Mise à jour" + vbCrLf + _
                                "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                                "Assistant de Bienvenue: Oui" + vbCrLf + _
                                "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                                "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                                "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                                "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                                "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                                "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                                "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                                "Type d'inscription: Actualisation" + vbCrLf + _
                                "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbCrLf + _
                                "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbCrLf + _
                                "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbCrLf + _
                                "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbCrLf + _
                                "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbCrLf + _
                                "Autorisation e-mailing: " + OiNon + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]"

                        ElseIf actualisation_inscription_ZENRETIX_Total_Care = "2" Then
                            ' Same layout as the refresh report, except that the installation type
                            ' reads "Upgrade" and the registration type reads "Actualisation
                            ' ignorée".
                            Dim Date_Ignorer_Actualisation_ZENRETIX_Total_Care As DateTime = Date.Now
                            Dim Date_Installation As String = Nothing
                            Date_Installation = Date_Ignorer_Actualisation_ZENRETIX_Total_Care.ToString("o")
                            Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                                "ID utilisateur: " + Date_Installation + vbCrLf + _
                                "Type d'installation: Upgrade" + vbCrLf + _
                                "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                                "Assistant de Bienvenue: Oui" + vbCrLf + _
                                "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                                "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                                "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                                "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                                "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                                "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                                "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                                "Type d'inscription: Actualisation ignorée" + vbCrLf + _
                                "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbCrLf + _
                                "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbCrLf + _
                                "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbCrLf + _
                                "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbCrLf + _
                                "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbCrLf + _
                                "Autorisation e-mailing: " + OiNon + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]"
                        Else
                            ' Registered, but the marker is neither "1" nor "2". The report is
                            ' written as "Inscription compléte", and among the registered variants
                            ' only this one adds the stored how-did-you-hear answers.
                            Dim date_update_zenretix_total_care As DateTime = Date.Now
                            Dim Date_Installation As String = Nothing
                            Date_Installation = date_update_zenretix_total_care.ToString("o")
                            Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                                "ID utilisateur: " + Date_Installation + vbCrLf + _
                                "Type d'installation: Upgrade" + vbCrLf + _
                                "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                                "Assistant de Bienvenue: Oui" + vbCrLf + _
                                "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                                "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                                "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                                "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                                "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                                "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                                "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                                "Type d'inscription: Inscription compléte" + vbCrLf + _
                                "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbCrLf + _
                                "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbCrLf + _
                                "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbCrLf + _
                                "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbCrLf + _
                                "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbCrLf + _
                                "Autorisation e-mailing: " + OiNon + vbCrLf + _
                                "A connu(e) Nordwind Logiciels depuis: " + My.Settings.ZENRETIX_Total_Care_Connu_de + " >Plus précisément: " + My.Settings.ZENRETIX_Total_Care_Connu_de_précisément + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]"
                        End If
                    Else
                        ' Unregistered user: every registration field reads "ND". The product key,
                        ' activation state, enterprise key, application version and IP address are
                        ' still included.
                        Dim Date_Installation_needing As DateTime = Date.Now
                        Dim Date_Installation As String = Nothing
                        Date_Installation = Date_Installation_needing.ToString("o")
                        Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                            "ID utilisateur: " + Date_Installation + vbCrLf + _
                            "Type d'installation: Upgrade" + vbCrLf + _
                            "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                            "Assistant de Bienvenue: Oui" + vbCrLf + _
                            "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                            "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                            "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                            "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                            "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                            "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                            "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                            "Type d'inscription: Aucune" + vbCrLf + _
                            "Nom: ND (Aucune inscription à ZENRETIX TotalCare)" + vbCrLf + _
                            "Prénom: ND (Aucune inscription à ZENRETIX TotalCare)" + vbCrLf + _
                            "Adresse e-mail: ND (Aucune inscription à ZENRETIX TotalCare)" + vbCrLf + _
                            "Version de Windows utilisée: ND (Aucune inscription)" + vbCrLf + _
                            "Optique d'utilisation: ND (Aucune inscription)" + vbCrLf + _
                            "Autorisation e-mailing: ND (Aucune inscription)" + vbCrLf + _
                            "A connu(e) Nordwind Logiciels depuis: ND (Aucune inscription) >Plus précisément: ND (Aucune inscription)" + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                            "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                            "Envoyé par: [ ND (Aucune inscription) ]" + vbCrLf + _
                            "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                            "Adresse IP: [ " + SourceIP + " ]"
                    End If
                    ' end edit body


                    Mail_RapportInstallation.To.Add(New MailAddress("support@nordwind.example", "Rapport d'installation (Correctif)"))

                    ' Sends synchronously over SMTP on port 587 with SSL enabled. The UI thread
                    ' stays blocked under the wait cursor until the server answers or the send
                    ' throws, and the Using block disposes the client afterwards.
                    Using SmtpMail As New SmtpClient("smtp.live.com", 587)
                        SmtpMail.EnableSsl = True

                        ' Authenticates with the same fixed account that was set as the From
                        ' address.
                        SmtpMail.Credentials = New System.Net.NetworkCredential("rapports@nordwind.example", "<SMTP_PASSWORD>")

                        SmtpMail.Send(Mail_RapportInstallation)
                    End Using

                Catch ex As Exception
                    ' Any failure while building or sending the report is swallowed. The cursor
                    ' returns to the arrow and the wizard still goes on to close, so a failed
                    ' report is not sent and not retried.
                    Me.Cursor = Cursors.Arrow
                End Try
                ' Disposed here instead of in a Using, so that the Catch above runs first; this
                ' line is reached on both paths.
                Mail_RapportInstallation.Dispose()

            Else
                ' Same time stamp construction as in the patch branch, repeated for the
                ' installation report family.
                Dim DATE_d_Inscription As Date = Date.Today
                Dim HEURE_d_Inscription As DateTime = TimeOfDay
                ' Variable string which registers 'Inscription time' en short date and long time
                Dim Inscription_time As String = Nothing
                Inscription_time = DATE_d_Inscription.ToString("d") + " " + HEURE_d_Inscription.ToString("T")

                ' Created outside the Try for the same reason as in the patch branch: it is
                ' disposed after the Try on both paths.
                Dim Mail_RapportInstallation As New MailMessage()

                Try

                    ' definition of the MailMesasge object 
                    Mail_RapportInstallation.Subject = "Rapport d'installation (Installation)"
                    ' The sender is the same fixed account as in the patch family.
                    Mail_RapportInstallation.From = New MailAddress("rapports@nordwind.example")


                    ' This family has only two registered variants. Marker "1" gives
                    ' "Actualisation" and any other value gives "Inscription compléte"; both
                    ' report the installation type "Installation compléte".
                    If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                        If actualisation_inscription_ZENRETIX_Total_Care = "1" Then
                            ' The user ID is again the current time in the round-trip "o" format,
                            ' computed separately for each variant.
                            Dim Date_Actualisation_ZENRETIX_Total_Care As DateTime = Date.Now
                            Dim Date_Installation As String = Nothing
                            Date_Installation = Date_Actualisation_ZENRETIX_Total_Care.ToString("o")
                            Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                                "ID utilisateur: " + Date_Installation + vbCrLf + _
                                "Type d'installation: Installation compléte" + vbCrLf + _
                                "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                                "Assistant de Bienvenue: Oui" + vbCrLf + _
                                "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                                "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                                "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                                "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                                "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                                "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                                "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                                "Type d'inscription: Actualisation" + vbCrLf + _
                                "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbCrLf + _
                                "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbCrLf + _
                                "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbCrLf + _
                                "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbCrLf + _
                                "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbCrLf + _
                                "Autorisation e-mailing: " + OiNon + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]"

                        Else
                            ' Registered without the refresh marker: a full-registration report
                            ' that adds the stored how-did-you-hear answers after the e-mailing
                            ' line.
                            Dim date_update_zenretix_total_care As DateTime = Date.Now
                            Dim Date_Installation As String = Nothing
                            Date_Installation = date_update_zenretix_total_care.ToString("o")
                            Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                                "ID utilisateur: " + Date_Installation + vbCrLf + _
                                "Type d'installation: Installation compléte" + vbCrLf + _
                                "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                                "Assistant de Bienvenue: Oui" + vbCrLf + _
                                "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                                "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                                "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                                "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                                "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                                "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                                "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                                "Type d'inscription: Inscription compléte" + vbCrLf + _
                                "Nom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_nom + vbCrLf + _
                                "Prénom: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom + vbCrLf + _
                                "Adresse e-mail: " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + vbCrLf + _
                                "Version de Windows utilisée: " + My.Settings.ZENRETIX_Total_Care_Version_windows + vbCrLf + _
                                "Optique d'utilisation: " + My.Settings.ZENRETIX_Total_Care_Optique_utilisation + vbCrLf + _
                                "Autorisation e-mailing: " + OiNon + vbCrLf + _
                                "A connu(e) Nordwind Logiciels depuis: " + My.Settings.ZENRETIX_Total_Care_Connu_de + " >Plus précisément: " + My.Settings.ZENRETIX_Total_Care_Connu_de_précisément + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + My.Settings.ZENRETIX_Total_Care_Enregistrement_mail + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]"
                        End If
                    Else
                        ' Unregistered installation report: the same "ND" placeholders as in the
                        ' patch family, with shorter placeholder text on the name, first name and
                        ' e-mail lines.
                        Dim Date_Installation_needing As DateTime = Date.Now
                        Dim Date_Installation As String = Nothing
                        Date_Installation = Date_Installation_needing.ToString("o")
                        Mail_RapportInstallation.Body = "RAPPORT D'INSTALLATION DE ZENRETIX SURVEILLANCE METEOROLOGIQUE:" + vbCrLf + vbCrLf + _
                            "ID utilisateur: " + Date_Installation + vbCrLf + _
                            "Type d'installation: Installation compléte" + vbCrLf + _
                            "Fichier 'settings.sms' détecté: " + My.Settings.ZENRETIX_SM_Présence_fichier_settings + vbCrLf + _
                            "Assistant de Bienvenue: Oui" + vbCrLf + _
                            "Nom du correctif: KB" + My.Settings.ZENRETIX_Update_Autorisation_Update + "0" + My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour + vbCrLf + _
                            "Date et heure d'installation: " + Inscription_time + vbCrLf + _
                            "Version de l'application installée: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + _
                            "Version de Windows utilisée: " + getVersion() + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS CLE PRODUIT:" + vbCrLf + vbCrLf + _
                            "Clé produit: " + My.Settings.ZENRETIX_SM_Licence_utilisation + vbCrLf + _
                            "Activation clé produit: " + My.Settings.ZENRETIX_SM_Activation_effectuée_installation + vbCrLf + _
                            "Clé entreprise: " + My.Settings.ZENRETIX_SM_Clé_entreprise + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS ZENRETIX TOTALCARE:" + vbCrLf + vbCrLf + _
                            "Type d'inscription: Aucune" + vbCrLf + _
                            "Nom: ND (Aucune inscription)" + vbCrLf + _
                            "Prénom: ND (Aucune inscription)" + vbCrLf + _
                            "Adresse e-mail: ND (Aucune inscription)" + vbCrLf + _
                            "Version de Windows utilisée: ND (Aucune inscription)" + vbCrLf + _
                            "Optique d'utilisation: ND (Aucune inscription)" + vbCrLf + _
                            "Autorisation e-mailing: ND (Aucune inscription)" + vbCrLf + _
                            "A connu(e) Nordwind Logiciels depuis: ND (Aucune inscription) >Plus précisément: ND (Aucune inscription)" + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                            "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                            "Envoyé par: [ ND (Aucune inscription) ]" + vbCrLf + _
                            "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                            "Adresse IP: [ " + SourceIP + " ]"
                    End If
                    ' end edit body


                    Mail_RapportInstallation.To.Add(New MailAddress("support@nordwind.example", "Rapport d'installation (Installation)"))

                    ' Same synchronous SMTP send as in the patch branch: port 587, SSL, and the
                    ' client disposed by the Using block.
                    Using SmtpMail As New SmtpClient("smtp.live.com", 587)
                        SmtpMail.EnableSsl = True

                        ' Uses the same fixed account for authentication as for the From address.
                        SmtpMail.Credentials = New System.Net.NetworkCredential("rapports@nordwind.example", "<SMTP_PASSWORD>")

                        SmtpMail.Send(Mail_RapportInstallation)
                    End Using

                Catch ex As Exception
                    ' Failures are swallowed here too; only the cursor is restored, and the wizard
                    ' closes anyway.
                    Me.Cursor = Cursors.Arrow
                End Try
                ' Disposed after the Try on both the success and failure paths.
                Mail_RapportInstallation.Dispose()
            End If

            ' Shown after the report attempt and before the flags are cleared, so the main window
            ' opens whether or not the report was sent.
            fenetre1.Show()

            ' Clears the first-start and update-finalisation flags and saves them, so the
            ' completed wizard is recorded in the persisted settings; this Save also writes any
            ' flags the pages changed earlier without saving.
            My.Settings.ZENRETIX_SM_1er_demarrage = False
            My.Settings.ZENRETIX_SM_Finalisation_MAJ = False
            My.Settings.Save()
            ' Close does not leave this method. The code below still runs, but the tab is at index
            ' 4, so none of the page tests match.
            Me.Close()
        End If

        ' Runs while page 3 is still shown, before the navigation chain below moves to page 4.
        If TabControl1.SelectedIndex = 3 Then
            ' With oui_check ticked the current settings are kept. Unticked, the block below
            ' writes a fixed set of default values and replaces the settings file with a bundled
            ' copy.
            If oui_check.Checked = True Then
            Else
                ' 900000 is 15 minutes when read as milliseconds (900000 / 1000 / 60 = 15).
                My.Settings.Interval_Timer = 900000
                ' This setting is stored as the integer 1, not as a Boolean.
                My.Settings.Timer2_Enabled = 1
                My.Settings.ZENRETIX_SM_Autorisation_audio_play = True
                My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True
                My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True
                ' Resets the saved tab selection to the first tab.
                My.Settings.TabControl1_SelectedIndex = 0
                ' The log-on, log-off and theme choices are stored as their display texts, so
                ' these strings must match the choices offered where they are read.
                My.Settings.ZENRETIX_SM_choix_logon = "Démarrage Cloud"
                My.Settings.ZENRETIX_SM_choix_logoff = "Arrêt Cloud"
                My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)"
                My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = True
                My.Settings.ZENRETIX_Total_Care_Ecriture_intuitive = True
                My.Settings.ZENRETIX_SmartNavigator_Application_thèmes = False
                My.Settings.ZENRETIX_SM_Gestion_arrêts_non_planifiés = True
                My.Settings.ZENRETIX_SmartBoost_Activation = True
                My.Settings.ZENRETIX_SM_Afficher_heure = True
                My.Settings.ZENRETIX_SM_Afficher_date = False
                My.Settings.ZENRETIX_SM_Autorisation_sirène_alerte = True
                My.Settings.ZENRETIX_SM_Autorisation_animation_alerte = True
                My.Settings.ZENRETIX_SM_Comparaison_cartes = False
                ' Both map-comparison choices go back to the prompt text "Choisir une carte...",
                ' which fits map comparison being switched off just above.
                My.Settings.ZENRETIX_SM_Comparaison_choix_cartes1 = "Choisir une carte..."
                My.Settings.ZENRETIX_SM_Comparaison_choix_cartes2 = "Choisir une carte..."
                My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = False
                My.Settings.ZENRETIX_RR_Sauvegarde_automatique = True
                ' Uses the same 900000 value as the timer interval above.
                My.Settings.ZENRETIX_RR_Delai_sauvegarde_auto = 900000
                My.Settings.ZENRETIX_RR_lancement_bd_ouvrir = False
                ' Saves the defaults before the file copy, so the in-memory settings are reset
                ' even if the copy below fails.
                My.Settings.Save()

                ' edit save settings
                Dim DossierCourant As String

                ' GetAppData supplies the target folder, and "\settings.sms" is appended to it as
                ' a plain path string.
                DossierCourant = GetAppData()

                ' CreateDirectory does nothing when the folder already exists and creates it
                ' otherwise, so the Delete and Copy below do not fail on a missing folder.
                System.IO.Directory.CreateDirectory(DossierCourant)

                Try
                    ' The old file is deleted first because File.Copy without its overwrite
                    ' argument throws when the destination exists. File.Delete does not throw when
                    ' the file is absent, as long as its folder exists.
                    File.Delete(DossierCourant + "\settings.sms")
                    ' The default file comes from Ressources\Sauvegarde under the application's
                    ' startup folder.
                    File.Copy(Application.StartupPath + "\Ressources\Sauvegarde\settings.sms", DossierCourant + "\settings.sms")
                Catch ex As Exception
                    ' Any failure is shown to the user as a message, but the wizard still moves on
                    ' to the final page.
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        ' Page 0: only when the activation flag is already True does the page switch to its
        ' already-activated look; otherwise nothing changes here.
        If TabControl1.SelectedIndex = 0 Then
            If My.Settings.ZENRETIX_SM_Clé_activation = True Then
                ' Locks the five key entry boxes so that an activated key cannot be edited.
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                TextBox3.Enabled = False
                TextBox4.Enabled = False
                TextBox5.Enabled = False
                GroupBox1.Visible = False
                Label_activationOK.Visible = True
                Label_licenceOK_explications.Visible = True
                Label_activationOK.Text = "Déjà activée!"
                Label_licenceOK_explications.Text = "Votre clé produit est déjà activé. Nous vous en remercions." + vbCrLf + vbCrLf + "Pour continuer, cliquez sur Suivant."
                ' Shows the final-verification control and hides the activation button, since
                ' there is nothing left to activate.
                final_verification.Visible = True
                Button_activation.Visible = False
                ' Enables Next. The navigation below then moves to page 1, and Next stays enabled
                ' there only because the activation flag is True.
                Suivant_Button.Enabled = True
            End If
        End If

        ' Page 2: the form is processed only while the registration-step flag is False. A
        ' successful send sets that flag True, so later clicks skip this whole block.
        If TabControl1.SelectedIndex = 2 Then
            If My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False Then
                ' Not yet registered: every field is checked and a new registration is sent.
                ' Already registered: an update is sent with no field checks.
                If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
                    ' Si aucun terme n'est saisit
                    TextBox_nom.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 255, 255)
                    ComboBox_version_windows.BackColor = Color.FromArgb(255, 255, 255)
                    ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 255, 255)

                    ' MaskedTextBox1 and MaskedTextBox2 carry the radio choices as text into the
                    ' mail body. If no radio in a group is checked, the box keeps its earlier
                    ' text.
                    If RadioButton1.Checked = True Then
                        MaskedTextBox1.Text = "Oui"
                    ElseIf RadioButton2.Checked = True Then
                        MaskedTextBox1.Text = "Non"
                    End If

                    If RadioButton3.Checked = True Then
                        MaskedTextBox2.Text = "Professionelle"
                    ElseIf RadioButton4.Checked = True Then
                        MaskedTextBox2.Text = "Privée"
                    ElseIf RadioButton5.Checked = True Then
                        MaskedTextBox2.Text = "Scolaire"
                    End If

                    ' Fields are checked in a fixed order, and only the first missing one is
                    ' reported and shown in red (255, 102, 102). Setting the error flag keeps the
                    ' navigation below on page 2.
                    If TextBox_nom.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer votre nom de famille.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        TextBox_nom.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf TextBox_prenom.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer votre prénom.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        TextBox_prenom.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf TextBox_mail.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez entrer une adresse e-mail.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf TextBox_vousnous_plus.Text = "" Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez nous indiquer comment avez-vous connus Nordwind Logiciels.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf ComboBox_version_windows.Text = "Choisir dans la liste..." Then
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez choisir une version de Windows.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        ComboBox_version_windows.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    ElseIf ComboBox_Vousetnous.Text = "Choisir dans la liste..." Then
                        ' Uses the same message as the free-text how-did-you-hear field, because
                        ' both belong to the same question.
                        MsgBox("Impossible de finaliser votre inscription. Tous les champs n'ont pas été remplis!" + vbCrLf + vbCrLf + "Veuillez nous indiquer comment avez-vous connus Nordwind Logiciels.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                        ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 102, 102)
                        My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = True
                    Else
                        ' The wait cursor covers the synchronous send; both the Catch and the line
                        ' after the Try restore the arrow.
                        Me.Cursor = Cursors.WaitCursor
                        Dim DATE_d_Inscription = Date.Now
                        ' Variable string which registers 'Inscription time' en short date and long time
                        Dim Inscription_time As String = Nothing
                        ' The temporary user ID in this mail is the current time in the round-trip
                        ' "o" format.
                        Inscription_time = DATE_d_Inscription.ToString("o")

                        Dim Mail_Inscription As New MailMessage()
                        Try

                            ' definition of the MailMesasge object 
                            Mail_Inscription.Subject = "Inscription à ZENRETIX Total Care"
                            ' The user's own address is the sender. The empty case was ruled out
                            ' above, but a malformed address makes the MailAddress constructor
                            ' throw, which lands in the Catch that turns the e-mail box red.
                            Mail_Inscription.From = New MailAddress(TextBox_mail.Text)
                            Mail_Inscription.Body = "INFORMATIONS CONCERNANT L'INSCRIPTION:" + vbCrLf + vbCrLf + _
                            "Nom: " + TextBox_nom.Text + vbCrLf + _
                            "Prénom: " + TextBox_prenom.Text + vbCrLf + _
                            "Version de Windows utilisée: " + ComboBox_version_windows.Text + vbCrLf + _
                            "Optique d'utilisation: " + MaskedTextBox2.Text + vbCrLf + _
                            "Autorisation e-mailing: " + MaskedTextBox1.Text + vbCrLf + _
                            "A connu(e) Nordwind Logiciels depuis: " + ComboBox_Vousetnous.Text + " >Plus précisément: " + TextBox_vousnous_plus.Text + vbCrLf + vbCrLf + vbCrLf + _
                            "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                            "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                            "Envoyé par: [ " + TextBox_mail.Text + " ]" + vbCrLf + _
                            "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                            "Adresse IP: [ " + SourceIP + " ]" + vbCrLf + _
                            "ID utilisateur temporaire: [ " + Inscription_time + " ]" + vbCrLf + vbCrLf + _
                            "Inscription: Depuis écran de premier paramétrage"

                            ' The registration goes to a separate recipient, not to the
                            ' installation-report recipient used by the close branch.
                            Mail_Inscription.To.Add(New MailAddress("totalcare@nordwind.example", "Inscription ZENRETIX Total Care"))

                            Using SmtpMail As New SmtpClient("smtp.live.com", 587)
                                SmtpMail.EnableSsl = True

                                SmtpMail.Credentials = New System.Net.NetworkCredential("rapports@nordwind.example", "<SMTP_PASSWORD>")

                                ' Send blocks until the server accepts the mail or an exception is
                                ' raised; the settings below change only after it returns.
                                SmtpMail.Send(Mail_Inscription)
                            End Using

                            ' Stored registration data is overwritten only after a successful
                            ' send, so a failed send leaves the previous values in the settings.
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = TextBox_mail.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = TextBox_nom.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = TextBox_prenom.Text
                            My.Settings.ZENRETIX_Total_Care_Version_windows = ComboBox_version_windows.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de = ComboBox_Vousetnous.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = TextBox_vousnous_plus.Text
                            ' The e-mailing permission is saved as True only when RadioButton1 is
                            ' checked; any other state, none checked included, saves False.
                            If RadioButton1.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True
                            Else
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False
                            End If
                            ' If no usage radio is checked, the stored usage value keeps what it
                            ' held before.
                            If RadioButton3.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle"
                            ElseIf RadioButton4.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée"
                            ElseIf RadioButton5.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
                            End If
                            My.Settings.Save()
                            ' Empties the recipient and attachment lists before the message is
                            ' disposed below.
                            Mail_Inscription.To.Clear()
                            Mail_Inscription.Attachments.Clear()
                            ' End edit save settings

                            TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)

                            ' Marks the user as registered and the registration step as done. This
                            ' makes the page-2 block skip on later clicks and makes the close
                            ' branch build a registered report.
                            My.Settings.ZENRETIX_Total_Care_Inscription = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = True
                            ' Updates the main window so it offers unregistering and shows a
                            ' modify-registration link.
                            fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
                            fenetre1.LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
                            My.Settings.Save()

                            ' Clearing the error flag lets the navigation below advance to page 3.
                            ' It is set after the last Save, so it is persisted only by a later
                            ' Save, such as the one in the close branch.
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False

                        Catch ex As Exception
                            ' A failed send sets the warning flag, not the error flag. The error
                            ' flag keeps whatever value it had, and that value decides whether the
                            ' navigation below leaves page 2.
                            MsgBox("Impossible de finaliser votre inscription. Nous vous invitons à réessayez ultérieurement." + vbCrLf + vbCrLf + _
                                   "Veuillez procéder à quelques vérifications avant de réessayer:" + vbCrLf + _
                                   "- Vérifiez l'exactitude de l'adresse e-mail." + vbCrLf + _
                                   "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." + vbCrLf + vbCrLf + _
                                   "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                            Mail_Inscription.To.Clear()
                            Mail_Inscription.Attachments.Clear()
                            ' The e-mail box is marked in red because an invalid sender address is
                            ' one way to reach this Catch.
                            TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                            Me.Cursor = Cursors.Arrow
                        End Try
                        ' Disposed after the Try on both the success and failure paths; the next
                        ' line restores the cursor on both.
                        Mail_Inscription.Dispose()
                        Me.Cursor = Cursors.Arrow
                    End If
                Else
                    ' Set before any mail is sent, so the close branch labels the report
                    ' "Actualisation" even if the update mail below fails.
                    actualisation_inscription_ZENRETIX_Total_Care = "1"

                    ' Si aucun terme n'est saisit
                    TextBox_nom.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_mail.BackColor = Color.FromArgb(255, 255, 255)
                    TextBox_vousnous_plus.BackColor = Color.FromArgb(255, 255, 255)
                    ComboBox_version_windows.BackColor = Color.FromArgb(255, 255, 255)
                    ComboBox_Vousetnous.BackColor = Color.FromArgb(255, 255, 255)

                    ' Same mapping of the radio choices into the masked boxes as for a new
                    ' registration, used in the update mail body.
                    If RadioButton1.Checked = True Then
                        MaskedTextBox1.Text = "Oui"
                    ElseIf RadioButton2.Checked = True Then
                        MaskedTextBox1.Text = "Non"
                    End If

                    If RadioButton3.Checked = True Then
                        MaskedTextBox2.Text = "Professionelle"
                    ElseIf RadioButton4.Checked = True Then
                        MaskedTextBox2.Text = "Privée"
                    ElseIf RadioButton5.Checked = True Then
                        MaskedTextBox2.Text = "Scolaire"
                    End If

                    ' The outer test already required this flag to be False, so this condition
                    ' always holds here.
                    If My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False Then
                        Me.Cursor = Cursors.WaitCursor
                        Dim DATE_d_Inscription = Date.Now
                        ' Variable string which registers 'Inscription time' en short date and long time
                        Dim Inscription_time As String = Nothing
                        Inscription_time = DATE_d_Inscription.ToString("o")

                        Dim Mail_Inscription As New MailMessage()
                        Try

                            ' definition of the MailMesasge object 
                            Mail_Inscription.Subject = "Mise à jour de l'inscription à ZENRETIX Total Care"
                            ' No field was checked in this path, so an empty or malformed address
                            ' reaches the MailAddress constructor, throws, and ends in the Catch.
                            Mail_Inscription.From = New MailAddress(TextBox_mail.Text)
                            ' The update mail leaves out the how-did-you-hear line, although those
                            ' fields are still saved below after a successful send.
                            Mail_Inscription.Body = "INFORMATIONS CONCERNANT LA MISE A JOUR DE L'INSCRIPTION:" + vbCrLf + vbCrLf + _
                                "Nom: " + TextBox_nom.Text + vbCrLf + _
                                "Prénom: " + TextBox_prenom.Text + vbCrLf + _
                                "Version de Windows utilisée: " + ComboBox_version_windows.Text + vbCrLf + _
                                "Optique d'utilisation: " + MaskedTextBox2.Text + vbCrLf + _
                                "Autorisation e-mailing: " + MaskedTextBox1.Text + vbCrLf + vbCrLf + vbCrLf + _
                                "INFORMATIONS CLIENT COMPLEMENTAIRES:" + vbCrLf + vbCrLf + _
                                "Version de l'application: " + String.Format("{0}", My.Application.Info.Version.ToString) + vbCrLf + vbCrLf + _
                                "Envoyé par: [ " + TextBox_mail.Text + " ]" + vbCrLf + _
                                "Clé produit enregistrée: [ " + My.Settings.ZENRETIX_SM_Licence_utilisation + " ]" + vbCrLf + _
                                "Adresse IP: [ " + SourceIP + " ]" + vbCrLf + _
                                "ID utilisateur temporaire: [ " + Inscription_time + " ]" + vbCrLf + vbCrLf + _
                                "Inscription: Depuis écran de premier paramétrage"

                            ' Same recipient as a new registration, with a display name that marks
                            ' the mail as an update.
                            Mail_Inscription.To.Add(New MailAddress("totalcare@nordwind.example", "MAJ Inscription ZENRETIX Total Care"))

                            Using SmtpMail As New SmtpClient("smtp.live.com", 587)
                                SmtpMail.EnableSsl = True

                                SmtpMail.Credentials = New System.Net.NetworkCredential("rapports@nordwind.example", "<SMTP_PASSWORD>")

                                SmtpMail.Send(Mail_Inscription)
                            End Using

                            ' As for a new registration, the settings are overwritten only once
                            ' Send has returned without an exception.
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = TextBox_mail.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = TextBox_nom.Text
                            My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = TextBox_prenom.Text
                            My.Settings.ZENRETIX_Total_Care_Version_windows = ComboBox_version_windows.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de = ComboBox_Vousetnous.Text
                            My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = TextBox_vousnous_plus.Text
                            If RadioButton1.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True
                            Else
                                My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = False
                            End If
                            If RadioButton3.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle"
                            ElseIf RadioButton4.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée"
                            ElseIf RadioButton5.Checked = True Then
                                My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire"
                            End If
                            My.Settings.Save()

                            Mail_Inscription.To.Clear()
                            Mail_Inscription.Attachments.Clear()

                            ' End edit save settings
                            TextBox_prenom.BackColor = Color.FromArgb(255, 255, 255)

                            ' Marks the registration step as done, so the page-2 block is skipped
                            ' on later clicks.
                            My.Settings.ZENRETIX_Total_Care_Inscription = True
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = True
                            fenetre1.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = True
                            fenetre1.LinkLabel2.Text = "Modifier inscription à ZENRETIX Total Care..."
                            My.Settings.Save()

                            ' Clears the error flag so that the navigation below can leave page 2.
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False

                        Catch ex As Exception
                            ' On failure the stored registration data is not changed. The warning
                            ' flag is set and the e-mail box turns red.
                            MsgBox("Impossible de finaliser la mise à jour de votre inscription. Nous vous invitons à réessayez ultérieurement." + vbCrLf + vbCrLf + _
                                   "Veuillez procéder à quelques vérifications avant de réessayer:" + vbCrLf + _
                                   "- Vérifiez l'exactitude de l'adresse e-mail." + vbCrLf + _
                                   "- Vérifiez que votre anti-virus ou votre pare-feu ne bloque pas l'application." + vbCrLf + vbCrLf + _
                                   "Pour plus d'informations sur les procédures à suivre, consulter l'aide interactive.", MsgBoxStyle.Critical, "Erreur lors de l'envoi")
                            Mail_Inscription.To.Clear()
                            Mail_Inscription.Attachments.Clear()
                            TextBox_mail.BackColor = Color.FromArgb(255, 102, 102)
                            My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                            Me.Cursor = Cursors.Arrow
                        End Try
                        ' Disposed after the Try whatever the outcome; the cursor is restored on
                        ' the next line.
                        Mail_Inscription.Dispose()
                        Me.Cursor = Cursors.Arrow
                    End If
                End If
            End If
        End If


        ' Si le point de contrôle noté 3, alors

        If TabControl1.SelectedIndex = 3 Then
            ' Moves from page 3 to the last page. The "Fermer" caption set just below makes the
            ' next click take the close branch at the top.
            TabControl1.SelectedIndex = 4
            ProgressBar1.Value = 100
            If TaskbarManager.IsPlatformSupported Then
                ' The taskbar, when supported, shows the same value as ProgressBar1. Pages 1 to 4
                ' map to 10, 45, 80 and 100 out of 100.
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            ' Affichage -> Vérification terminée
            verif = "1"
            ' Affichage -> Terminer
            Suivant_Button.Text = "Fermer"
            ' Si le point de contrôle noté 2, alors 
        ElseIf TabControl1.SelectedIndex = 2 Then
            ' Stays on page 2 while the error flag is True. A missing field sets it, and only a
            ' successful registration send clears it, so when the page-2 block was skipped the
            ' flag's earlier value decides.
            If My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False Then
                TabControl1.SelectedIndex = 3
                ' Affichage -> Configuration en cours
                ProgressBar1.Value = 80
                If TaskbarManager.IsPlatformSupported Then
                    ' Shows 80 out of 100 on the taskbar button, matching ProgressBar1.
                    TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
                End If
                ' Hides the skip button, which is offered only on the registration page.
                Button_ignorer.Visible = False
            End If
            ' Si le point de contrôle noté 1, alors 
        ElseIf TabControl1.SelectedIndex = 1 Then
            ' Page 1 to page 2. Next is enabled here in every case, undoing the disable applied
            ' when page 1 was entered without an activated key.
            TabControl1.SelectedIndex = 2
            ' Affichage -> Inscription en cours
            ProgressBar1.Value = 45
            If TaskbarManager.IsPlatformSupported Then
                ' Shows 45 out of 100 on the taskbar button, matching ProgressBar1.
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            Button_ignorer.Visible = True
            Suivant_Button.Enabled = True
            ' For an already-registered user the form is filled in from the stored values, so the
            ' update path sends them back unchanged unless the user edits them.
            If My.Settings.ZENRETIX_Total_Care_Inscription = True Then
                TextBox_nom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_nom
                TextBox_prenom.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom
                TextBox_mail.Text = My.Settings.ZENRETIX_Total_Care_Enregistrement_mail
                ' An exception anywhere in this group is swallowed, and any control after the
                ' failing assignment keeps its current content.
                Try
                    ComboBox_version_windows.Text = My.Settings.ZENRETIX_Total_Care_Version_windows
                    ComboBox_Vousetnous.Text = My.Settings.ZENRETIX_Total_Care_Connu_de
                    TextBox_vousnous_plus.Text = My.Settings.ZENRETIX_Total_Care_Connu_de_précisément
                    If My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = True Then
                        RadioButton1.Checked = True
                    Else
                        RadioButton2.Checked = True
                    End If
                    ' A usage radio is selected only when the stored text matches one of the three
                    ' exact strings that the save code writes.
                    If My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Professionelle" Then
                        RadioButton3.Checked = True
                    ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Privée" Then
                        RadioButton4.Checked = True
                    ElseIf My.Settings.ZENRETIX_Total_Care_Optique_utilisation = "Scolaire" Then
                        RadioButton5.Checked = True
                    End If
                Catch ex As Exception

                End Try
                ' Affichage -> Inscription déjà active
                si_inscription_totalcare.Visible = True
                ' Rewords the page to invite the user to refresh an existing registration rather
                ' than create a new one.
                Label6.Text = "La réactualisation de l'inscription au programme ZENRETIX Total Care nous permet d'offrir une assistance personnalisée et plus efficace. D'autre part, l'inscription à ZENRETIX Total Care vous permettra de nous envoyer des rapports de bug, des avis de temps dangereux et bien plus..." + vbCrLf + vbCrLf + "       La réactualisation de votre inscription ne prendra pas plus d'une minute, merci de modifier les champs qui auraient pu changer."
                GroupBox4.Enabled = True
                ' The skip button is renamed to skip the refresh, since the user is already
                ' registered.
                Button_ignorer.Text = "Ignorer la réactualisation"
            End If

            ' Si le point de contrôle noté 0, alors
        ElseIf TabControl1.SelectedIndex = 0 Then
            ' Page 0 to page 1: shows Previous, and disables Next while the activation flag is
            ' still False.
            TabControl1.SelectedIndex = 1
            ' Affichage -> Configuration en cours
            ProgressBar1.Value = 10
            If TaskbarManager.IsPlatformSupported Then
                ' Shows 10 out of 100 on the taskbar button, matching ProgressBar1.
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            precedent_button.Visible = True
            If My.Settings.ZENRETIX_SM_Clé_activation = False Then
                Suivant_Button.Enabled = False
            End If

        End If

    End Sub

End Class
