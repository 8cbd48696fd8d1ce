' Refreshes the form's downloaded weather content, switches the weather-alert display on and off,
' saves the current observation as a report file, and points one browser control at a map picked
' from a list. Reactualisation checks connectivity first, then refreshes every embedded browser
' and image, optionally reruns Module_météo, and reports success with a label, an optional sound
' and the temps_fin_actualisation timer; with no connection it only warns.
' Affichage_alerte_en_cours and Affichage_fin_alerte are a pair that switch the home theme image,
' alert text, link and menu item between alert and normal states, and the first also fetches the
' alert text over HTTP. Three paths set the shared ZENRETIX_SM_Connexion_internet_défaillante
' setting to True when a connection or download problem occurs, and nothing here sets it back to
' False. enregistrement_bulletin fills a copied XML template with the text currently shown in the
' observation labels.
Imports System.Net, System.IO, System.Text
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Xml
Imports Microsoft.WindowsAPICodePack.Taskbar

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

#Region "Déclarations des variables"

#End Region

#Region "Programmation des Sub et Function"

#Region "Sub et Function diverses"

#Region "Sub et Function diverses : Calculs des mises à jour"
    ''' <summary>
    ''' Runs entirely on the UI thread. The wait cursor is set first and restored on both branches;
    ''' in the offline branch it is restored before the message box appears.
    ''' </summary>
    Private Sub Reactualisation()
        'Téléchargement des données météo et actualités
        'Vérification de la connexion internet automatique (sans envoi de requétes)
        Me.Cursor = Cursors.WaitCursor
        Dim connectState As Long
        Dim retVal
        ' Only the return value is tested below, and connectState is not read afterwards. retVal
        ' has no declared type, so the comparison with 0 goes through a late-bound conversion.
        retVal = InternetGetConnectedState(connectState, 0)

        ' Any nonzero result counts as connected. Zero takes the offline branch, which refreshes
        ' nothing.
        If retVal <> 0 Then

            'Si l'utilisateur dispose d'une connexion internet
            temps_fin_actualisation.Enabled = True

            'Actualisation des données
            WebBrowser1.Refresh()
            ' Each control in this explicit list is refreshed in turn, and Refresh returns without
            ' waiting for the page to finish loading. A browser control added to the form is
            ' refreshed only if it is also added here.
            WebBrowser2.Refresh()
            WebBrowser4.Refresh()
            WebBrowser5.Refresh()
            WebBrowser6.Refresh()
            WebBrowser61.Refresh()
            WebBrowser62.Refresh()
            WebBrowser63.Refresh()
            WebBrowser7.Refresh()
            WebBrowser71.Refresh()
            WebBrowser72.Refresh()
            WebBrowser8.Refresh()
            WebBrowser81.Refresh()
            WebBrowser9.Refresh()
            WebBrowser91.Refresh()
            WebBrowser10.Refresh()
            WebBrowser101.Refresh()
            WebBrowser102.Refresh()
            WebBrowser103.Refresh()
            WebBrowser11.Refresh()
            WebBrowser111.Refresh()
            WebBrowser112.Refresh()
            WebBrowser113.Refresh()
            WebBrowser114.Refresh()
            WebBrowser115.Refresh()
            WebBrowser116.Refresh()
            WebBrowser118.Refresh()
            WebBrowser12.Refresh()
            WebBrowser121.Refresh()
            WebBrowser13.Refresh()
            WebBrowser131.Refresh()
            WebBrowser15.Refresh()
            WebBrowser16.Refresh()
            WebBrowser17.Refresh()
            WebBrowser18.Refresh()
            WebBrowser19.Refresh()
            WebBrowser191.Refresh()
            WebBrowser20.Refresh()
            WebBrowser21.Refresh()
            WebBrowser301.Refresh()
            WebBrowser401.Refresh()
            WebBrowser501.Refresh()
            WebBrowser601.Refresh()
            WebBrowser701.Refresh()
            WebBrowser801.Refresh()
            WebBrowser901.Refresh()
            WebBrowser1001.Refresh()
            WebBrowser_pubflash.Refresh()

            ' An exception from one Load skips the Loads after it in this block and is otherwise
            ' ignored, so the order here decides which images still refresh after a failure.
            Try

                'Actualisation des images plein écran
                Webbrowser_image_1.Load()
                Webbrowser_image_2.Load()
                Webbrowser_image_3.Load()
                ' PictureBox.Load() with no argument reloads from the control's ImageLocation
                ' synchronously, so each image download holds the UI until it completes.
                PictureBox26.Load()
                PictureBox27.Load()
            Catch ex As Exception
            End Try

            'Actualisation des mésures météorologiques
            If My.Settings.ZENRETIX_SM_Autorisation_actualisation_météo_ville = True Then
                ' Skipped entirely when the city-weather refresh setting is off; the rest of the
                ' success path still runs.
                Module_météo()
            End If

            'Affichage du texte de confirmation d'actualisation des données
            texte_reactualisation_manuel.Text = "Les données ont été mises à jour..."
            ' The confirmation appears as soon as the refreshes have been started, not when the
            ' pages have finished loading.
            miseajour_manuel.Visible = True

            'Notification
            If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True Then
                ' Background mode returns at once, so the sound does not delay the cursor reset
                ' and the timer start below.
                My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
            End If

            Me.Cursor = Cursors.Arrow
            ' temps_fin_actualisation is enabled before the refreshes and started here after them,
            ' and only on this connected branch.
            temps_fin_actualisation.Start()

        Else

            'Si l'utilisateur ne dispose pas d'une connexion internet
            Me.Cursor = Cursors.Arrow
            ' Only this branch writes the flag. The connected branch leaves whatever value it
            ' already holds.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True 'Indiquer le problème de connexion internet pour le mode "en ligne"
            ' MsgBox is modal, so the method does not return until the user closes the box.
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf &
                   "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." & vbCrLf &
                   "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées.", MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")
        End If
    End Sub
#End Region

#Region "Sub et Function diverses : Actualisation de l'alerte en cours et des actualités"
    ''' <summary>
    ''' Puts the form into its alert state, then downloads a remote page synchronously on the UI
    ''' thread and puts its body into text_alerte_en_cours. The form stops responding until the
    ''' response arrives or the request times out, which is 100 seconds by default for
    ''' HttpWebRequest.
    ''' </summary>
    Private Sub Affichage_alerte_en_cours()
        ' A full blocking collection runs on every call, adding a pause before the display
        ' changes.
        GC.Collect()
        'Affichage de la page alerte uniquement en itinérance
        Theme_accueil.Image = My.Resources.Theme_accueil_alerte
        ' The visual state is switched before the download, so it stays switched even when the
        ' download fails.
        text_alerte_en_cours.Visible = True
        Link_alerte.Visible = True 'Lien vers les alertes météorologiques en cours
        EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Enabled = True 'Accés au lien directe en barre de menu
        'Téléchargement des informations relatives aux alertes

        Dim HTTPRép As HttpWebResponse = Nothing : Dim HTTPStream As StreamReader = Nothing

        Try
            ' WebRequest.Create returns a WebRequest, which is narrowed implicitly to
            ' HttpWebRequest. For an http address the object is of that type.
            Dim HTTPReq As HttpWebRequest = WebRequest.Create(("http://www.jalredex.fr/commons_allversions/infos_bulles/alertes_meteo.htm"))
            HTTPRép = HTTPReq.GetResponse
            HTTPStream = New StreamReader(HTTPRép.GetResponseStream)
            ' The StreamReader decodes with its default UTF-8 and byte-order-mark detection and
            ' ignores any charset the server sends. The body is assigned as is, with no parsing.
            text_alerte_en_cours.Text = HTTPStream.ReadToEnd()

        Catch ex As Exception

            'Affichage en cas d'erreur de connexion
            text_alerte_en_cours.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            ' Every exception is treated as a connection problem, including a non-success HTTP
            ' status, which GetResponse raises as a WebException.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True 'Indiquer le problème de connexion internet pour le mode "en ligne"
            ' The bold font is built from the Actualites control's font, not from this control's
            ' own font. The success path sets only the text, so styling applied here stays after a
            ' later successful call.
            text_alerte_en_cours.Font = New Font(Actualites.Font, FontStyle.Bold)
            text_alerte_en_cours.ForeColor = Color.DarkRed
        Finally
            'tidy up our streams
            If HTTPRép IsNot Nothing Then
                ' Each Close is guarded because a failure in Create or GetResponse leaves one or
                ' both variables at Nothing. For example, when GetResponse throws, neither
                ' variable is assigned and both checks are skipped.
                HTTPRép.Close()
            End If

            If HTTPStream IsNot Nothing Then
                HTTPStream.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its normal state by undoing the visual changes of
    ''' Affichage_alerte_en_cours. It also sets ToolStripButton_alerte to black, which that method
    ''' never changes. The alert text is only hidden, not cleared.
    ''' </summary>
    Private Sub Affichage_fin_alerte()
        GC.Collect()
        Theme_accueil.Image = My.Resources.Theme_accueil_normal
        ToolStripButton_alerte.ForeColor = Color.Black
        text_alerte_en_cours.Visible = False
        Link_alerte.Visible = False
        EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Enabled = False
        Dim HTTPRép As HttpWebResponse = Nothing : Dim HTTPStream As StreamReader = Nothing
    End Sub
#End Region

#Region "Sub et Function diverses : Enregistrer sous au format *.smmr"
    ''' <summary>
    ''' Writes a report as two files: a copy of the bundled template at the chosen path, and a JPEG
    ''' of PictureBox26 beside it. Cancelling the dialog writes neither file, but the EvroZa folder
    ''' has already been made by then.
    ''' </summary>
    Private Sub enregistrement_bulletin()
        Dim fenetre_enregistrer As New SaveFileDialog()
        fenetre_enregistrer.DefaultExt = "*.smmr"
        fenetre_enregistrer.Filter = "Fichiers ZENRETIX ReportReader 1 & 2 - Météorologic Reports (*.smmr)|*.smmr"
        ' The dialog opens in the EvroZa folder under My Documents, which is created below
        ' before the dialog is shown.
        fenetre_enregistrer.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvroZa\"
        'Vérification de la présence du dossier "EvroZa"
        If System.IO.File.Exists(Environment.SpecialFolder.MyDocuments & "\EvroZa") Then
        Else
            Dim chemin As String
            chemin = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvroZa"
            ' CreateDirectory does nothing when the folder already exists, so repeated saves leave
            ' an existing folder and its files unchanged.
            IO.Directory.CreateDirectory(chemin)
        End If

        If fenetre_enregistrer.ShowDialog = DialogResult.OK Then

            Dim enregistrement_fichier As String
            ' The two steps after this run outside the Try. The template copy overwrites any
            ' existing file at the chosen path, and a missing template or an empty PictureBox26
            ' raises an exception to the caller before any XML is written. The image name is the
            ' full file name plus a suffix, so choosing rapport.smmr also writes
            ' rapport.smmr_image.jpg.
            enregistrement_fichier = fenetre_enregistrer.FileName

            'Copie du document original
            System.IO.File.Copy(Application.StartupPath + "\Ressources\Modéles\document.smmr", enregistrement_fichier, True)

            'Copie de l'image
            PictureBox26.Image.Save(enregistrement_fichier + "_image.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)

            'Enregistrement des informations
            Try

                ' The copied template is loaded, edited in memory and written back only by the
                ' Save at the end. An exception in between, such as a missing Informations element
                ' or a non-element child failing the XmlElement cast in For Each, is swallowed and
                ' leaves the file as the unmodified template copy.
                Dim input As New XmlDocument()
                input.Load(enregistrement_fichier)
                For Each j As XmlElement In input.DocumentElement("Informations").ChildNodes
                    ' Each child is matched by exact element name against every If in turn. Names
                    ' not listed keep their template text, and duplicate names each receive the
                    ' same value. Today carries a midnight time, so its string conversion yields
                    ' only the date, in the current culture's short format.
                    If j.Name = "VilleetDate" Then j.InnerText = "Ville: " & Location_texte.Text & " le " & Today

                    If j.Name = "Heure_observation" Then j.InnerText = "Heure d'observation: " & observation_heure.Text

                    If j.Name = "Conditions" Then j.InnerText = Conditions_actuelles.Text

                    If j.Name = "Température" Then j.InnerText = Temperature_texte.Text

                    If j.Name = "Température_haute" Then j.InnerText = température_haute.Text

                    If j.Name = "Température_basse" Then j.InnerText = température_basse.Text

                    If j.Name = "Température_ressentie" Then j.InnerText = température_resentie_résultat.Text

                    If j.Name = "Vitesse_vent" Then j.InnerText = vent_vitesse_resultat.Text

                    If j.Name = "Direction_vent" Then j.InnerText = vent_direction_resultat.Text

                    If j.Name = "Pression" Then j.InnerText = pression_resultat.Text

                    If j.Name = "Rosée" Then j.InnerText = rosée_resultat.Text

                    If j.Name = "Humidité" Then j.InnerText = humidité_resultat.Text

                    If j.Name = "Visibilité" Then j.InnerText = visibilité_resultat.Text

                    If j.Name = "Précipitation_dern_heure" Then j.InnerText = précipitation_dernière_heure.Text

                    If j.Name = "Précipitation_dern_24h" Then j.InnerText = precipitation_resultat.Text

                    If j.Name = "Indice_UV" Then j.InnerText = indiceUV_resultat.Text

                Next
                ' Save rewrites the whole file at the same path, replacing the copied template
                ' content.
                input.Save(enregistrement_fichier)
            Catch ex As Exception
                'Code en cas d'erreur d'enregistrement d'informations
            End Try
        End If
    End Sub
#End Region

#End Region

#Region "Gestion des cartes - Historique complet de toutes les cartes de Météo France """
    ''' <summary>
    ''' Maps the text currently shown in Choix_carte1 to a fixed address and loads that address in
    ''' WebBrowser20. The text must equal a label exactly as written here. Any other text, empty
    ''' included, leaves WebBrowser20 on its current page.
    ''' </summary>
    Public Sub Comparaison_cartes_NAVIG1()
        Try
            ' The labels are tested in order and the chain stops at the first match. Because every
            ' label is distinct, at most one Navigate call runs.
            If Me.Choix_carte1.Text = "Bulletin de vigilance" Then
                ' Navigate starts the load and returns, so a page that later fails to load does
                ' not reach the Catch below.
                Me.WebBrowser20.Navigate("http://france.meteofrance.com/generated/integration/img/vigilance/fr.gif?0.7983671947975527")

            ElseIf Me.Choix_carte1.Text = "Prévision générale de phénomènes atmosphériques dangereux" Then
                Me.WebBrowser20.Navigate("http://meteoalerte.com/france/france.gif?1243239615")

            ElseIf Me.Choix_carte1.Text = "Prévision des orages" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/prevision-orages-tornades-keraunos.png")

            ElseIf Me.Choix_carte1.Text = "Prévision du risque de tornade et de grêle" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png")

            ElseIf Me.Choix_carte1.Text = "Localisation des foyers orageux en France" Then
                Me.WebBrowser20.Navigate("http://www.meteorologic.net/map/radar/10orage_petit.gif")

            ElseIf Me.Choix_carte1.Text = "Animation de localisation des foyers orageux en Europe" Then
                Me.WebBrowser20.Navigate("http://www.meteorage.fr/euclid/euclid_last_lightnings.gif")

            ElseIf Me.Choix_carte1.Text = "Image fixe des impacts de foudre en France" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/lightning/foudrefr_zeus.gif")

            ElseIf Me.Choix_carte1.Text = "Image fixe des densités d'impacts de foudre en France" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/lightning/eurfr_freq_zeus.gif")

            ElseIf Me.Choix_carte1.Text = "Animation AUTOMATIQUE des impacts de foudre en France" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/lightning/eurfr_zeus_anim.gif")

            ElseIf Me.Choix_carte1.Text = "Animation CONTROLEE des impacts de foudre en France" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satname=foudrefr_zeus&satext=gif&num=48&src=48&title=")

            ElseIf Me.Choix_carte1.Text = "Animation AUTOMATIQUE des impacts de foudre en Europe" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/lightning/eur_zeus_anim.gif")

            ElseIf Me.Choix_carte1.Text = "Animation CONTROLEE des impacts de foudre en Europe" Then
                Me.WebBrowser20.Navigate("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satname=eur_zeus&satext=gif&num=48&src=48&title=")

            ElseIf Me.Choix_carte1.Text = "Image satellite visible fixe de la France" Then
                ' The four image.ashx addresses in this group differ only in their country and sat
                ' query values.
                Me.WebBrowser20.Navigate("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=vis")

            ElseIf Me.Choix_carte1.Text = "Image satellite infrarouge fixe de la France" Then
                Me.WebBrowser20.Navigate("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=ir")
            ElseIf Me.Choix_carte1.Text = "Image satellite visible fixe de l'Europe" Then
                Me.WebBrowser20.Navigate("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=vis")

            ElseIf Me.Choix_carte1.Text = "Image satellite infrarouge fixe de l'Europe" Then
                Me.WebBrowser20.Navigate("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=ir")

            ElseIf Me.Choix_carte1.Text = "Image satellite infrarouge HD fixe de l'Europe" Then
                Me.WebBrowser20.Navigate("http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd=")

            ElseIf Me.Choix_carte1.Text = "Animation satellite visible de la France" Then
                ' These four animation entries load pages rather than single images, so
                ' WebBrowser20 shows whatever those pages render.
                Me.WebBrowser20.Navigate("http://www.jalredex.fr/commons_allversions/cartes/animations_satellites/anim_sat_fr_vis.html")

            ElseIf Me.Choix_carte1.Text = "Animation satellite infrarouge de la France" Then
                Me.WebBrowser20.Navigate("http://www.jalredex.fr/commons_allversions/cartes/animations_satellites/anim_sat_fr_ir.html")

            ElseIf Me.Choix_carte1.Text = "Animation satellite visible de l'Europe" Then
                Me.WebBrowser20.Navigate("http://www.jalredex.fr/commons_allversions/cartes/animations_satellites/anim_sat_eu_vis.html")

            ElseIf Me.Choix_carte1.Text = "Animation satellite infrarouge de l'Europe" Then
                Me.WebBrowser20.Navigate("http://www.jalredex.fr/commons_allversions/cartes/animations_satellites/anim_sat_eu_ir.html")

            ElseIf Me.Choix_carte1.Text = "Modéle Thompson - Instabilité" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-thompson-index.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle Mucarpe & Muli - Instabilité" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-mucape-muli.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Précipitations 3h" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-precipitations-3h.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Cisaillements" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-cisaillements-0-6-km.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Rafales" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-rafales.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Vent moyen" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-vent-10-m.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Pression réduite en mer" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-pression-mer.htm")

            ElseIf Me.Choix_carte1.Text = "Modéle GFS-Init - Température" Then
                Me.WebBrowser20.Navigate("http://www.keraunos.org/animation-wrf-24-km-temperature-2-m.htm")
            Else

            End If
        Catch ex As Exception
            ' An exception raised while choosing or starting the navigation is treated as a
            ' connection problem, and no message is shown.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True 'Indiquer le problème de connexion internet pour le mode "en ligne"
        End Try
    End Sub
#End Region

#End Region
End Class
