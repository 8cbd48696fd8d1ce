' Keeps the main window's tray icon, title bar, taskbar overlay and menus in step with four small
' text pages fetched over HTTP: an update check, a weather-alert flag, an info-message flag and a
' version check. infobulle_maj_statut and infobulles_clic share the same fetch-then-decide
' sequence. The fetched texts go into the resultat_* controls, and a connection-failure setting
' records whether any fetch threw. Both methods then pick one of seven display states.
' infobulles_clic also shows a balloon tip and may start the updater or Mode_HL. The rest of the
' class adds taskbar thumbnail buttons when the window is shown and routes menu, toolbar and link
' clicks to other forms or to external programs started through Lancement_programme.
Imports System.Net
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Silent refresh of the status display, with no balloon tip. The four fetches must finish
    ''' before the decision block because the decision reads only the resultat_* texts and the
    ''' failure flag that the fetches fill.
    ''' </summary>
    Private Sub infobulle_maj_statut()

        ' The overlay is cleared before anything else. Branches that set no overlay of their own,
        ' such as the failure branch and the no-update, no-message branch, then leave the taskbar
        ' button bare instead of showing the previous call's overlay.
        If TaskbarManager.IsPlatformSupported Then
            TaskbarManager.Instance.SetOverlayIcon(Nothing, Nothing)
        End If

        ' The assembly title is used when it is set. Otherwise the assembly name is used with
        ' everything from its last dot removed, so a name of "Meteo.Client" would give "Meteo".
        ' The result prefixes every Me.Text set below.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Vérification des informations contenues dans les infos bulles
        'Vérifie la présence de mise à jour
        Dim response As HttpWebResponse = Nothing
        ' Each of the four fetches has its own Try block. A failing request therefore does not
        ' stop the later ones, and the control for a failed fetch keeps whatever text it held
        ' before.
        Dim reader As StreamReader = Nothing
        Try
            Dim request As HttpWebRequest
            ' The setting value becomes a path segment of the request, so the same value selects
            ' the folder for both this page and the version page fetched later.
            request = DirectCast(WebRequest.Create("http://www.meteo-infos.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/verification_update.htm"), HttpWebRequest)
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            reader = New StreamReader(response.GetResponseStream())
            ' ReadToEnd stores the whole response body as it is, with no trimming. Any trailing
            ' newline in the page becomes part of the text.
            resultat_verification_update.Text = reader.ReadToEnd()
        Catch ex As Exception
            ' Any exception counts as a connection failure, including a DNS error, a timeout or an
            ' HTTP error status thrown by GetResponse. These methods only ever set the flag to
            ' True, so the test after the fetches sees True if this or an earlier failure set it.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            ' The response and reader are closed in Finally so that the connection is released on
            ' both success and failure. Either one may still be Nothing if the failure happened
            ' before it was assigned.
            If response IsNot Nothing Then
                response.Close()
            End If
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        'Vérifie la présence d'alerte météo
        Dim response_2 As HttpWebResponse = Nothing
        Dim reader_2 As StreamReader = Nothing
        Try
            Dim request_2 As HttpWebRequest
            ' This page's text is compared later with the alert setting. An exact match means an
            ' alert is active.
            request_2 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Meteo.htm"), HttpWebRequest)
            response_2 = DirectCast(request_2.GetResponse(), HttpWebResponse)
            reader_2 = New StreamReader(response_2.GetResponseStream())
            resultat_message_alerte.Text = reader_2.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_2 IsNot Nothing Then
                response_2.Close()
            End If
            If reader_2 IsNot Nothing Then
                reader_2.Close()
            End If
        End Try
        'Vérifie la présence de messages
        Dim response_3 As HttpWebResponse = Nothing
        Dim reader_3 As StreamReader = Nothing
        Try
            Dim request_3 As HttpWebRequest
            ' This page's text is compared later with the info-message setting. An exact match
            ' means an info message is published. It is only consulted when no alert matches.
            request_3 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Actualites.htm"), HttpWebRequest)
            response_3 = DirectCast(request_3.GetResponse(), HttpWebResponse)
            reader_3 = New StreamReader(response_3.GetResponseStream())
            resultat_message_infos.Text = reader_3.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_3 IsNot Nothing Then
                response_3.Close()
            End If
            If reader_3 IsNot Nothing Then
                reader_3.Close()
            End If
        End Try

        ' Vérifie si le logiciel est à jour
        ' *********************************

        Dim response_4 As HttpWebResponse = Nothing
        Dim reader_4 As StreamReader = Nothing

        Try
            Dim request_4 As HttpWebRequest
            ' This page's text is compared later with the update setting. An exact match means no
            ' update is needed; any other text means an update is available.
            request_4 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/verification_maj.htm"), HttpWebRequest)
            response_4 = DirectCast(request_4.GetResponse(), HttpWebResponse)
            reader_4 = New StreamReader(response_4.GetResponseStream())
            resultat_verification_maj.Text = reader_4.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_4 IsNot Nothing Then
                response_4.Close()
            End If
            If reader_4 IsNot Nothing Then
                reader_4.Close()
            End If
        End Try

        'Fin de la vérification

        NotifyIcon1.Visible = True

        ' Menu captions and enabled states go back to their defaults on every call. The branches
        ' below only change what differs, so a state disabled by an earlier call does not carry
        ' over.
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."
        ToolStripMenuItem_messages.Text = "Afficher le message en cours..."
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = True
        ToolStripMenuItem_messages.Enabled = True
        AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = True

        ' Decision example: version text equal to the setting, alert text different and info text
        ' equal gives the "[1 message]" title, the message icon and overlay, and a hidden update
        ' entry. With any fetch failure, only the else branch at the end runs, whatever text the
        ' controls hold.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            ' These are whole-string equality tests against stored settings. A page whose content
            ' differs in any character, spacing included, counts as not matching.
            If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then 'pas d'update
                ' The alert takes priority over an info message: when both match, only the alert
                ' state is shown.
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then 'alerte active
                    NotifyIcon1.Text = "1 alerte - Clique droit pour afficher les informations"
                    Me.Text = ApplicationTitle + " - ALERTE EN COURS..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_alerte
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_alerte, "Alerte en cours...")
                    End If
                    Affichage_alerte_en_cours()
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    ToolStripMenuItem_messages.Text = "Afficher l'alerte en cours..."
                    ' The update menu entry and its separator are hidden together in all three
                    ' no-update states and shown together in all three update states.
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then 'message infos
                    NotifyIcon1.Text = "1 message - Clique droit pour afficher les informations"
                    Me.Text = ApplicationTitle + " - [1 message]"
                    Affichage_fin_alerte()
                    NotifyIcon1.Icon = My.Resources.notifyicon_message
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_message, "1 message en cours...")
                    End If
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                Else 'que des cartes
                    ' Neither flag matched, so both "show message" items are disabled. The
                    ' alert-notice item stays enabled from the defaults above.
                    NotifyIcon1.Text = "Aucun message - Clique droit pour afficher les informations"
                    Me.Text = ApplicationTitle
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                    ToolStripMenuItem_messages.Enabled = False
                    NotifyIcon1.Icon = My.Resources.notifyicon
                    Affichage_fin_alerte()
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                End If
            Else
                ' With an update available, all three states use the update tray icon. The overlay
                ' still tells them apart: the alert overlay, the message overlay, or the update
                ' overlay when there is neither.
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then 'alerte active
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 alerte"
                    Me.Text = ApplicationTitle + " - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                    Affichage_alerte_en_cours()
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    ToolStripMenuItem_messages.Text = "Afficher l'alerte en cours..."
                    ' Here the tray icon shows the update while the taskbar overlay shows the
                    ' alert, so both facts stay visible at once.
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_alerte, "Alerte en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then 'message infos
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 message"
                    Me.Text = ApplicationTitle + " - [1 message]" + " - Nouvelle mise à jour disponible!"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    Affichage_fin_alerte()
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_message, "1 message en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                Else 'que des cartes
                    NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                    Me.Text = ApplicationTitle + " - Nouvelle mise à jour disponible!"
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
                    ToolStripMenuItem_messages.Enabled = False
                    Affichage_fin_alerte()
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_maj, "Une mise à jour disponible...")
                    End If
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                End If
            End If
        Else
            ' The title bar is not changed on failure and the overlay stays cleared from the start
            ' of the method. The resultat_* controls may still hold text from an earlier
            ' successful call, but nothing here reads them.
            NotifyIcon1.Text = "Impossible d'afficher les informations!"
            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
            ToolStripMenuItem_messages.Enabled = False
            AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = False
            NotifyIcon1.Icon = My.Resources.notifyicon_pbconnexion

        End If

        'Fin de la vérification

    End Sub

    ''' <summary>
    ''' Same fetches and decision as infobulle_maj_statut. In addition, each state shows a
    ''' three-second balloon tip. The update-with-no-message state opens Updateform and starts its
    ''' search, and the failure state calls Mode_HL.
    ''' </summary>
    Private Sub infobulles_clic()

        ' The overlay is cleared first for the same reason as in infobulle_maj_statut, because the
        ' failure branch and the no-update, no-message branch set none.
        If TaskbarManager.IsPlatformSupported Then
            TaskbarManager.Instance.SetOverlayIcon(Nothing, Nothing)
        End If

        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Vérification des informations contenues dans les infos bulles
        'Vérifie la présence de mise à jour
        Dim response As HttpWebResponse = Nothing
        Dim reader As StreamReader = Nothing
        ' These four fetch blocks mirror those of infobulle_maj_statut, one after another on the
        ' calling thread. Any change to a request or to the failure handling has to be made in
        ' both methods to keep them consistent.
        Try
            Dim request As HttpWebRequest
            request = DirectCast(WebRequest.Create("http://www.meteo-infos.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/verification_update.htm"), HttpWebRequest)
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            reader = New StreamReader(response.GetResponseStream())
            resultat_verification_update.Text = reader.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response IsNot Nothing Then
                response.Close()
            End If
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        'Vérifie la présence d'alerte météo
        Dim response_2 As HttpWebResponse = Nothing
        Dim reader_2 As StreamReader = Nothing
        Try
            Dim request_2 As HttpWebRequest
            request_2 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Meteo.htm"), HttpWebRequest)
            response_2 = DirectCast(request_2.GetResponse(), HttpWebResponse)
            reader_2 = New StreamReader(response_2.GetResponseStream())
            resultat_message_alerte.Text = reader_2.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_2 IsNot Nothing Then
                response_2.Close()
            End If
            If reader_2 IsNot Nothing Then
                reader_2.Close()
            End If
        End Try
        'Vérifie la présence de messages
        Dim response_3 As HttpWebResponse = Nothing
        Dim reader_3 As StreamReader = Nothing
        Try
            Dim request_3 As HttpWebRequest
            request_3 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/commons_allversions/infos_bulles/Actualites.htm"), HttpWebRequest)
            response_3 = DirectCast(request_3.GetResponse(), HttpWebResponse)
            reader_3 = New StreamReader(response_3.GetResponseStream())
            resultat_message_infos.Text = reader_3.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_3 IsNot Nothing Then
                response_3.Close()
            End If
            If reader_3 IsNot Nothing Then
                reader_3.Close()
            End If
        End Try

        ' Vérifie si le logiciel est à jour
        ' *********************************

        Dim response_4 As HttpWebResponse = Nothing
        Dim reader_4 As StreamReader = Nothing

        Try
            Dim request_4 As HttpWebRequest
            request_4 = DirectCast(WebRequest.Create("http://www.meteo-infos.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/verification_maj.htm"), HttpWebRequest)
            response_4 = DirectCast(request_4.GetResponse(), HttpWebResponse)
            reader_4 = New StreamReader(response_4.GetResponseStream())
            resultat_verification_maj.Text = reader_4.ReadToEnd()
        Catch ex As Exception
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            If response_4 IsNot Nothing Then
                response_4.Close()
            End If
            If reader_4 IsNot Nothing Then
                reader_4.Close()
            End If
        End Try

        'Fin de la vérification

        NotifyIcon1.Visible = True

        ' The defaults are reset before branching, as in infobulle_maj_statut.
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."
        ToolStripMenuItem_messages.Text = "Afficher le message en cours..."
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = True
        ToolStripMenuItem_messages.Enabled = True
        AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = True

        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            If resultat_verification_maj.Text = My.Settings.ZENRETIX_Update_Autorisation_de_mise_à_jour Then 'pas d'update
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then 'alerte active
                    ' The balloon body is whatever GetHTMLPage returns for a separate alert-text
                    ' page fetched at this moment. It is not the text of the Meteo.htm page used
                    ' for the test. 3000 is the requested display time in milliseconds.
                    NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                    NotifyIcon1.Text = "1 alerte - Clique droit pour afficher les informations"
                    Me.Text = ApplicationTitle + " - ALERTE EN COURS..."
                    Affichage_alerte_en_cours()
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    ToolStripMenuItem_messages.Text = "Afficher l'alerte en cours..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_alerte
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_alerte, "Alerte en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then 'message infos
                    ' An info message gets the Info balloon icon, while an alert gets Warning. The
                    ' body again comes from a dedicated page, read here through GetHTMLPage.
                    NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                    Me.Text = ApplicationTitle + " - [1 message]"
                    Affichage_fin_alerte()
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    NotifyIcon1.Text = "1 message - Clique droit pour afficher les informations"
                    NotifyIcon1.Icon = My.Resources.notifyicon_message
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_message, "1 message en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                Else 'que des cartes
                    NotifyIcon1.Text = "Aucun message - Clique droit pour afficher les informations"
                    ' The balloon text is fixed and starts with a line break, so the message
                    ' begins on the line below the title.
                    NotifyIcon1.ShowBalloonTip(3000, "Aucune information disponible!", vbNewLine + "Aucune information n'a été publiée pour l'instant." + vbNewLine + "À très bientôt!", ToolTipIcon.Info)
                    Me.Text = ApplicationTitle
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    Affichage_fin_alerte()
                    NotifyIcon1.Icon = My.Resources.notifyicon
                    MettreÀJourLapplicationToolStripMenuItem.Visible = False
                    ToolStripSeparator_update.Visible = False
                End If
            Else
                ' The update icon is set before the inner test and set again inside each of the
                ' three branches, so every update state ends with that icon.
                NotifyIcon1.Icon = My.Resources.notifyicon_maj
                If resultat_message_alerte.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_alerte Then 'alerte active
                    NotifyIcon1.ShowBalloonTip(3000, "Alerte météorologique:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/alertes_meteo.htm"), ToolTipIcon.Warning)
                    Me.Text = ApplicationTitle + " - ALERTE EN COURS... - Nouvelle mise à jour disponible!"
                    Affichage_alerte_en_cours()
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 alerte"
                    ToolStripButton_alerte.Text = "Alerte en cours..."
                    AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher l'alerte en cours..."
                    ToolStripMenuItem_messages.Text = "Afficher l'alerte en cours..."
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_alerte, "Alerte en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                ElseIf resultat_message_infos.Text = My.Settings.ZENRETIX_SM_Autorisation_messages_infos Then 'message infos
                    NotifyIcon1.ShowBalloonTip(3000, "Message d'information:", GetHTMLPage("http://www.meteo-infos.example/commons_allversions/infos_bulles/actualites_zenretix.htm"), ToolTipIcon.Info)
                    Me.Text = ApplicationTitle + " - [1 message]" + " - Nouvelle mise à jour disponible!"
                    NotifyIcon1.Text = "1 mise à jour disponible - 1 message"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    Affichage_fin_alerte()
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_message, "1 message en cours...")
                    End If
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                Else 'que des cartes
                    NotifyIcon1.Text = "1 mise à jour disponible - Aucun message"
                    NotifyIcon1.ShowBalloonTip(3000, "Aucune information disponible!", vbNewLine + "Aucune information n'a été publiée pour l'instant." + vbNewLine + "À très bientôt!", ToolTipIcon.Info)
                    Me.Text = ApplicationTitle + " - Nouvelle mise à jour disponible!"
                    ToolStripButton_alerte.Text = "Dernière alerte météorologique"
                    Affichage_fin_alerte()
                    MettreÀJourLapplicationToolStripMenuItem.Visible = True
                    ToolStripSeparator_update.Visible = True
                    NotifyIcon1.Icon = My.Resources.notifyicon_maj
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetOverlayIcon(My.Resources.overlay_maj, "Une mise à jour en cours...")
                    End If
                    ' Only this state starts the updater directly. Show runs before
                    ' Lancement_recherche_direct, so the form is already open when the search
                    ' begins. In the alert and message states, the update is offered only through
                    ' the now-visible menu entry.
                    Updateform.Show()
                    Updateform.Lancement_recherche_direct()
                End If
            End If
        Else
            NotifyIcon1.Text = "Impossible d'afficher les informations!"
            ' The Error balloon lists the consequences of the failure. Mode_HL is called only from
            ' this click path; the silent refresh does not call it.
            NotifyIcon1.ShowBalloonTip(3000, "Impossible de se connecter à internet!", vbNewLine + "Les informations contenues dans les infos-bulles n'ont pas pu être téléchargées." + vbNewLine + "Les cartes météorologiques risquent de ne pas s'afficher correctement." + vbNewLine + "Vérifiez votre connexion internet. Pour plus d'informations, consultez l'aide et support.", ToolTipIcon.Error)
            AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
            ToolStripMenuItem_messages.Enabled = False
            AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = False
            NotifyIcon1.Icon = My.Resources.notifyicon_pbconnexion
            Mode_HL()

        End If

        'Fin de la vérification

    End Sub


#Region "JumpList"


    ''' <summary>
    ''' When the window is shown, the listed controls are brought to the front. On platforms with
    ''' taskbar support, four thumbnail toolbar buttons are added to this window's taskbar preview.
    ''' </summary>
    Private Sub fenetre1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Mono dessine devant le dernier contrôle ajouté: la barre d'outils, l'horloge et l'aide passent devant, comme sous Windows
        For Each Contrôle As Control In New Control() {ToolStrip1, heure, heure_picture, Aide_Show}
            Contrôle.BringToFront()
        Next
        ' On systems without taskbar support, the buttons are skipped entirely and no thumbnail
        ' handlers are attached.
        If TaskbarManager.IsPlatformSupported Then

            ' Initialize thumbnail buttons
            Dim thumbButton1 As New ThumbnailToolBarButton(B1Icon, "Ouvrir ZENRETIX Maps")
            ' The buttons are passed to AddButtons in the order 1, 3, 2, 4, so the preview shows
            ' them in that order, not in creation order. Each button's Click is then wired by
            ' variable, not by position.
            Dim thumbButton2 As New ThumbnailToolBarButton(B2Icon, "Ouvrir ZENRETIX StormCalc")
            Dim thumbButton3 As New ThumbnailToolBarButton(B3Icon, "Ouvrir ZENRETIX SmartNavigator")
            Dim thumbButton4 As New ThumbnailToolBarButton(B4Icon, "Ouvrir ZENRETIX ReportReader")

            ' Add buttons to the taskbar
            TaskbarManager.Instance.ThumbnailToolBars.AddButtons(Me.Handle, thumbButton1, thumbButton3, thumbButton2, thumbButton4)

            ' Subscribe to button click events
            AddHandler thumbButton1.Click, New EventHandler(Of ThumbnailButtonClickedEventArgs)(AddressOf Button_maps_Click)
            ' Each thumbnail click only calls Show on the matching form. A form that is already
            ' open is shown again rather than opened a second time as a new instance.
            AddHandler thumbButton2.Click, New EventHandler(Of ThumbnailButtonClickedEventArgs)(AddressOf Button_storm_Click)
            AddHandler thumbButton3.Click, New EventHandler(Of ThumbnailButtonClickedEventArgs)(AddressOf Button_navig_Click)
            AddHandler thumbButton4.Click, New EventHandler(Of ThumbnailButtonClickedEventArgs)(AddressOf Button_rr_Click)

        End If
    End Sub


    ''' <summary>
    ''' Target of the first thumbnail button. It opens the Cartes form, the same one reached from
    ''' the menu and the toolbar button.
    ''' </summary>
    Sub Button_maps_Click(ByVal sender As Object, ByVal e As ThumbnailButtonClickedEventArgs)
        Cartes.Show()
    End Sub

    Sub Button_storm_Click(ByVal sender As Object, ByVal e As ThumbnailButtonClickedEventArgs)
        calculs_orageux.Show()
    End Sub

    Sub Button_navig_Click(ByVal sender As Object, ByVal e As ThumbnailButtonClickedEventArgs)
        Navigateur.Show()
    End Sub

    Sub Button_rr_Click(ByVal sender As Object, ByVal e As ThumbnailButtonClickedEventArgs)
        ZENRETIX_ReportReader.Show()
    End Sub

#End Region

#Region "Menu principal, barre d'outils, liens et icônes d'aide"

    'Fichier
    Private Sub AccueilZENRETIXToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AccueilZENRETIXToolStripMenuItem.Click
        ' The home menu item reuses the existing switch handler and passes sender and e through
        ' unchanged.
        Switch_home_Click(sender, e)
    End Sub

    Private Sub ImprimerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImprimerToolStripMenuItem.Click
        PrintDialog1.ShowDialog()
    End Sub

    'Alerter > Envoyer un mail / un message: l'objet et le texte du dernier avis d'alerte vont dans
    'un lien mailto, que chaque messagerie reçoit à sa façon.
    Private Function Mail_alerte() As String
        ' Both parts are percent-encoded with EscapeDataString. "Alerte météorologique" becomes
        ' "Alerte%20m%C3%A9t%C3%A9orologique", and line breaks or "&" in the alert text cannot cut
        ' the body short or start a new query field.
        Return "mailto:?subject=" & Uri.EscapeDataString("Alerte météorologique") & "&body=" & Uri.EscapeDataString(dernier_avis_alerte.Text)
    End Function

    ''' <summary>
    ''' Starts a program, URL or mailto link. Verb only takes effect when the process is started
    ''' through the shell, which is what lets a link open in its associated program. Errors from
    ''' Start, such as a program that cannot be found, are not caught here and reach the caller.
    ''' </summary>
    Private Sub Lancement_programme(ByVal programme As String, ByVal arguments As String)
        Dim myProcess2 As New Process
        myProcess2.StartInfo.FileName = programme
        myProcess2.StartInfo.Arguments = arguments
        myProcess2.StartInfo.Verb = "Open"
        myProcess2.StartInfo.CreateNoWindow = True
        myProcess2.Start()
    End Sub

    Private Sub DepuisLaMessagerieParDéfautToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles DepuisLaMessagerieParDéfautToolStripMenuItem1.Click
        ' A bare mailto link with no arguments is passed, so the shell hands it to whatever mail
        ' handler is registered.
        Lancement_programme(Mail_alerte(), "")
    End Sub

    Private Sub DepuisHotmailInternetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisHotmailInternetToolStripMenuItem.Click
        ' Substring(8) removes the 8 characters "mailto:?", leaving "subject=...&body=...", which
        ' is appended to the compose query. The subject and body therefore keep the encoding done
        ' by Mail_alerte.
        Dim lien As String = "http://mail.live.com/default.aspx?rru=compose&" & Mail_alerte().Substring(8)
        ' This setting decides whether web links open in the application's own Navigateur form or
        ' are passed to the shell. The same choice is repeated in the other web-link handlers.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate(lien)
        Else
            Lancement_programme(lien, "")
        End If
    End Sub

    Private Sub DepuisOfficeOutlookToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisOfficeOutlookToolStripMenuItem.Click
        ' The mailto link is wrapped in double quotes inside the argument string, so its "&" and
        ' percent signs reach the program as one argument.
        Lancement_programme("outlook.exe", "/c ipm.note /m """ & Mail_alerte() & """")
    End Sub

    Private Sub DepuisWindowsLiveMailToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles DepuisWindowsLiveMailToolStripMenuItem1.Click
        ' Here too the mailto link is quoted, directly after the switch, so that it arrives as a
        ' single value.
        Lancement_programme("wlmail.exe", "/mailurl:""" & Mail_alerte() & """")
    End Sub

    Private Sub DepuisWindowsLiveMessengerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisWindowsLiveMessengerToolStripMenuItem.Click
        ' Only the program is started. No alert text is passed to it, and the same holds for the
        ' handler below.
        Lancement_programme("msnmsgr.exe", "")
    End Sub

    Private Sub DepuisSkypeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisSkypeToolStripMenuItem.Click
        Lancement_programme("skype.exe", "")
    End Sub

    'Alerter > Editer un rapport
    Private Sub LireUnRapportMétéorologiqueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LireUnRapportMétéorologiqueToolStripMenuItem.Click, ToolStripButton8.Click, EditeurDeRapportALPHAToolStripMenuItem.Click
        ' The form is shown before its tab is chosen. Tab 0 is selected for reading a report,
        ' while the creation handler below selects tab 1 of the same control.
        ZENRETIX_ReportReader.Show()
        ZENRETIX_ReportReader.TabControl2.SelectedIndex = 0
    End Sub

    Private Sub CréerUnRapportDeChasseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CréerUnRapportDeChasseToolStripMenuItem.Click
        ZENRETIX_ReportReader.Show()
        ZENRETIX_ReportReader.TabControl2.SelectedIndex = 1
    End Sub

    'Le document type livré dans Outils s'ouvre avec le traitement de texte nommé par le menu.
    Private Sub DepuisOfficeWordToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisOfficeWordToolStripMenuItem.Click, AvecDocumentTypeToolStripMenuItem1.Click
        ' The document path is wrapped in quotes because the startup folder may contain spaces.
        ' "C:\Program Files\App" gives the single argument "C:\Program
        ' Files\App\Outils\Rapport_type.docx".
        Lancement_programme("winword.exe", """" & Application.StartupPath & "\Outils\Rapport_type.docx""")
    End Sub

    Private Sub DepuisWordPadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisWordPadToolStripMenuItem.Click, AvecDocumentTypeToolStripMenuItem.Click
        Lancement_programme("wordpad.exe", """" & Application.StartupPath & "\Outils\Rapport_type.docx""")
    End Sub

    Private Sub DepuisOpenOfficeorgWriterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisOpenOfficeorgWriterToolStripMenuItem.Click, AvecDocumentTypeToolStripMenuItem2.Click
        Lancement_programme("swriter.exe", """" & Application.StartupPath & "\Outils\Rapport_type.docx""")
    End Sub

    Private Sub DepuisOfficeWebAppsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepuisOfficeWebAppsToolStripMenuItem.Click
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate("https://skydrive.live.com/")
        Else
            Lancement_programme("https://skydrive.live.com/", "")
        End If
    End Sub

    Private Sub NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Click
        NousInformerDeLaFormationDunOrageToolStripMenuItem_Click(sender, e)
    End Sub

    'Affichage
    Private Sub BarreDoutilsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles BarreDoutilsToolStripMenuItem1.Click
        ' The toolbar's visibility follows the item's Checked state as it is when Click is raised.
        ' Saving right away keeps that choice across restarts.
        ToolStrip1.Visible = BarreDoutilsToolStripMenuItem1.Checked
        My.Settings.ToolStrip1_Visible = BarreDoutilsToolStripMenuItem1.Checked
        My.Settings.Save()
    End Sub

    'Les infos-bulles affichées ou non, comme la case d'Options
    Private Sub InformationsDaffichageTemporaireToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InformationsDaffichageTemporaireToolStripMenuItem.Click
        ' Only the setting is written and saved here. Whether balloon tips are then shown depends
        ' on code that reads this setting.
        My.Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles = InformationsDaffichageTemporaireToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub PersonnalisationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PersonnalisationToolStripMenuItem.Click
        ' L'onglet est choisi avant Show: Options_Load ne garde alors que la page Personnalisation.
        Options.TabControl1.SelectedIndex = 2
        Options.Show()
    End Sub

    'Outils
    Private Sub RechercherUneCarteRoutièreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RechercherUneCarteRoutièreToolStripMenuItem.Click, ToolStripButton_ZENRETIX_maps.Click
        Cartes.Show()
    End Sub

    Private Sub ZENRETIXSmartNavigatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZENRETIXSmartNavigatorToolStripMenuItem.Click
        Navigateur.Show()
    End Sub

    Private Sub ZENRETIXReportReaderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZENRETIXReportReaderToolStripMenuItem.Click
        ZENRETIX_ReportReader.Show()
    End Sub

    Private Sub ZENRETIXStormCalcToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZENRETIXStormCalcToolStripMenuItem.Click
        calculs_orageux.Show()
    End Sub

    Private Sub WidgetCartesMétéorologiquesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WidgetCartesMétéorologiquesToolStripMenuItem.Click, WidgetCartesMétéorologiquesToolStripMenuItem1.Click
        Widget_cartes.Show()
    End Sub

    Private Sub WidgetMétéoDeVotreVilleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WidgetMétéoDeVotreVilleToolStripMenuItem.Click, WidgetMétéoDeVotreVilleToolStripMenuItem1.Click
        Widget_météo_ville.Show()
    End Sub

    Private Sub GuideConséquencesEtConseilsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GuideConséquencesEtConseilsToolStripMenuItem.Click
        Guide.Show()
    End Sub

    Private Sub RechercherDesMisesÀJourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RechercherDesMisesÀJourToolStripMenuItem.Click, LinkLabel4.LinkClicked
        MettreÀJourLapplicationToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ReporterUnBugToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReporterUnBugToolStripMenuItem.Click
        ' Le report de bug demande l'inscription à ZENRETIX Total Care; seul Oui ouvre l'inscription.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            ' No and Cancel both leave without doing anything. The origin setting is written
            ' before Show, so it is already set when the form opens.
            If MsgBox("Pour pouvoir reporter un bug, vous devez au préalable vous inscrire au programme client ZENRETIX Total Care." & vbCrLf & "L'inscription ne prendra pas plus d'une minute!" & vbCrLf & vbCrLf & "Après votre inscription, ce message n'apparaitrera plus.", MsgBoxStyle.Information + MsgBoxStyle.YesNoCancel, "Inscription à ZENRETIX Total Care nécessaire") = MsgBoxResult.Yes Then
                My.Settings.ZENRETIX_Total_Care_Ouverture_depuis = "ZENRETIX Surveillance météorologique - Report de bug"
                ZENRETIX_Total_Care.Show()
            End If
        Else
            ' Registered users skip the prompt and go straight to Dialog1.
            Dialog1.Show()
        End If
    End Sub

    'Options
    Private Sub OptionsAvancéesToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OptionsAvancéesToolStripMenuItem1.Click
        Options.Show()
    End Sub

    Private Sub InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Click, LinkLabel2.LinkClicked
        ToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Click
        ' L'inverse de l'inscription du premier paramétrage (Bienvenue): les données enregistrées
        ' sont effacées et le lien propose de nouveau l'inscription.
        My.Settings.ZENRETIX_Total_Care_Inscription = False
        ' Every stored registration field is reset to False or an empty string, so a later
        ' registration starts from blank values.
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Executee = False
        My.Settings.ZENRETIX_Total_Care_Enregistrement_mail = ""
        My.Settings.ZENRETIX_Total_Care_Enregistrement_nom = ""
        My.Settings.ZENRETIX_Total_Care_Enregistrement_prénom = ""
        My.Settings.ZENRETIX_Total_Care_Version_windows = ""
        My.Settings.ZENRETIX_Total_Care_Connu_de = ""
        My.Settings.ZENRETIX_Total_Care_Connu_de_précisément = ""
        My.Settings.ZENRETIX_Total_Care_Autorisation_e_mailling = ""
        My.Settings.ZENRETIX_Total_Care_Optique_utilisation = ""
        ' Disabling the item prevents a second unsubscribe until something enables it again, and
        ' the link caption goes back to its sign-up text.
        DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled = False
        LinkLabel2.Text = "S'inscrire à ZENRETIX Total Care..."
        ' A single Save at the end writes all the cleared fields together.
        My.Settings.Save()
    End Sub

    '?
    Private Sub AideToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AideToolStripMenuItem1.Click, Aide_Show.Click, Aide1.MouseHover, Aide2.MouseHover, Aide3.MouseHover, Aide4.MouseHover, Aide5.MouseHover, Aide6.MouseHover, Aide7.MouseHover
        ' Hovering over any of the seven help icons opens the help form just as a click on the
        ' menu item or on Aide_Show does, so moving the pointer across them calls Show again each
        ' time.
        Aide.Show()
    End Sub

    Private Sub EnvoyerVotreAvisSurLapplicationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Click, EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Click, ToolStripMenuItem3.Click
        Commentaires_client.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Le texte du lien suit ZENRETIX_SM_Commentaire_effectué: après un avis envoyé, il mène à l'aide.
        If LinkLabel3.Text = "Consulter l'aide..." Then
            ' The choice is made by comparing the link's caption text, so any change to that
            ' caption text elsewhere must keep this exact string.
            Aide.Show()
        Else
            Commentaires_client.Show()
        End If
    End Sub

    Private Sub ImprimerLesLégendesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImprimerLesLégendesToolStripMenuItem.Click
        Dim myProcess2 As New Process
        ' The "Print" verb asks the shell to print the legend document with its associated
        ' program, so no print dialog from this form is involved. A missing file or a missing
        ' print handler raises from Start.
        myProcess2.StartInfo.FileName = Application.StartupPath & "\Outils\Legendes.doc"
        myProcess2.StartInfo.Verb = "Print"
        myProcess2.StartInfo.CreateNoWindow = True
        myProcess2.Start()
    End Sub

    Private Sub ParlerDeNousSurFacebookToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ParlerDeNousSurFacebookToolStripMenuItem.Click
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            ' The page opens in the built-in navigator or through the shell, according to the same
            ' setting used for the other web links.
            Navigateur.WebBrowser1.Navigate("http://www.facebook.com/home.php?#!/pages/ZENRETIX-Surveillance-m%C3%A9t%C3%A9orologique/100000000000000?sk=wall")
        Else
            Lancement_programme("http://www.facebook.com/home.php?#!/pages/ZENRETIX-Surveillance-m%C3%A9t%C3%A9orologique/100000000000000?sk=wall", "")
        End If
    End Sub

    Private Sub FaitesUnDonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FaitesUnDonToolStripMenuItem.Click
        ' Unlike the neighbouring link handlers, this one delegates to Ouverture_lien instead of
        ' testing the navigator setting itself.
        Ouverture_lien("http://www.meteo-editions.example/support/faire_un_don.html")
    End Sub

    Private Sub ÀProposDeCeLogicielToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀProposDeCeLogicielToolStripMenuItem.Click
        AboutBox_zenretix_sm.Show()
    End Sub

    Private Sub VisiterNotreSiteWebToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VisiterNotreSiteWebToolStripMenuItem.Click, LinkLabel1.LinkClicked
        ' The website menu item and LinkLabel1 both forward to the PictureBox5 click handler, so
        ' every route to the website goes through that one handler.
        PictureBox5_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        informations.Show()
    End Sub

    Private Sub IntroductionTourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IntroductionTourToolStripMenuItem.Click
        Introduction_Tour.Show()
    End Sub

    Private Sub LicenceProduitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LicenceProduitToolStripMenuItem.Click
        Licence.Show()
    End Sub

#End Region


End Class
