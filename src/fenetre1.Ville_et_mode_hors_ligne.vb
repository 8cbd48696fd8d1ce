' Handles the form's network side: downloading pages, checking the connection through the WinINet
' InternetGetConnectedState call, and switching between online and offline mode.
' Module_météo_Actualisation_et_changement_ville turns the chosen city name into an ID, saves the
' links built from it to settings and calls Module_météo, or falls back to offline mode when no
' connection is reported. Mode_HL and Retour_en_ligne mirror each other: one sets the offline flag
' and disables the refresh, report and map controls, the other re-checks the connection, reloads
' the embedded pages and pictures, re-enables those controls and downloads the home texts. The
' Connexion_internet_défaillante setting is the shared state: the offline path and a failed alerts
' download set it True, Retour_en_ligne sets it False, and a city refresh checks it before doing
' anything.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads the resource at RequestUrl and returns its text. Any failure, from a malformed
    ''' address to a network error or an HTTP error status, is swallowed and returns an empty
    ''' string, so callers cannot tell an error from an empty page.
    ''' </summary>
    Public Function GetHTMLPage(ByVal RequestUrl As String) As String
        GC.Collect()
        Try
            Dim strResponse As String = ""

            Dim Uri As New Uri(RequestUrl)
            ' The cast assumes an http or https address; another scheme makes it throw, and the
            ' Catch turns that into "".
            Dim request As HttpWebRequest = CType(WebRequest.CreateDefault(Uri), HttpWebRequest)
            request.Accept = ACCEPT
            request.UserAgent = USER_AGENT
            ' KeepAlive lets later requests to the same host reuse the open connection instead of
            ' opening a new one.
            request.KeepAlive = True

            strResponse = ""

            Dim response As WebResponse = request.GetResponse
            Dim objReader As StreamReader = New StreamReader(response.GetResponseStream())
            Dim sLine As String = ""
            ' Each line is appended after a vbCr, including the Nothing that ReadLine returns at
            ' the end of the stream, so a body "a" LF "b" comes back as vbCr "a" vbCr "b" vbCr: a
            ' leading separator, line endings replaced by vbCr, and one trailing vbCr.
            Do
                sLine = objReader.ReadLine
                strResponse &= vbCr & sLine
                ' DoEvents lets the form repaint and handle input between lines, which also means
                ' other event handlers can run while the download is still in progress.
                Application.DoEvents()
            Loop Until sLine Is Nothing
            ' Closing the reader closes the response and gives its connection back.
            objReader.Close()
            GetHTMLPage = strResponse

        Catch
            GetHTMLPage = ""
        End Try
    End Function
    Public Function GetAppData() As String
        Dim MyPath As String

        ' The My CurrentUserApplicationData path ends in company, product and version folders, so
        ' dropping its last segment gives the product folder, which is the same for every version.
        MyPath = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData

        ' Drops the last segment of the per-user application data path, e.g. "X\Y\Z" becomes
        ' "X\Y" (the system's separator); a path without one makes LastIndexOf return -1, and Remove then throws
        ' ArgumentOutOfRangeException.
        GetAppData = MyPath.Remove(MyPath.LastIndexOf(IO.Path.DirectorySeparatorChar))
    End Function
    ''' <summary>
    ''' Asks WinINet whether a connection is reported. dwState receives the connection flags but is
    ''' not read; only a nonzero return counts as connected.
    ''' </summary>
    Public Function IsConnected() As Boolean
        Dim dwState As Integer 'Intégration de l'essentiel de la déclaration de l'api uniquement
        Dim connState As Long
        connState = InternetGetConnectedState(dwState, 0)
        IsConnected = connState <> 0
    End Function
    ''' <summary>
    ''' Three outcomes depend on the connection and the offline flag: connected with the flag set
    ''' shows a message and changes nothing; connected with the flag clear maps the city and
    ''' refreshes; not connected switches to offline mode and blanks the readings.
    ''' </summary>
    Private Sub Module_météo_Actualisation_et_changement_ville() 'Procédure dite "mère" permettant de recharger toutes les informations nécessaires à l'affichage
        GC.Collect() 'Libère de la mémoire. Cette instruction est activée en continue dans tout le programme car le programme ne possède pas beaucoup de mémoire et la libère très lentement
        Me.Cursor = Cursors.WaitCursor

        Dim dwState As Long
        Dim GetOffLine As Long
        dwState = 0
        ' Despite its name, GetOffLine is nonzero when a connection is reported, so the first
        ' branch below is the online one.
        GetOffLine = InternetGetConnectedState(dwState, 0)

        If GetOffLine <> 0 Then
            ' Even with a working connection, the refresh is refused while the offline flag is
            ' still True; Retour_en_ligne is what sets it back to False, so the user has to go
            ' back online first.
            If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then
                MsgBox("Vous n'êtes pas connecté à Internet." & vbCrLf & vbCrLf & "ZENRETIX Surveillance météorologique ne peut télécharger les informations météorologiques correspondant à votre ville." _
                       , MsgBoxStyle.Exclamation, "Connexion internet défaillante")
            Else

                ' These are exact comparisons against the combo text. A name that is not in this
                ' list leaves Ville_ID at the value it already had, so the saved ID and links stay
                ' those of the previous city while the displayed name changes.
                If Changer_ville.Text = "Bordeaux" Then
                    Ville_ID = "FRXX0016"
                End If
                If Changer_ville.Text = "Paris" Then
                    Ville_ID = "FRXX0076"
                End If
                If Changer_ville.Text = "Lille" Then
                    Ville_ID = "FRXX0052"
                End If
                If Changer_ville.Text = "Amiens" Then
                    Ville_ID = "FRXX0269"
                End If
                If Changer_ville.Text = "Rouen" Then
                    Ville_ID = "FRXX0085"
                End If
                If Changer_ville.Text = "Caen" Then
                    Ville_ID = "FRXX0020"
                End If
                If Changer_ville.Text = "Rennes" Then
                    Ville_ID = "FRXX0114"
                End If
                If Changer_ville.Text = "Nantes" Then
                    Ville_ID = "FRXX0072"
                End If
                If Changer_ville.Text = "Orléans" Then
                    Ville_ID = "FRXX0074"
                End If
                If Changer_ville.Text = "Poitiers" Then
                    Ville_ID = "FRXX0170"
                End If
                If Changer_ville.Text = "Limoges" Then
                    Ville_ID = "FRXX0119"
                End If
                If Changer_ville.Text = "Toulouse" Then
                    Ville_ID = "FRXX0099"
                End If
                If Changer_ville.Text = "Montpellier" Then
                    Ville_ID = "FRXX0068"
                End If
                If Changer_ville.Text = "Marseille" Then
                    Ville_ID = "FRXX0059"
                End If
                If Changer_ville.Text = "Lyon" Then
                    Ville_ID = "FRXX0055"
                End If
                If Changer_ville.Text = "Clermont Ferrand" Then
                    Ville_ID = "FRXX0120"
                End If
                If Changer_ville.Text = "Dijon" Then
                    Ville_ID = "FRXX0036"
                End If
                If Changer_ville.Text = "Besançon" Then
                    Ville_ID = "FRXX0141"
                End If
                If Changer_ville.Text = "Strasbourg" Then
                    Ville_ID = "FRXX0095"
                End If
                If Changer_ville.Text = "Metz" Then
                    Ville_ID = "FRXX0064"
                End If
                If Changer_ville.Text = "Châlons en Champagne" Then
                    ' Unlike the other entries, this ID has no letter prefix; it is still appended
                    ' to both base links in the same way.
                    Ville_ID = "6466"
                End If
                If Changer_ville.Text = "Le Havre" Then
                    Ville_ID = "FRXX0047"
                End If
                If Changer_ville.Text = "Cherbourg" Then
                    Ville_ID = "FRXX0032"
                End If
                If Changer_ville.Text = "Brest" Then
                    Ville_ID = "FRXX0019"
                End If
                If Changer_ville.Text = "La Rochelle" Then
                    Ville_ID = "FRXX0044"
                End If
                If Changer_ville.Text = "Biarritz" Then
                    Ville_ID = "FRXX0125"
                End If
                If Changer_ville.Text = "Perpignan" Then
                    Ville_ID = "FRXX0128"
                End If
                If Changer_ville.Text = "Agen" Then
                    Ville_ID = "FRXX0135"
                End If
                If Changer_ville.Text = "Tours" Then
                    Ville_ID = "FRXX0100"
                End If
                If Changer_ville.Text = "Bourges" Then
                    Ville_ID = "FRXX0018"
                End If
                If Changer_ville.Text = "Aurillac" Then
                    Ville_ID = "FRXX0139"
                End If
                If Changer_ville.Text = "Nice" Then
                    Ville_ID = "FRXX0073"
                End If
                If Changer_ville.Text = "Ajaccio" Then
                    Ville_ID = "FRXX0129"
                End If
                If Changer_ville.Text = "Montélimar" Then
                    Ville_ID = "FRXX0123"
                End If
                If Changer_ville.Text = "Grenoble" Then
                    Ville_ID = "FRXX0153"
                End If
                If Changer_ville.Text = "Troyes" Then
                    Ville_ID = "FRXX0101"
                End If
                If Changer_ville.Text = "Mulhouse" Then
                    Ville_ID = "FRXX0071"
                End If
                If Changer_ville.Text = "Charleville Mézières" Then
                    Ville_ID = "FRXX0205"
                End If
                If Changer_ville.Text = "Bastia" Then
                    Ville_ID = "FRXX0130"
                End If
                If Changer_ville.Text = "Angers" Then
                    Ville_ID = "FRXX0137"
                End If
                If Changer_ville.Text = "Aix-En-Provence" Then
                    Ville_ID = "FRXX0001"
                End If

                ' The links are the base setting followed by the ID, e.g. Paris gives
                ' ZENRETIX_SM_Lien_module_météo_HTML & "FRXX0076"; they are saved before
                ' Module_météo is called.
                My.Settings.ZENRETIX_SM_Ville_ID = Ville_ID
                My.Settings.ZENRETIX_SM_Lien_Ville = My.Settings.ZENRETIX_SM_Lien_module_météo_HTML & Ville_ID
                My.Settings.ZENRETIX_SM_Lien_Ville_Xml = My.Settings.ZENRETIX_SM_Lien_module_météo_XML & Ville_ID
                My.Settings.Save()

                ' Location_texte is set first so that ZENRETIX_SM_Nom_Ville stores the same name as
                ' Changer_ville.Text.
                Location_texte.Text = Changer_ville.Text
                My.Settings.ZENRETIX_SM_Ville_meteo_verif = Changer_ville.Text
                My.Settings.ZENRETIX_SM_Nom_Ville = Location_texte.Text
                My.Settings.Save()
                ' Sets the combo to the label's width plus 13 pixels; for example, a label 120
                ' wide gives a combo 133 wide.
                Changer_ville.Width = Location_texte.Width + 13

                Module_météo()
                Me.Cursor = Cursors.Arrow
            End If
        Else
            ' The cursor is reset before the message box, so the wait cursor is not shown while
            ' the user reads it.
            Me.Cursor = Cursors.Arrow

            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            MsgBox("Vous ne pouvez pas actualiser les données téléchargées lorsque vous n'êtes pas connecté à internet." & vbCrLf & vbCrLf & "Pour actualiser les données téléchargées, connectez-vous à internet et passez en mode ""en ligne""." _
                   & vbCrLf & "Pour plus d'informations, consulter l'aide rubrique Problèmes d'utilisation> Impossible d'actualiser les données téléchargées." _
                   , MsgBoxStyle.Exclamation, "Impossible d'actualiser les données téléchargées")

            ' Mode_HL runs only after the message is dismissed. The labels below are then set to
            ' "ND", or "Indisponible" for the conditions, so no earlier readings stay on screen.
            Mode_HL()

            observation_heure.Text = "ND"
            Conditions_actuelles.Text = "Indisponible"
            Temperature_texte.Text = "ND"
            température_resentie_résultat.Text = "ND"
            pression_resultat.Text = "ND"
            rosée_resultat.Text = "ND"
            humidité_resultat.Text = "ND"
            visibilité_resultat.Text = "ND"
            vent_vitesse_resultat.Text = "ND"
            vent_direction_resultat.Text = "ND"
            levée_texte.Text = "ND"
            couché_texte.Text = "ND"
            precipitation_resultat.Text = "ND"
            précipitation_dernière_heure.Text = "ND"
            indiceUV_resultat.Text = "ND"
            température_basse.Text = "ND"
            température_haute.Text = "ND"

        End If

    End Sub
    ''' <summary>
    ''' Puts the form into offline mode: sets the offline flag, marks the title, shows the way back
    ''' online, and disables the refresh, alert, report, sounding, analysis, animation and map
    ''' controls along with the city selector. Retour_en_ligne reverses each of these settings.
    ''' </summary>
    Private Sub Mode_HL()
        GC.Collect()
        My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        ' The title is rebuilt from ApplicationTitle instead of being appended to, so calling
        ' Mode_HL twice does not add the suffix twice.
        Text = ApplicationTitle & " [Exécuté en mode hors-ligne]"
        PasserEnModeEnLigneToolStripMenuItem.Enabled = True
        bouton_passage_en_ligne.Visible = True
        RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Enabled = False
        ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled = False
        ToolStripButton_alerte.Enabled = False
        actualisation1.Enabled = False
        actualisation10.Enabled = False
        actualisation11.Enabled = False
        actualisation12.Enabled = False
        actualisation13.Enabled = False
        actualisation2.Enabled = False
        actualisation3.Enabled = False
        actualisation4.Enabled = False
        actualisation5.Enabled = False
        actualisation6.Enabled = False
        actualisation7.Enabled = False
        actualisation8.Enabled = False
        actualisation9.Enabled = False
        actualisation32.Enabled = False
        actualisation33.Enabled = False
        actualisation15.Enabled = False
        actualisation16.Enabled = False
        actualisation18.Enabled = False
        actualisation19.Enabled = False
        actualisation191.Enabled = False
        actualisation20.Enabled = False
        actualisation21.Enabled = False
        actualisation301.Enabled = False
        actualisation401.Enabled = False
        actualisation501.Enabled = False
        actualisation601.Enabled = False
        actualisation701.Enabled = False
        actualisation801.Enabled = False
        actualisation901.Enabled = False
        actualisation1001.Enabled = False
        Button1.Enabled = False
        Revenir_carte_vigilance.Enabled = False
        Voir_rapport1.Enabled = False
        voir_rapport2.Enabled = False
        Radiosondage_ajaccio.Enabled = False
        Radiosondage_bordeaux.Enabled = False
        Radiosondage_brest.Enabled = False
        Radiosondage_nancy.Enabled = False
        Radiosondage_nimes.Enabled = False
        Radiosondage_trappes.Enabled = False
        Analyse_250.Enabled = False
        Analyse_500.Enabled = False
        Analyse_850_1.Enabled = False
        Analyse_850_2.Enabled = False
        Control_animation1.Enabled = False
        Control_animation2.Enabled = False
        Control_animation3.Enabled = False
        Control_fixe1.Enabled = False
        Control_fixe2.Enabled = False
        AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = False
        ToolStripMenuItem_messages.Enabled = False
        Changer_ville.Enabled = False
        Image_actualisation_ville_module_météo.Enabled = False
        ' Retour_en_ligne enables temps_début_actualisation again; until then it stays off.
        temps_début_actualisation.Enabled = False

    End Sub
    ''' <summary>
    ''' Leaves offline mode only if a connection is reported. On success it reloads the embedded
    ''' pages and pictures, re-enables each control Mode_HL disables, restarts the tooltip services,
    ''' downloads the home texts and refreshes the weather. A missing connection or any exception
    ''' returns the form to Mode_HL.
    ''' </summary>
    Private Sub Retour_en_ligne()
        GC.Collect()
        Me.Cursor = Cursors.WaitCursor
        Dim GetOffLine As Long


        Dim dwState As Long
        dwState = 0

        GetOffLine = InternetGetConnectedState(dwState, 0)

        If GetOffLine <> 0 Then
            ' The flag is cleared before the reloads; if one of them throws, Mode_HL in the Catch
            ' sets it back to True.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
            Text = ApplicationTitle
            PasserEnModeEnLigneToolStripMenuItem.Enabled = False
            bouton_passage_en_ligne.Visible = False
            Try
                ' The Refresh and Load calls run one after another, and the controls are enabled
                ' only after all of them return. A throw partway through skips every later step
                ' and goes straight to the Catch.
                WebBrowser1.Refresh()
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
                Webbrowser_image_1.Load()
                Webbrowser_image_2.Load()
                Webbrowser_image_3.Load()
                PictureBox26.Load()
                PictureBox27.Load()
                RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Enabled = True
                ToolStripButton_Réactualiserlesdonnéestéléchargées.Enabled = True
                ToolStripButton_alerte.Enabled = True
                actualisation1.Enabled = True
                actualisation10.Enabled = True
                actualisation11.Enabled = True
                actualisation12.Enabled = True
                actualisation13.Enabled = True
                actualisation2.Enabled = True
                actualisation3.Enabled = True
                actualisation4.Enabled = True
                actualisation5.Enabled = True
                actualisation6.Enabled = True
                actualisation7.Enabled = True
                actualisation8.Enabled = True
                actualisation9.Enabled = True
                actualisation32.Enabled = True
                actualisation33.Enabled = True
                actualisation15.Enabled = True
                actualisation16.Enabled = True
                actualisation18.Enabled = True
                actualisation19.Enabled = True
                actualisation191.Enabled = True
                actualisation20.Enabled = True
                actualisation21.Enabled = True
                actualisation301.Enabled = True
                actualisation401.Enabled = True
                actualisation501.Enabled = True
                actualisation601.Enabled = True
                actualisation701.Enabled = True
                actualisation801.Enabled = True
                actualisation901.Enabled = True
                actualisation1001.Enabled = True
                Button1.Enabled = True
                Revenir_carte_vigilance.Enabled = True
                Voir_rapport1.Enabled = True
                voir_rapport2.Enabled = True
                Radiosondage_ajaccio.Enabled = True
                Radiosondage_bordeaux.Enabled = True
                Radiosondage_brest.Enabled = True
                Radiosondage_nancy.Enabled = True
                Radiosondage_nimes.Enabled = True
                Radiosondage_trappes.Enabled = True
                Analyse_250.Enabled = True
                Analyse_500.Enabled = True
                Analyse_850_1.Enabled = True
                Analyse_850_2.Enabled = True
                Control_animation1.Enabled = True
                Control_animation2.Enabled = True
                Control_animation3.Enabled = True
                Control_fixe1.Enabled = True
                Control_fixe2.Enabled = True
                Changer_ville.Enabled = True
                Image_actualisation_ville_module_météo.Enabled = True
                AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Enabled = True
                ToolStripMenuItem_messages.Enabled = True
                ' Infobulles_mode_complet starts the tooltip timers before the texts and weather
                ' are downloaded, so they are already running while those steps execute.
                Infobulles_mode_complet()
                temps_début_actualisation.Enabled = True
                Téléchargement_textes_accueil()

                Module_météo()
                ' The end-of-refresh and tooltip display timers start only once Module_météo has
                ' returned without throwing.
                temps_fin_actualisation.Start()
                temps_affichage_infobulle.Start()
                ' Background play lets the form carry on while the notification sound plays.
                If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True Then
                    My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
                End If
            Catch ex As Exception
                MsgBox("Certaines données n'ont pas pu être téléchargées correctement. Ces dernières ne seront mises à jour qu'au prochain démarrage de l'application." & vbCrLf & vbCrLf & "ZENRETIX Surveillance météorologique va rester en mode hors-ligne." _
                       , MsgBoxStyle.Exclamation, "Erreur de sortie du mode hors-ligne")
                Mode_HL()
            End Try 'Lecture des données et vérifications du réseau
        Else
            ' With still no connection, Mode_HL is applied again, which also sets the offline flag
            ' once more.
            MsgBox("Vous n'êtes toujours pas connecté à Internet." & vbCrLf & vbCrLf & "ZENRETIX Surveillance météorologique va continuer à s'exécuter en mode hors ligne, cependant certaines fonctions seront indisponibles." _
                    , MsgBoxStyle.Exclamation, "Erreur de sortie du mode hors-ligne")
            Mode_HL()
        End If
        ' Both branches reach this line, so the wait cursor set at the start is cleared whether or
        ' not the switch back online succeeded.
        Me.Cursor = Cursors.Arrow
    End Sub 'Retour en ligne

    ''' <summary>
    ''' The home page's news, "Le saviez-vous" tip and last alert notice, downloaded by Retour_en_ligne
    ''' and, when the program starts online, by Load.
    ''' </summary>
    Private Sub Téléchargement_textes_accueil()
        Dim Reponse_in As HttpWebResponse = Nothing
        Dim Flux_in As StreamReader = Nothing

        ' Each label is first reset to regular weight and dark grey, so the bold dark red left by
        ' an earlier failed download does not remain once a download succeeds.
        saviez_vous.Font = New Font(saviez_vous.Font, FontStyle.Regular)
        saviez_vous.ForeColor = Color.FromArgb(31, 31, 31)
        Actualites.Font = New Font(Actualites.Font, FontStyle.Regular)
        Actualites.ForeColor = Color.FromArgb(31, 31, 31)
        dernier_avis_alerte.Font = New Font(Actualites.Font, FontStyle.Regular)
        dernier_avis_alerte.ForeColor = Color.FromArgb(31, 31, 31)

        ' Each download has its own Try, so a failed news, tips or alerts request shows an
        ' error text in its own label and the others still run; the outer Catch only sees
        ' errors from the Refresh, Load and Module_météo calls of Retour_en_ligne.
        Try
            Dim request As HttpWebRequest
            request = HttpWebRequest.Create("http://www.meteo-editeur.example/commons_allversions/actualites/actualites_meteo.htm")
            Reponse_in = CType(request.GetResponse(), HttpWebResponse)
            Flux_in = New StreamReader(Reponse_in.GetResponseStream)
            ' ReadToEnd puts the whole response body into the label as it is, with no parsing.
            Actualites.Text = Flux_in.ReadToEnd()
        Catch ex As Exception
            Actualites.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            Actualites.Font = New Font(Actualites.Font, FontStyle.Bold)
            Actualites.ForeColor = Color.DarkRed
        Finally
            ' Closing in Finally releases the connection on both success and failure; the Nothing
            ' checks cover a failure before the response or reader was assigned.
            If Not Reponse_in Is Nothing Then Reponse_in.Close()
            If Not Flux_in Is Nothing Then Flux_in.Close()
        End Try

        Dim Reponse_in1 As HttpWebResponse = Nothing
        Dim Flux_in1 As StreamReader = Nothing

        Try

            Dim request1 As HttpWebRequest
            ' Only the tips address depends on ZENRETIX_SM_Nom_Lien_Synchronisation; the
            ' news and alerts addresses are fixed.
            request1 = HttpWebRequest.Create("http://www.meteo-editeur.example/" & My.Settings.ZENRETIX_SM_Nom_Lien_Synchronisation & "/saviezvous.htm")

            Reponse_in1 = CType(request1.GetResponse(), HttpWebResponse)
            Flux_in1 = New StreamReader(Reponse_in1.GetResponseStream)
            ' Same pattern as the news download: the full body becomes the label text, or an error
            ' text in bold dark red if the request fails.
            saviez_vous.Text = Flux_in1.ReadToEnd()
        Catch ex As Exception
            saviez_vous.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            saviez_vous.Font = New Font(saviez_vous.Font, FontStyle.Bold)
            saviez_vous.ForeColor = Color.DarkRed
        Finally
            If Not Reponse_in1 Is Nothing Then Reponse_in1.Close()
            If Not Flux_in1 Is Nothing Then Flux_in1.Close()
        End Try

        Dim Reponse_in_2 As HttpWebResponse = Nothing
        Dim Flux_in_2 As StreamReader = Nothing

        Try
            Dim request_2 As HttpWebRequest
            request_2 = HttpWebRequest.Create("http://www.meteo-editeur.example/commons_allversions/infos_bulles/historique_alertes_meteo.htm")
            Reponse_in_2 = CType(request_2.GetResponse(), HttpWebResponse)
            Flux_in_2 = New StreamReader(Reponse_in_2.GetResponseStream)

            ' The alerts page is shown unparsed, like the other two texts.
            dernier_avis_alerte.Text = Flux_in_2.ReadToEnd()

        Catch ex As Exception
            dernier_avis_alerte.Text = "Les informations n'ont pas pu être téléchargées. Vérifiez votre connexion internet."
            ' Only a failed alerts download sets the offline flag back to True, and the
            ' controls stay enabled; the next city refresh then stops at the offline-flag
            ' message until Retour_en_ligne runs again, so its menu item and button come back.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            PasserEnModeEnLigneToolStripMenuItem.Enabled = True
            bouton_passage_en_ligne.Visible = True
            dernier_avis_alerte.Font = New Font(saviez_vous.Font, FontStyle.Bold)
            dernier_avis_alerte.ForeColor = Color.DarkRed
        Finally
            If Not Reponse_in_2 Is Nothing Then Reponse_in_2.Close()
            If Not Flux_in_2 Is Nothing Then Flux_in_2.Close()
        End Try
    End Sub

    Private Sub Infobulles_mode_complet()
        'Les infos-bulles reprennent tous leurs services: dernier avis d'alerte, icône de la zone de
        'notification, état mis à jour tout de suite puis toutes les 5 minutes, rappel toutes les 30 minutes
        AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Enabled = True
        ' The icon comes from the project resources, and its tooltip text is the plain title,
        ' without the offline suffix.
        NotifyIcon1.Icon = My.Resources.notifyicon
        NotifyIcon1.Text = ApplicationTitle
        temps_maj_infobulle_statut_maj.Start()
        temps_maj_infobulle_statut.Start()
        temps_affichage_infobulle_rappel.Start()
    End Sub

End Class
