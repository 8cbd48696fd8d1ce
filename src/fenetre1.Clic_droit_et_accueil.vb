' Event handlers for the main window's home screen and its right-click menus: refresh buttons for
' the embedded map browsers and pictures, tray and context-menu entries, web links, switching
' between the home and map views, and hover colours. Each refresh handler first calls
' InternetGetConnectedState. When that reports no connection, the handler sets the persisted
' connection-failure setting, shows a warning and calls Mode_HL instead of refreshing. Every
' handler that opens a web page checks the SmartNavigator setting and either navigates the
' Navigateur form's WebBrowser1 or hands the address to the shell with Process.Start. Addresses
' read from a remote page must pass LienWebValide before anything is opened.
Imports System.Windows
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Media
Imports System.Management
Imports System.Data.OleDb

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

#Region "Fonctions globales de menu"


#Region "Clic droit"

#Region "Zone Accueil> Zone rapports effectués"

#Region "Zone Accueil> Zone rapports effectués> Clic sur le clic droit de la souris"

    ''' <summary>
    ''' Refreshes a single embedded browser. Only the return value of InternetGetConnectedState is
    ''' used: a nonzero result means a connection is reported, and Mystat is passed only because the
    ''' call requires a flags argument.
    ''' </summary>
    Private Sub actualisation191_Click(sender As System.Object, e As System.EventArgs) Handles actualisation191.Click
        Dim Mystat As Long = 0
        ' The test is inverted because the API reports "connected" as any nonzero value. For
        ' example, a return of 1 takes the Refresh branch and a return of 0 takes the warning
        ' branch.
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser191.Refresh()

        Else
            ' The failure setting is set before the message box and Mode_HL, so it is already True
            ' while the dialog is open and when Mode_HL runs.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            ' Mode_HL is reached only after the user closes the modal MsgBox, because MsgBox
            ' blocks until it is dismissed.
            Mode_HL()

        End If
    End Sub

    ''' <summary>
    ''' Same connection check and fallback as actualisation191, applied to WebBrowser20.
    ''' </summary>
    Private Sub actualisation20_Click(sender As System.Object, e As System.EventArgs) Handles actualisation20.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser20.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    ''' <summary>
    ''' Same connection check and fallback as actualisation191, applied to WebBrowser21.
    ''' </summary>
    Private Sub actualisation21_Click(sender As System.Object, e As System.EventArgs) Handles actualisation21.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser21.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    ''' <summary>
    ''' Same pattern for WebBrowser301. This handler and the ones down to actualisation1001 differ
    ''' only in the browser they refresh.
    ''' </summary>
    Private Sub actualisation301_Click(sender As System.Object, e As System.EventArgs) Handles actualisation301.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser301.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation401_Click(sender As System.Object, e As System.EventArgs) Handles actualisation401.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser401.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation501_Click(sender As System.Object, e As System.EventArgs) Handles actualisation501.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser501.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation601_Click(sender As System.Object, e As System.EventArgs) Handles actualisation601.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser601.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation701_Click(sender As System.Object, e As System.EventArgs) Handles actualisation701.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser701.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation801_Click(sender As System.Object, e As System.EventArgs) Handles actualisation801.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser801.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    Private Sub actualisation901_Click(sender As System.Object, e As System.EventArgs) Handles actualisation901.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser901.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    ''' <summary>
    ''' The last single-browser handler in this group. Any change to the warning text or the
    ''' fallback has to be repeated in each copy above, because they do not share code.
    ''' </summary>
    Private Sub actualisation1001_Click(sender As System.Object, e As System.EventArgs) Handles actualisation1001.Click
        Dim Mystat As Long = 0
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            WebBrowser1001.Refresh()

        Else
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()

        End If
    End Sub

    'Même modèle qu'actualisation191 pour les autres cartes: chaque bouton actualise la ou les cartes
    'à côté de lui. Les images se rechargent depuis leur ImageLocation, chacune dans son Try: une image
    'manquante n'empêche pas les suivantes.
    Private Sub Actualisation_cartes(ByVal ParamArray cartes() As Control)
        ' The connection is checked once for the whole batch. If it drops partway through the
        ' loop, the remaining controls are still attempted, and their errors are swallowed by the
        ' Try.
        Dim Mystat As Long = 0
        ' With no arguments, the ParamArray is empty and a connected check does nothing. A
        ' disconnected check still warns and calls Mode_HL.
        If Not InternetGetConnectedState(Mystat, 0) = 0 Then
            For Each carte As Control In cartes
                Try
                    ' PictureBox.Load() with no argument reloads from ImageLocation. Any other
                    ' control is cast to WebBrowser. A control of a third type raises
                    ' InvalidCastException, which the empty Catch ignores, so that entry is
                    ' skipped silently.
                    If TypeOf carte Is PictureBox Then CType(carte, PictureBox).Load() Else CType(carte, WebBrowser).Refresh()
                Catch ex As Exception
                End Try
            Next
        Else
            ' Same failure path as the single-browser handlers, so both kinds of refresh leave the
            ' settings in the same state.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
            Mode_HL()
        End If
    End Sub

    Private Sub actualisation1_Click(sender As System.Object, e As System.EventArgs) Handles actualisation1.Click
        ' Delegates to Actualisation_cartes so the connection check and per-control error handling
        ' are shared.
        Actualisation_cartes(WebBrowser1)
    End Sub

    Private Sub actualisation2_Click(sender As System.Object, e As System.EventArgs) Handles actualisation2.Click
        Actualisation_cartes(WebBrowser2)
    End Sub

    Private Sub actualisation3_Click(sender As System.Object, e As System.EventArgs) Handles actualisation3.Click
        ' Refreshes the three image controls together. The same controls are refreshed separately
        ' by actualisation32 (the first) and actualisation33 (the other two).
        Actualisation_cartes(Webbrowser_image_1, Webbrowser_image_2, Webbrowser_image_3)
    End Sub

    Private Sub actualisation4_Click(sender As System.Object, e As System.EventArgs) Handles actualisation4.Click
        Actualisation_cartes(WebBrowser4)
    End Sub

    Private Sub actualisation5_Click(sender As System.Object, e As System.EventArgs) Handles actualisation5.Click
        Actualisation_cartes(WebBrowser5)
    End Sub

    Private Sub actualisation6_Click(sender As System.Object, e As System.EventArgs) Handles actualisation6.Click
        ' Four browsers are refreshed in this order. A failure on one does not stop the others.
        Actualisation_cartes(WebBrowser6, WebBrowser61, WebBrowser62, WebBrowser63)
    End Sub

    Private Sub actualisation7_Click(sender As System.Object, e As System.EventArgs) Handles actualisation7.Click
        Actualisation_cartes(WebBrowser7, WebBrowser71, WebBrowser72)
    End Sub

    Private Sub actualisation8_Click(sender As System.Object, e As System.EventArgs) Handles actualisation8.Click
        Actualisation_cartes(WebBrowser8, WebBrowser81)
    End Sub

    Private Sub actualisation9_Click(sender As System.Object, e As System.EventArgs) Handles actualisation9.Click
        Actualisation_cartes(WebBrowser9, WebBrowser91)
    End Sub

    Private Sub actualisation10_Click(sender As System.Object, e As System.EventArgs) Handles actualisation10.Click
        Actualisation_cartes(WebBrowser10, WebBrowser101, WebBrowser102, WebBrowser103)
    End Sub

    Private Sub actualisation11_Click(sender As System.Object, e As System.EventArgs) Handles actualisation11.Click
        ' The list jumps from WebBrowser116 to WebBrowser118, so only the controls named here are
        ' refreshed by this button.
        Actualisation_cartes(WebBrowser11, WebBrowser111, WebBrowser112, WebBrowser113, WebBrowser114, WebBrowser115, WebBrowser116, WebBrowser118)
    End Sub

    Private Sub actualisation12_Click(sender As System.Object, e As System.EventArgs) Handles actualisation12.Click
        Actualisation_cartes(WebBrowser12, WebBrowser121)
    End Sub

    Private Sub actualisation13_Click(sender As System.Object, e As System.EventArgs) Handles actualisation13.Click
        Actualisation_cartes(WebBrowser13, WebBrowser131)
    End Sub

    Private Sub actualisation15_Click(sender As System.Object, e As System.EventArgs) Handles actualisation15.Click
        Actualisation_cartes(WebBrowser15)
    End Sub

    Private Sub actualisation16_Click(sender As System.Object, e As System.EventArgs) Handles actualisation16.Click
        Actualisation_cartes(WebBrowser16)
    End Sub

    Private Sub actualisation18_Click(sender As System.Object, e As System.EventArgs) Handles actualisation18.Click
        Actualisation_cartes(WebBrowser18)
    End Sub

    Private Sub actualisation19_Click(sender As System.Object, e As System.EventArgs) Handles actualisation19.Click
        Actualisation_cartes(WebBrowser19)
    End Sub

    Private Sub actualisation32_Click(sender As System.Object, e As System.EventArgs) Handles actualisation32.Click
        ' Refreshes only the first image control. actualisation3 refreshes it together with the
        ' other two.
        Actualisation_cartes(Webbrowser_image_1)
    End Sub

    Private Sub actualisation33_Click(sender As System.Object, e As System.EventArgs) Handles actualisation33.Click
        ' Refreshes the second and third image controls, which are the remainder of the set
        ' handled by actualisation3.
        Actualisation_cartes(Webbrowser_image_2, Webbrowser_image_3)
    End Sub


#End Region

#End Region

    ''' <summary>
    ''' Handles both this menu item and ToolStripMenuItem_messages, so both entries behave
    ''' identically through infobulles_clic.
    ''' </summary>
    Private Sub AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Click, ToolStripMenuItem_messages.Click
        infobulles_clic()
    End Sub

    Private Sub MettreÀJourLapplicationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MettreÀJourLapplicationToolStripMenuItem.Click
        ' The form is shown before Lancement_recherche_direct is called, so the search starts on a
        ' form that is already visible.
        Updateform.Show()
        Updateform.Lancement_recherche_direct()
    End Sub

    Private Sub AfficherLeDernierAvisDalertePubliéToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Click
        ' The balloon text is whatever GetHTMLPage returns for the alert-history page, shown with
        ' a 3000 ms timeout value and a warning icon.
        NotifyIcon1.ShowBalloonTip(3000, "Dernier avis d'alerte météorologique:", GetHTMLPage("http://www.meteo-editions.example/commons_allversions/infos_bulles/historique_alertes_meteo.htm"), ToolTipIcon.Warning)
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' A double-click on the tray icon does the same as the "latest information" menu entry.
        infobulles_clic()
    End Sub

    Private Sub NousInformerDeLaFormationDunOrageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NousInformerDeLaFormationDunOrageToolStripMenuItem.Click
        Dim réponse As MsgBoxResult
        ' Reporting a storm requires the registration setting to be True. Otherwise the user is
        ' offered registration instead.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            réponse = MsgBox("Pour pouvoir nous informer de la formation d'un phénomène météorologique dangereux, vous devez au préalable vous inscrire au programme client ZENRETIX Total Care." & vbCrLf & "L'inscription ne prendra pas plus d'une minute!" & vbCrLf & vbCrLf & "Après votre inscription, ce message n'apparaitrera plus.", MsgBoxStyle.Information + MsgBoxStyle.YesNoCancel, "Inscription à ZENRETIX Total Care nécessaire")

            ' Only Yes acts. No and Cancel both fall into the empty Else and close the prompt
            ' without any change.
            If réponse = MsgBoxResult.Yes Then
                ' The origin setting is written before the registration form is shown, so that
                ' form can read where it was opened from.
                My.Settings.ZENRETIX_Total_Care_Ouverture_depuis = "Rapport météorologique"
                ZENRETIX_Total_Care.Show()

            Else

            End If

        Else
            ' Reached only when the registration setting is already True. The prompt is skipped
            ' entirely.
            Orage_mail.Show()

        End If
    End Sub

    Private Sub QuitterLapplicationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuitterLapplicationToolStripMenuItem.Click
        ' Application.Exit closes all open forms of the application, not only this window.
        Application.Exit()

    End Sub

    Private Sub ÀQuoiSertCeMenuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀQuoiSertCeMenuToolStripMenuItem.Click
        ' The explanation setting is True only during the ShowBalloonTip call. ShowBalloonTip
        ' returns without waiting for the balloon to close, and the value saved afterwards is
        ' False.
        My.Settings.ZENRETIX_SM_Explication_infobulles = True
        NotifyIcon1.ShowBalloonTip(3000, "À quoi sert les infos-bulles?", vbCrLf & "Voici une nouveauté de ZENRETIX Surveillance météorologique." & vbCrLf & "Grâce à cette info-bulle, vous pourrez être prévenu par nos serveurs d'évènements météorologiques dangereux, d'évènements importants concernant votre logiciel ou bien Studio Nimbus.", ToolTipIcon.Info)
        My.Settings.ZENRETIX_SM_Explication_infobulles = False
        ' Save persists the False written just above, so the stored setting after this handler is
        ' always False.
        My.Settings.Save()
    End Sub

    Private Sub ÀProposToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀProposToolStripMenuItem.Click
        AboutBox_zenretix_sm.Show()
    End Sub

    Private Sub heure_picture_Click(sender As System.Object, e As System.EventArgs) Handles heure_picture.Click
        ' The label's text is compared with today's date, converted by VB. If the label already
        ' shows the date, clicking hands the display back to the timer. Otherwise the timer is
        ' stopped and the date is shown. Each click therefore toggles between the two modes.
        If heure.Text = Today Then
            temps_affichage_heure.Start()

        Else
            temps_affichage_heure.Stop()
            ' The timer is stopped before the date is written, so it cannot overwrite the label
            ' right after this assignment.
            heure.Text = Today

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ZENRETIX_Total_Care.Show()
    End Sub


#End Region

    Private Sub pubs_accueil_Click(sender As System.Object, e As System.EventArgs) Handles pubs_accueil.Click
        ' The page address is built from the synchronisation-name setting, so each installation
        ' opens its own advertising links page.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate("http://www.meteo-editions.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/liens_pub_accueil.html")
        Else
            Dim myProcess2 As New Process
            ' The shell opens the address with its default handler, which is normally the system
            ' browser.
            myProcess2.StartInfo.FileName = ("http://www.meteo-editions.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/liens_pub_accueil.html")
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub
    ''' <summary>
    ''' Reads a news link from a remote page and opens it only if LienWebValide accepts it. A
    ''' rejected or missing link makes the click do nothing.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As System.Object, e As System.EventArgs)
        Dim lien As Uri = Nothing
        If Not LienWebValide(GetHTMLPage("http://www.meteo-editions.example/commons_allversions/actualites/liens_actualites_meteo.htm"), lien) Then Return
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate(lien)
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = lien.AbsoluteUri
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub

    Private Shared Function LienWebValide(ByVal adresse As String, ByRef lien As Uri) As Boolean
        If adresse Is Nothing Then Return False
        ' AndAlso stops after a failed TryCreate, so the Scheme of a null lien is never read.
        Return Uri.TryCreate(adresse.Trim(), UriKind.Absolute, lien) AndAlso (lien.Scheme = Uri.UriSchemeHttp OrElse lien.Scheme = Uri.UriSchemeHttps)
    End Function

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        ' In SmartNavigator mode this only shows the browser form without navigating it, unlike
        ' the other link handlers.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = "http://www.meteo-editions.example/"
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub

#Region "Bouton 'Lien' pour voir le bulletin complet"

    Private Sub voir_rapport1_Click(sender As System.Object, e As System.EventArgs) Handles Voir_rapport1.Click
        ' Opens the full external bulletin, either in the in-app browser or through the shell
        ' depending on the setting.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate("http://www.keraunos.org/prevision-orage-tornade-france-convective-outlook.htm")
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = "http://www.keraunos.org/prevision-orage-tornade-france-convective-outlook.htm"
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub

    Private Sub voir_rapport2_Click(sender As System.Object, e As System.EventArgs) Handles voir_rapport2.Click
        ' Same choice as voir_rapport1, for the medium-term bulletin page.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate("http://www.keraunos.org/prevision-orage-tornade-france-moyen-terme.html")
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = "http://www.keraunos.org/prevision-orage-tornade-france-moyen-terme.html"
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shows the update form without starting a search, unlike the menu entry that also calls
    ''' Lancement_recherche_direct.
    ''' </summary>
    Private Sub PictureBox28_Click(sender As System.Object, e As System.EventArgs)
        Updateform.Show()
    End Sub


    ''' <summary>
    ''' Handles both the Actualites label and actu_enligne, with the same validation as
    ''' PictureBox24_Click: nothing opens unless the fetched text is an absolute http or https
    ''' address.
    ''' </summary>
    Private Sub Actualites_Click(sender As System.Object, e As System.EventArgs) Handles Actualites.Click, actu_enligne.Click
        Dim lien As Uri = Nothing
        If Not LienWebValide(GetHTMLPage("http://www.meteo-editions.example/commons_allversions/actualites/liens_actualites_meteo.htm"), lien) Then Return
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            Navigateur.WebBrowser1.Navigate(lien)
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = lien.AbsoluteUri
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If
    End Sub


    ''' <summary>
    ''' The first keyword found in the label decides the action, so the order of the tests matters.
    ''' String.Contains is case-sensitive: "Orages violents" does not match "orage", because the
    ''' capital O breaks the match.
    ''' </summary>
    Private Sub saviez_vous_Click(sender As System.Object, e As System.EventArgs) Handles saviez_vous.Click
        ' A text naming both a product and a weather topic opens the product, because the product
        ' keywords are tested first.
        If saviez_vous.Text.Contains("ZENRETIX Maps") Then
            Cartes.Show()

        ElseIf saviez_vous.Text.Contains("ZENRETIX StormCalc") Then
            calculs_orageux.Show()

        ElseIf saviez_vous.Text.Contains("ZENRETIX Update") Then
            Updateform.Show()

        ElseIf saviez_vous.Text.Contains("Aide interactive") Then
            Aide.Show()

        ElseIf saviez_vous.Text.Contains("ZENRETIX Total Care") Then
            ZENRETIX_Total_Care.Show()

        ElseIf saviez_vous.Text.Contains("Phénomènes") Then
            Orage_mail.Show()

        ElseIf saviez_vous.Text.Contains("ZENRETIX ReportReader") Then
            ZENRETIX_ReportReader.Show()

        ElseIf saviez_vous.Text.Contains("guide") Then
            Guide.Show()

        ElseIf saviez_vous.Text.Contains("chasse") Then
            ' "chasse" opens the same form as the report-reader case, then selects its second tab
            ' (index 1). The tab is set after Show so that it applies to the displayed form.
            ZENRETIX_ReportReader.Show()
            ZENRETIX_ReportReader.TabControl2.SelectedIndex = 1

        ElseIf saviez_vous.Text.Contains("fan") Then
            If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
                Navigateur.Show()
                Navigateur.WebBrowser1.Navigate("http://www.facebook.com/home.php?#!/pages/ZENRETIX-Surveillance-m%C3%A9t%C3%A9orologique/100000000000000?sk=wall")
            Else
                Dim myProcess2 As New Process
                myProcess2.StartInfo.FileName = ("http://www.facebook.com/home.php?#!/pages/ZENRETIX-Surveillance-m%C3%A9t%C3%A9orologique/100000000000000?sk=wall")
                myProcess2.StartInfo.Verb = "Open"
                myProcess2.StartInfo.CreateNoWindow = True
                myProcess2.Start()
            End If

        ElseIf saviez_vous.Text.Contains("Partagez") Then
            If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
                Navigateur.Show()
                Navigateur.WebBrowser1.Navigate("http://www.facebook.com/sharer.php?u=http://www.meteo-editions.example/produits/zenretix_sm6.html")
            Else
                Dim myProcess2 As New Process
                myProcess2.StartInfo.FileName = ("http://www.facebook.com/sharer.php?u=http://www.meteo-editions.example/produits/zenretix_sm6.html")
                myProcess2.StartInfo.Verb = "Open"
                myProcess2.StartInfo.CreateNoWindow = True
                myProcess2.Start()
            End If
        ElseIf saviez_vous.Text.Contains("tornade") Or saviez_vous.Text.Contains("tornades") Then
            If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
                Navigateur.Show()
                Navigateur.WebBrowser1.Navigate("http://www.meteo-editions.example/support/dossiers/tornades.html")
            Else
                Dim myProcess2 As New Process
                myProcess2.StartInfo.FileName = ("http://www.meteo-editions.example/support/dossiers/tornades.html")
                myProcess2.StartInfo.Verb = "Open"
                myProcess2.StartInfo.CreateNoWindow = True
                myProcess2.Start()
            End If
        ElseIf saviez_vous.Text.Contains("orage") Or saviez_vous.Text.Contains("orages") Then
            If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
                Navigateur.Show()
                Navigateur.WebBrowser1.Navigate("http://www.meteo-editions.example/support/dossiers/orages.html")
            Else
                Dim myProcess2 As New Process
                myProcess2.StartInfo.FileName = ("http://www.meteo-editions.example/support/dossiers/orages.html")
                myProcess2.StartInfo.Verb = "Open"
                myProcess2.StartInfo.CreateNoWindow = True
                myProcess2.Start()
            End If
        End If
    End Sub


    Private Sub Switch_home_Click(sender As System.Object, e As System.EventArgs) Handles Switch_home.Click

        ' TC_Home page 0 is the home view and page 1 the maps view. The size routine runs after
        ' the page switch.
        TC_Home.SelectedIndex = 0
        SizeWindows_accueil()
        ' In netbook mode the window state and the maximise box are left untouched.
        If Not My.Settings.ZENRETIX_SM_Netbook_mode Then
            Me.WindowState = FormWindowState.Normal
            Me.MaximizeBox = False
        End If
    End Sub

    Private Sub Switch_cartes_Click(sender As System.Object, e As System.EventArgs) Handles Switch_cartes.Click

        ' The maximise box is re-enabled here because Switch_home_Click disables it outside
        ' netbook mode.
        TC_Home.SelectedIndex = 1
        SizeWindows_cartes()
        Me.MaximizeBox = True
        ' A taille value of 2 is reset to 0, so only 1 leads to a maximised window. For example,
        ' taille = 2 becomes 0 and the window opens normal with the full-screen icon.
        If taille = 2 Then taille = 0
        If Not My.Settings.ZENRETIX_SM_Netbook_mode Then
            If taille = 1 Then
                Me.WindowState = FormWindowState.Maximized
                ' The button icon follows the window state: the "smaller size" image when
                ' maximised, the full-screen image when normal.
                Voir_grand.Image = My.Resources.retour_taille_plus_petite

            Else
                Me.WindowState = FormWindowState.Normal
                Voir_grand.Image = My.Resources.Full_screen

            End If
        End If
    End Sub

    'Raccourcis de l'accueil: chaque icône ouvre les cartes sur l'onglet que nomme son info-bulle.
    Private Sub cartes0_Click(sender As System.Object, e As System.EventArgs) Handles cartes0.Click
        ' Switching views first applies the maps-view sizing and window state, then the tab is
        ' chosen. The indices are not sequential: cartes2 goes to page 3 and cartes8 to page 2.
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 0 'Bulletin de vigilance
    End Sub

    Private Sub cartes1_Click(sender As System.Object, e As System.EventArgs) Handles cartes1.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 1 'Prévisions de phénomènes dangereux
    End Sub

    Private Sub cartes2_Click(sender As System.Object, e As System.EventArgs) Handles cartes2.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 3 'Détection de cellules orageuses
    End Sub

    Private Sub cartes3_Click(sender As System.Object, e As System.EventArgs) Handles cartes3.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 4 'Radar impacts de foudre
    End Sub

    Private Sub cartes4_Click(sender As System.Object, e As System.EventArgs) Handles cartes4.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 5 'Animations radar impacts de foudre
    End Sub

    Private Sub cartes5_Click(sender As System.Object, e As System.EventArgs) Handles cartes5.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 6 'Images satellites fixes
    End Sub

    Private Sub cartes6_Click(sender As System.Object, e As System.EventArgs) Handles cartes6.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 7 'Images satellites animées
    End Sub

    Private Sub cartes7_Click(sender As System.Object, e As System.EventArgs) Handles cartes7.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 8 'Cartes avancées
    End Sub

    Private Sub cartes8_Click(sender As System.Object, e As System.EventArgs) Handles cartes8.Click
        Switch_cartes_Click(sender, e)
        TabControl1.SelectedIndex = 2 'Modéles météorologiques
    End Sub

    Private Sub image_facebookshare_Click(sender As System.Object, e As System.EventArgs) Handles image_facebookshare.Click, PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Click
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
            ' The city-link setting is appended as-is after "u=" to form the share address.
            Navigateur.WebBrowser1.Navigate("http://www.facebook.com/sharer.php?u=" & My.Settings.ZENRETIX_SM_Lien_Ville)
        Else
            Dim myProcess2 As New Process
            myProcess2.StartInfo.FileName = ("http://www.facebook.com/sharer.php?u=" & My.Settings.ZENRETIX_SM_Lien_Ville)
            myProcess2.StartInfo.Verb = "Open"
            myProcess2.StartInfo.CreateNoWindow = True
            myProcess2.Start()
        End If

    End Sub

    Private Sub PictureBox_sauvegarde_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox_sauvegarde.Click
        ' The icon and the menu entry both call enregistrement_bulletin, so they save the bulletin
        ' the same way.
        enregistrement_bulletin()
    End Sub

    Private Sub EnregistrerLeBulletinMétéoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnregistrerLeBulletinMétéoToolStripMenuItem.Click
        enregistrement_bulletin()
    End Sub

    Private Sub ActualiserLesInformationsMétéorologiquesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Click
        ' The failure setting is read after the refresh routine returns, so the notification sound
        ' depends on the value that routine left.
        Module_météo_Actualisation_et_changement_ville()
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True Then
                ' The sound plays in the background, so the handler returns without waiting for it
                ' to finish.
                My.Computer.Audio.Play(My.Resources.Notify_maj_module_météo, AudioPlayMode.Background)

            End If
        End If
    End Sub

    Private Sub PictureBox13_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox13.Click
        ' affichage works as a two-state switch: 0 shows the five-day panel and sets 1, any other
        ' value hides it and sets 0. The arrow image is swapped to match.
        If affichage = 0 Then
            Panel_meteo5jrs.Visible = True
            affichage = 1
            PictureBox13.Image = My.Resources.down
        Else
            Panel_meteo5jrs.Visible = False
            affichage = 0
            PictureBox13.Image = My.Resources.up
        End If
    End Sub

    Private Sub Actualites_hover(sender As Object, e As System.EventArgs) Handles Actualites.MouseHover
        ' Blue on hover, restored to dark grey on leave.
        Actualites.ForeColor = Color.FromArgb(0, 102, 204)
    End Sub

    Private Sub Actualites_leave(sender As Object, e As System.EventArgs) Handles Actualites.MouseLeave
        Actualites.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub


    Private Sub dernier_avis_alerte_hover(sender As Object, e As System.EventArgs) Handles dernier_avis_alerte.MouseHover
        ' The first colour word found decides, in the order JAUNE, ORANGE, ROUGE. The match is
        ' case-sensitive, so "jaune" in lower case falls through to black.
        If dernier_avis_alerte.Text.Contains("JAUNE") Then
            dernier_avis_alerte.ForeColor = Color.Gold

        ElseIf dernier_avis_alerte.Text.Contains("ORANGE") Then
            dernier_avis_alerte.ForeColor = Color.DarkOrange

        ElseIf dernier_avis_alerte.Text.Contains("ROUGE") Then
            dernier_avis_alerte.ForeColor = Color.FromArgb(192, 8, 8)

        Else
            dernier_avis_alerte.ForeColor = Color.Black

        End If
    End Sub
    Private Sub dernier_avis_alerte_leave(sender As Object, e As System.EventArgs) Handles dernier_avis_alerte.MouseLeave
        ' Leaving always restores dark grey, whatever colour the hover chose.
        dernier_avis_alerte.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub

    Private Sub saviez_vous_hover(sender As Object, e As System.EventArgs) Handles saviez_vous.MouseHover
        saviez_vous.ForeColor = Color.FromArgb(0, 102, 204)
    End Sub

    Private Sub saviez_vous_leave(sender As Object, e As System.EventArgs) Handles saviez_vous.MouseLeave
        saviez_vous.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub

    Private Sub pression_texte_hover(sender As Object, e As System.EventArgs) Handles pression_texte.MouseHover
        ' These labels are the reverse of the others: dark grey on hover, blue on leave.
        pression_texte.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub pression_texte_leave(sender As Object, e As System.EventArgs) Handles pression_texte.MouseLeave
        pression_texte.ForeColor = Color.FromArgb(0, 102, 204)
    End Sub

    Private Sub humidité_texte_hover(sender As Object, e As System.EventArgs) Handles humidité_texte.MouseHover
        ' Same reversed colours as pression_texte, dark grey on hover.
        humidité_texte.ForeColor = Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub humidité_texte_leave(sender As Object, e As System.EventArgs) Handles humidité_texte.MouseLeave
        ' Restores the blue that the humidity label shows when the pointer is not over it.
        humidité_texte.ForeColor = Color.FromArgb(0, 102, 204)
    End Sub

#End Region
End Class
