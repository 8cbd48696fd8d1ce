' Drives the map tabs and the weather module of the main form. Browser load events move their own
' progress bars, and tab clicks store the last map viewed in the user settings so a menu can
' reopen it later. Buttons pick a sounding or upper-air map, switch views and mail a map's
' address. A refresh downloads a page into weather_data, reads current conditions and a five-slot
' forecast from an XML feed, then cuts further fields out of weather_data by marker positions.
' Every failure path shows "ND" and sets the ZENRETIX_SM_Connexion_internet_défaillante flag from
' IsConnected.
Imports System.Xml
Imports System.Net
Imports System.IO
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows WebBrowser4's load as a fraction of ProgressBar4's range. The bar appears on every
    ''' event and is hidden only when CurrentProgress is zero or negative. The browser handlers
    ''' below use the same scaling, each with its own bar.
    ''' </summary>
    Private Sub WebBrowser4_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser4.ProgressChanged
        ProgressBar4.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar4.Value = 0
            ProgressBar4.Visible = False
        Else
            ' VB's / is floating-point division, so the ratio isn't truncated before scaling. With
            ' Maximum 100, pos 350 and max 1000 the bar gets Floor(35.0) = 35. Math.Min keeps
            ' Value within the bar's range when pos runs past max.
            ProgressBar4.Value = Math.Min(ProgressBar4.Maximum, Convert.ToInt32(Math.Floor(ProgressBar4.Maximum * (pos / max))))
        End If
    End Sub
    ''' <summary>
    ''' Same rule as WebBrowser4, applied to WebBrowser5 and ProgressBar5.
    ''' </summary>
    Private Sub WebBrowser5_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser5.ProgressChanged
        ProgressBar5.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar5.Value = 0
            ProgressBar5.Visible = False
        Else
            ' Example: with Maximum 100, pos 1 and max 3, Floor(33.33) gives 33, so the bar
            ' reaches 100 only when pos equals max.
            ProgressBar5.Value = Math.Min(ProgressBar5.Maximum, Convert.ToInt32(Math.Floor(ProgressBar5.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser6_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser6.ProgressChanged
        ProgressBar6.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar6.Value = 0
            ProgressBar6.Visible = False
        Else
            ProgressBar6.Value = Math.Min(ProgressBar6.Maximum, Convert.ToInt32(Math.Floor(ProgressBar6.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser7_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser7.ProgressChanged
        ProgressBar7.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar7.Value = 0
            ProgressBar7.Visible = False
        Else
            ProgressBar7.Value = Math.Min(ProgressBar7.Maximum, Convert.ToInt32(Math.Floor(ProgressBar7.Maximum * (pos / max))))
        End If
    End Sub
    ''' <summary>
    ''' Unlike most of the other browser handlers, this one and WebBrowser9's also set the form
    ''' cursor around the update.
    ''' </summary>
    Private Sub WebBrowser8_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser8.ProgressChanged
        ' The wait cursor is set and then put back to the arrow within this same call, so the form
        ' ends each event with the arrow cursor.
        Cursor = Cursors.WaitCursor
        ProgressBar8.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar8.Value = 0
            ProgressBar8.Visible = False
        Else
            ProgressBar8.Value = Math.Min(ProgressBar8.Maximum, Convert.ToInt32(Math.Floor(ProgressBar8.Maximum * (pos / max))))
        End If
        ' Runs on both branches, so the cursor is restored even when the bar is hidden.
        Cursor = Cursors.Arrow
    End Sub
    Private Sub WebBrowser9_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser9.ProgressChanged
        ' Same cursor handling as WebBrowser8, applied to WebBrowser9 and ProgressBar9.
        Cursor = Cursors.WaitCursor
        ProgressBar9.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar9.Value = 0
            ProgressBar9.Visible = False
        Else
            ProgressBar9.Value = Math.Min(ProgressBar9.Maximum, Convert.ToInt32(Math.Floor(ProgressBar9.Maximum * (pos / max))))
        End If
        Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' Same scaling as the handlers above, applied to WebBrowser10 and ProgressBar10.
    ''' </summary>
    Private Sub WebBrowser10_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser10.ProgressChanged
        ProgressBar10.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar10.Value = 0
            ProgressBar10.Visible = False
        Else
            ProgressBar10.Value = Math.Min(ProgressBar10.Maximum, Convert.ToInt32(Math.Floor(ProgressBar10.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser11_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser11.ProgressChanged
        ProgressBar11.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar11.Value = 0
            ProgressBar11.Visible = False
        Else
            ProgressBar11.Value = Math.Min(ProgressBar11.Maximum, Convert.ToInt32(Math.Floor(ProgressBar11.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser12_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser12.ProgressChanged
        ProgressBar12.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar12.Value = 0
            ProgressBar12.Visible = False
        Else
            ProgressBar12.Value = Math.Min(ProgressBar12.Maximum, Convert.ToInt32(Math.Floor(ProgressBar12.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser13_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser13.ProgressChanged
        ProgressBar13.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar13.Value = 0
            ProgressBar13.Visible = False
        Else
            ProgressBar13.Value = Math.Min(ProgressBar13.Maximum, Convert.ToInt32(Math.Floor(ProgressBar13.Maximum * (pos / max))))
        End If
    End Sub
    ''' <summary>
    ''' No handler for a WebBrowser14 appears among these; the numbering jumps from 13 to 15.
    ''' </summary>
    Private Sub WebBrowser15_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser15.ProgressChanged
        ProgressBar15.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar15.Value = 0
            ProgressBar15.Visible = False
        Else
            ProgressBar15.Value = Math.Min(ProgressBar15.Maximum, Convert.ToInt32(Math.Floor(ProgressBar15.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser16_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser16.ProgressChanged
        ProgressBar16.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar16.Value = 0
            ProgressBar16.Visible = False
        Else
            ProgressBar16.Value = Math.Min(ProgressBar16.Maximum, Convert.ToInt32(Math.Floor(ProgressBar16.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser17_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser17.ProgressChanged
        ProgressBar17.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar17.Value = 0
            ProgressBar17.Visible = False
        Else
            ProgressBar17.Value = Math.Min(ProgressBar17.Maximum, Convert.ToInt32(Math.Floor(ProgressBar17.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser18_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser18.ProgressChanged
        ProgressBar18.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar18.Value = 0
            ProgressBar18.Visible = False
        Else
            ProgressBar18.Value = Math.Min(ProgressBar18.Maximum, Convert.ToInt32(Math.Floor(ProgressBar18.Maximum * (pos / max))))
        End If
    End Sub
    ''' <summary>
    ''' WebBrowser1 shows the page that Revenir_carte_vigilance_Click reloads; its bar follows the
    ''' same zero-hides rule.
    ''' </summary>
    Private Sub WebBrowser1_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ProgressBar1.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = False
        Else
            ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, Convert.ToInt32(Math.Floor(ProgressBar1.Maximum * (pos / max))))
        End If
    End Sub
    Private Sub WebBrowser2_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser2.ProgressChanged
        ProgressBar2.Visible = True
        Dim pos As Integer = CInt(e.CurrentProgress)
        Dim max As Integer = CInt(e.MaximumProgress)
        If pos <= 0 Then
            ProgressBar2.Value = 0
            ProgressBar2.Visible = False
        Else
            ProgressBar2.Value = Math.Min(ProgressBar2.Maximum, Convert.ToInt32(Math.Floor(ProgressBar2.Maximum * (pos / max))))
        End If
    End Sub

    ''' <summary>
    ''' The indexes are those of the designer's tabs (Fenetre1.Designer.vb). The Modèles, Cartes
    ''' avancées and Comparaison tabs record no name, yet the settings are saved on every click.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        ' The ifs are independent, and at most one can match a given index. For index 2, or 8 and
        ' above, the menu text and setting keep their previous value.
        If TabControl1.SelectedIndex = 0 Then
            ' These strings must match the Case labels in
            ' AucuneCarteConsultéeToolStripMenuItem1_Click character for character, or the menu
            ' can no longer reopen the tab.
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Bulletin de vigilance"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 1 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Prévisions de phénomènes météorologiques dangereux"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 3 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Détection de cellules orageuses"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 4 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Radar impacts de foudre"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 5 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Animations radar impacts de foudre"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 6 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites fixes FR/EU"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        If TabControl1.SelectedIndex = 7 Then
            AucuneCarteConsultéeToolStripMenuItem1.Text = "Images satellites animées FR/EU"
            My.Settings.ZENRETIX_SM_historique_carte = AucuneCarteConsultéeToolStripMenuItem1.Text
        End If
        ' Saving persists the setting between sessions, so the menu shows the last map even after
        ' a restart.
        My.Settings.Save()
    End Sub
    'Dernière carte consultée: le menu déroulant montre le nom enregistré par TabControl1_Click et
    'rouvre l'onglet qui porte ce nom.
    Private Sub ToolStripButton_Dernièrecarteconsultée_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Dernièrecarteconsultée.DropDownOpening
        ' Refreshed from the setting on every opening, so the menu shows the stored name rather
        ' than whatever text the item held before.
        AucuneCarteConsultéeToolStripMenuItem1.Text = My.Settings.ZENRETIX_SM_historique_carte
    End Sub
    Private Sub AucuneCarteConsultéeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AucuneCarteConsultéeToolStripMenuItem1.Click
        ' Switch_cartes_Click runs first so that the tab selection below applies after it. If the
        ' stored name matches no Case, the tab stays wherever that call left it.
        Switch_cartes_Click(sender, e)
        ' Selecting the index programmatically doesn't raise TabControl1.Click, so reopening a tab
        ' doesn't re-save the setting.
        Select Case My.Settings.ZENRETIX_SM_historique_carte
            Case "Bulletin de vigilance" : TabControl1.SelectedIndex = 0
            Case "Prévisions de phénomènes météorologiques dangereux" : TabControl1.SelectedIndex = 1
            Case "Détection de cellules orageuses" : TabControl1.SelectedIndex = 3
            Case "Radar impacts de foudre" : TabControl1.SelectedIndex = 4
            Case "Animations radar impacts de foudre" : TabControl1.SelectedIndex = 5
            Case "Images satellites fixes FR/EU" : TabControl1.SelectedIndex = 6
            Case "Images satellites animées FR/EU" : TabControl1.SelectedIndex = 7
        End Select
    End Sub

    Private Sub Revenir_carte_vigilance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Revenir_carte_vigilance.Click
        WebBrowser1.Navigate("http://france.meteofrance.com/vigilance/Accueil")
    End Sub

    'Radiosondages: le nom de la ville choisie va dans radiosondage_nom_ville et son radiosondage dans
    'WebBrowser16. Les numéros sont les indicatifs OMM des stations (07761 Ajaccio, celui du concepteur).
    Private Sub Radiosondage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiosondage_ajaccio.Click, Radiosondage_bordeaux.Click, Radiosondage_brest.Click, Radiosondage_nancy.Click, Radiosondage_nimes.Click, Radiosondage_trappes.Click
        ' sender is an Object, so .Text is resolved at run time. Every button wired here has a
        ' Text property, and that text becomes the key Adresse_radiosondage switches on.
        radiosondage_nom_ville.Text = sender.Text
        WebBrowser16.Navigate(Adresse_radiosondage())
    End Sub
    ''' <summary>
    ''' Maps the city name in radiosondage_nom_ville to an image address. Button_mail15 calls it
    ''' too, so the mailed address follows the label rather than what WebBrowser16 currently shows.
    ''' </summary>
    Private Function Adresse_radiosondage() As String
        ' The match is exact and case-sensitive. Any text not listed, including an empty label,
        ' falls to the Else address.
        Select Case radiosondage_nom_ville.Text
            Case "Bordeaux" : Return "http://meteocentre.com/upper/07510.gif"
            Case "Brest" : Return "http://meteocentre.com/upper/07110.gif"
            Case "Nancy" : Return "http://meteocentre.com/upper/07180.gif"
            Case "Nimes" : Return "http://meteocentre.com/upper/07645.gif"
            Case "Trappes" : Return "http://meteocentre.com/upper/07145.gif"
            Case Else : Return "http://meteocentre.com/upper/07761.gif"
        End Select
    End Function

    'Analyses d'altitude: le type choisi va dans analyse_type et sa carte dans WebBrowser18, sur la
    'même source que celle du thêta'w 850 hPa.
    Private Sub Analyse_850_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Analyse_850_1.Click, Analyse_850_2.Click, Analyse_500.Click, Analyse_250.Click
        ' Same late-bound pattern as Radiosondage_Click: the clicked button's text is the key that
        ' Adresse_analyse reads.
        analyse_type.Text = sender.Text
        WebBrowser18.Navigate(Adresse_analyse())
    End Sub
    ''' <summary>
    ''' Shared with Button_mail16_Click, so the mailed map is the one named in analyse_type.
    ''' </summary>
    Private Function Adresse_analyse() As String
        ' Only three texts are matched exactly; every other value, including the two 850 hPa
        ' buttons' texts if they differ from "T°C 850 hPa", gets the Else map.
        Select Case analyse_type.Text
            Case "T°C 850 hPa" : Return "http://meteocentre.com/analyse/local/eur_850_t.gif?1216044936"
            Case "T°C 500 hPa" : Return "http://meteocentre.com/analyse/local/eur_500_t.gif?1216044936"
            Case "Vent 250 hPa" : Return "http://meteocentre.com/analyse/local/eur_250_vent.gif?1216044936"
            Case Else : Return "http://meteocentre.com/analyse/local/eur_850_tpw.gif?1216044936"
        End Select
    End Function

    'Les boutons Control_* passent d'une vue à l'autre de leurs onglets (animation automatique ou
    'controlée, visible ou infrarouge) et prennent le nom de la vue qu'ils ouvriront ensuite.
    Private Sub Control_animation1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_animation1.Click
        Changement_vue(TabControl4, Control_animation1)
    End Sub
    Private Sub Control_animation2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_animation2.Click
        Changement_vue(TabControl5, Control_animation2)
    End Sub
    Private Sub Control_animation3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_animation3.Click
        Changement_vue(TabControl8, Control_animation3)
    End Sub
    Private Sub Control_fixe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Control_fixe1.Click
        Changement_vue(TabControl6, Control_fixe1)
    End Sub
    ''' <summary>
    ''' Toggles between pages 0 and 1 and labels the button with the page it would switch to next.
    ''' Example: from page 0 the control moves to page 1, and the button gets TabPages(0).Text. Any
    ''' index other than 1, such as 2 or 3 on a tab control with more pages, goes to page 1.
    ''' </summary>
    Private Sub Changement_vue(ByVal onglets As TabControl, ByVal bouton As Button)
        If onglets.SelectedIndex = 1 Then onglets.SelectedIndex = 0 Else onglets.SelectedIndex = 1
        ' 1 - SelectedIndex is 0 or 1 here, because the line above always leaves the index at 0 or
        ' 1, so the lookup stays within the first two pages.
        bouton.Text = onglets.TabPages(1 - onglets.SelectedIndex).Text
    End Sub

    'Comparaison de cartes: chaque choix affiche sa carte; le menu du bulletin de vigilance l'ajoute à
    'la 1ère ou à la 2nd carte, et "et voir" ouvre l'onglet Comparaison.
    Private Sub Choix_carte1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Choix_carte1.SelectedIndexChanged
        ' Runs whenever the first combo box changes selection, including when the menu handlers
        ' below set its text.
        Comparaison_cartes_NAVIG1()
    End Sub
    Private Sub Choix_carte2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Choix_carte2.SelectedIndexChanged
        Comparaison_cartes_NAVIG2()
    End Sub
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Assigning text that matches an item makes the combo box select that item, which raises
        ' SelectedIndexChanged and so updates the first map. If that item is already selected, no
        ' event is raised and nothing reloads.
        Choix_carte1.Text = "Bulletin de vigilance"
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Choix_carte2.Text = "Bulletin de vigilance"
    End Sub
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Choix_carte1.Text = "Bulletin de vigilance"
        ' The combo box text is set before the tab switch, so the map is already reloading when
        ' index 9 is shown.
        TabControl1.SelectedIndex = 9
    End Sub
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' Same as ToolStripMenuItem10_Click, but for the second map.
        Choix_carte2.Text = "Bulletin de vigilance"
        TabControl1.SelectedIndex = 9
    End Sub

    'Envoi d'une carte par mail: comme Alerter> Envoyer un mail> Depuis la messagerie par défaut, un
    'lien mailto porte l'adresse de la carte à côté du bouton (celle de l'onglet affiché quand le
    'bouton sert plusieurs cartes) vers la messagerie par défaut. Sans messagerie, un message le dit.
    Private Sub Envoi_carte_mail(ByVal adresse As String)
        Try
            ' Both the subject and the body are percent-encoded, so spaces, & and line breaks in
            ' the address can't split the mailto query. For example, a space becomes %20 and
            ' vbCrLf becomes %0D%0A. The empty second argument is passed unchanged to
            ' Lancement_programme.
            Lancement_programme("mailto:?subject=" & Uri.EscapeDataString("Carte météorologique") & "&body=" & Uri.EscapeDataString(adresse), "")
        Catch ex As Exception
            ' Any exception from Lancement_programme ends here, and its message is shown under the
            ' fixed explanation. No retry is made.
            MsgBox("Aucune messagerie par défaut n'a pu être ouverte pour envoyer cette carte." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Impossible d'envoyer la carte par mail")
        End Try
    End Sub
    Private Sub Button_mail1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail1.Click
        Envoi_carte_mail("http://france.meteofrance.com/vigilance/Accueil")
    End Sub
    Private Sub Button_mail2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail2.Click
        Envoi_carte_mail("http://meteoalerte.com/france/france.gif?1243239615")
    End Sub
    Private Sub Button_mail3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail3.Click
        ' Delegates to the per-tab handlers: tab 0 mails the single image, and any other tab mails
        ' the pair of images.
        If TabControl3.SelectedIndex = 0 Then Button_mail32_Click(sender, e) Else Button_mail33_Click(sender, e)
    End Sub
    Private Sub Button_mail4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail4.Click
        Envoi_carte_mail("http://www.meteorologic.net/map/radar/10orage_petit.gif")
    End Sub
    Private Sub Button_mail5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail5.Click
        Envoi_carte_mail("http://www.meteorage.fr/euclid/euclid_last_lightnings.gif")
    End Sub
    Private Sub Button_mail6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail6.Click
        ' The array index is the selected tab, so array order must follow TabControl12's page
        ' order. A selected index outside the array throws before Envoi_carte_mail is reached, so
        ' its Try can't catch it.
        Envoi_carte_mail({"http://meteocentre.com/lightning/foudrefr_zeus.gif", "http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/fixe_impacts_eu.html", "http://www.cartes-meteo.example//commons_allversions/cartes/fixes/foudre/fixe_impacts_eu_blitz.html", "http://cirrus.meteo.noa.gr/forecast/lightning.gif"}(TabControl12.SelectedIndex))
    End Sub
    Private Sub Button_mail7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail7.Click
        ' Three addresses for TabControl13's pages, in page order. The same index-range rule as
        ' Button_mail6 applies.
        Envoi_carte_mail({"http://meteocentre.com/lightning/eurfr_freq_zeus.gif", "http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/tableau_impacts_fr.html", "http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/spectrumscope_impacts_fr.html"}(TabControl13.SelectedIndex))
    End Sub
    Private Sub Button_mail8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail8.Click
        ' TabControl4 is the one Control_animation1 toggles between pages 0 and 1, so only these
        ' two entries are reached from that button.
        Envoi_carte_mail({"http://meteocentre.com/lightning/eurfr_zeus_anim.gif", "http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satname=foudrefr_zeus&satext=gif&num=48&src=48&title="}(TabControl4.SelectedIndex))
    End Sub
    Private Sub Button_mail9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail9.Click
        Envoi_carte_mail({"http://meteocentre.com/lightning/eur_zeus_anim.gif", "http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satname=eur_zeus&satext=gif&num=48&src=48&title="}(TabControl5.SelectedIndex))
    End Sub
    Private Sub Button_mail10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail10.Click
        ' Four entries for TabControl6. Control_fixe1 only ever selects pages 0 and 1, so entries
        ' 2 and 3 are used only when those pages are chosen directly.
        Envoi_carte_mail({"http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=vis", "http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=ir", "http://www.dfd.dlr.de/ftp/put/wetterbilder/France/image1.jpg", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-12-12-9i-segment6.jpg"}(TabControl6.SelectedIndex))
    End Sub
    Private Sub Button_mail11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail11.Click
        ' Eight addresses, one per TabControl7 page in order. Adding or reordering pages means
        ' editing this array to match.
        Envoi_carte_mail({"http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=vis", "http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=ir", "http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd=", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-naturalcolor-westernEurope.jpg", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-airmass-westernEurope.jpg", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-Microphysics-westernEurope.jpg", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-fog-n-westernEurope.jpg", "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_MPE-westernEurope.jpg"}(TabControl7.SelectedIndex))
    End Sub
    Private Sub Button_mail12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail12.Click
        Envoi_carte_mail({"http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_vis.html", "http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_ir.html"}(TabControl10.SelectedIndex))
    End Sub
    Private Sub Button_mail13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail13.Click
        ' TabControl8 is toggled by Control_animation3, so the index here is 0 or 1 after any use
        ' of that button.
        Envoi_carte_mail({"http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_vis.html", "http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_ir.html"}(TabControl8.SelectedIndex))
    End Sub
    Private Sub Button_mail14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail14.Click
        Envoi_carte_mail("http://meteocentre.com/analyse/local/fr.gif?1235423366")
    End Sub
    Private Sub Button_mail15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail15.Click
        ' Calls the same lookup as WebBrowser16's navigation, keyed on the current
        ' radiosondage_nom_ville text.
        Envoi_carte_mail(Adresse_radiosondage())
    End Sub
    Private Sub Button_mail16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail16.Click
        Envoi_carte_mail(Adresse_analyse())
    End Sub
    Private Sub Button_mail18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail18.Click
        Envoi_carte_mail("http://www.meteorologic.net/map/radar/10_petit.gif")
    End Sub
    Private Sub Button_mail32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail32.Click
        ' Uses the PictureBox's current ImageLocation, so the mail carries whatever address that
        ' control last loaded.
        Envoi_carte_mail(Webbrowser_image_1.ImageLocation)
    End Sub
    Private Sub Button_mail33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail33.Click
        ' Both image addresses go into one body on separate lines. The CRLF survives because
        ' Envoi_carte_mail percent-encodes the body.
        Envoi_carte_mail(Webbrowser_image_2.ImageLocation & vbCrLf & Webbrowser_image_3.ImageLocation)
    End Sub
    Private Sub Button_mail181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail181.Click
        Envoi_carte_mail("http://www.meteox.fr/images.aspx?jaar=-3&voor=&soort=loop1uur")
    End Sub
    Private Sub Button_mail301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail301.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-thompson-index.htm")
    End Sub
    Private Sub Button_mail401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail401.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-mucape-muli.htm")
    End Sub
    Private Sub Button_mail501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail501.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-precipitations-3h.htm")
    End Sub
    Private Sub Button_mail601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail601.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-cisaillements-0-6-km.htm")
    End Sub
    Private Sub Button_mail701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail701.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-rafales.htm")
    End Sub
    Private Sub Button_mail801_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail801.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-vent-10-m.htm")
    End Sub
    Private Sub Button_mail901_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail901.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-pression-mer.htm")
    End Sub
    Private Sub Button_mail1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mail1001.Click
        Envoi_carte_mail("http://www.keraunos.org/animation-wrf-24-km-temperature-2-m.htm")
    End Sub
    Private Sub ToolStripButton_Alerterparmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Alerterparmail.Click
        ' PerformClick raises that menu item's Click, so this toolbar button shares whatever the
        ' menu item does.
        DepuisLaMessagerieParDéfautToolStripMenuItem1.PerformClick()
    End Sub
    Private Sub Voir_grand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Voir_grand.Click
        ' taille records the window state this button produced. 2 and 1 both restore Normal size
        ' and reset it to 0, and every other value maximizes and sets 1, so a single click always
        ' toggles.
        If taille = 2 Then
            Me.WindowState = FormWindowState.Normal
            ' The icon shows the action the next click will perform, enlarging here and shrinking
            ' after maximizing.
            Me.Voir_grand.Image = My.Resources.Resources.Full_screen
            taille = 0
        ElseIf taille = 1 Then
            Me.WindowState = FormWindowState.Normal
            Me.Voir_grand.Image = My.Resources.Resources.Full_screen
            taille = 0
        Else
            Me.WindowState = FormWindowState.Maximized
            Me.Voir_grand.Image = My.Resources.Resources.retour_taille_plus_petite
            taille = 1
        End If
    End Sub
    ''' <summary>
    ''' In netbook mode the form is maximized and MaximumSize is left as it was. Otherwise the
    ''' window may grow up to the primary screen's full bounds, even when the form sits on another
    ''' monitor.
    ''' </summary>
    Private Sub SizeWindows_cartes()
        Dim w As Int32 = Screen.PrimaryScreen.Bounds.Width  ' largeur de l'écran principal
        Dim h As Int32 = Screen.PrimaryScreen.Bounds.Height ' hauteur de l'écran principal
        If My.Settings.ZENRETIX_SM_Netbook_mode = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            MaximumSize = New System.Drawing.Size(w, h)
        End If
    End Sub
    ''' <summary>
    ''' The home view caps the window at 1095 × 680 unless netbook mode maximizes it instead.
    ''' Calling this after SizeWindows_cartes shrinks the allowed size again.
    ''' </summary>
    Private Sub SizeWindows_accueil()
        If My.Settings.ZENRETIX_SM_Netbook_mode = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            MaximumSize = New System.Drawing.Size(1095, 680)
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Module_météo_Actualisation_et_changement_ville()
    End Sub
    Private Sub Image_actualisation_villr_module_météo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Image_actualisation_ville_module_météo.Click
        Module_météo_Actualisation_et_changement_ville()
        ' The flag is read after the refresh, so the sound plays only when the refresh left the
        ' connection marked as working and notifications are allowed.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False Then
            If My.Settings.ZENRETIX_SM_Autorisation_notification_reactualisation = True Then
                ' Background mode returns at once, so the sound doesn't block the UI thread.
                My.Computer.Audio.Play(My.Resources.Notify_maj_module_météo, AudioPlayMode.Background)
            End If
        End If
    End Sub
    Private Sub Changer_ville_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Changer_ville.SelectedIndexChanged
        ' Picking the city equal to the stored ZENRETIX_SM_Ville_meteo_verif does nothing; only a
        ' different text triggers a refresh.
        If My.Settings.ZENRETIX_SM_Ville_meteo_verif = Changer_ville.Text Then

        Else
            Module_météo_Actualisation_et_changement_ville()
        End If
    End Sub
    Public Sub Module_météo()
        ' The order is required. weather_data must be downloaded before
        ' Analyse_de_la_page_internet cuts it. The XML read runs before the page parse, whose
        ' failure path overwrites Conditions_actuelles and the temperature labels with
        ' "ND"/"Indisponible".
        Téléchagement_de_la_page_internet()
        GetWeatherReport()
        Analyse_de_la_page_internet()
        Exécuter_module_météo_direction_vent()
        Icônes_météo_cartes()
        ' These copies come after both parses, so the map-side labels show the final values,
        ' including "Indisponible" when parsing failed.
        meteoville_cartes.Text = Location_texte.Text
        meteoconditions_cartes.Text = Conditions_actuelles.Text
        ' The widget is refreshed only when an instance is open. Otherwise it isn't touched.
        If Application.OpenForms.OfType(Of Widget_météo_ville)().Any() Then Widget_météo_ville.Lecture_météo_ville()
        ' The timer is restarted with a 100 ms interval on each refresh; its Tick handler decides
        ' what plays.
        Son_météo.Interval = 100
        Son_météo.Start()
    End Sub
    ''' <summary>
    ''' Downloads the page at ZENRETIX_SM_Lien_Ville into weather_data, the text that
    ''' Analyse_de_la_page_internet parses.
    ''' </summary>
    Private Sub Téléchagement_de_la_page_internet()
        ' The outer Catch only sees exceptions that escape the inner Try/Finally, such as one
        ' thrown while closing. It then sets the connection flag but leaves weather_data as the
        ' inner block set it.
        Try
            Dim Reponse As Net.HttpWebResponse = Nothing
            Dim Lecture As IO.StreamReader = Nothing
            ' Request, response and read errors all end in this Catch. weather_data is emptied,
            ' so the parse that follows shows the fields as unavailable and sets the connection
            ' flag, instead of showing the page read before.
            Try
                ' HttpWebRequest.Create returns a WebRequest, and the assignment narrows it
                ' implicitly, which works here because the settings hold an http address.
                Dim Requete As Net.HttpWebRequest = Net.HttpWebRequest.Create(My.Settings.ZENRETIX_SM_Lien_Ville)
                Reponse = Requete.GetResponse()
                Lecture = New IO.StreamReader(Reponse.GetResponseStream())
                ' ReadToEnd returns the whole body as one string. Every marker search in
                ' Analyse_de_la_page_internet works on this text.
                weather_data = Lecture.ReadToEnd

            Catch Exp As Exception
                weather_data = Nothing
            Finally
                ' Both objects are closed separately and each is checked for Nothing, because a
                ' failure in GetResponse leaves both unset and a failure in the reader leaves only
                ' Reponse set.
                If Not Reponse Is Nothing Then
                    Reponse.Close()
                End If
                If Not Lecture Is Nothing Then
                    Lecture.Close()
                End If
            End Try
        Catch ex As Exception
            If IsConnected() = True Then
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
            Else
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Fills the current-conditions labels and five forecast slots from the XML at
    ''' ZENRETIX_SM_Lien_Ville_Xml. It returns the WeatherReport when reading finishes without error
    ''' and Nothing when it fails; Module_météo discards this value.
    ''' </summary>
    Public Function GetWeatherReport() As Object
        Dim result As Object = Nothing
        Dim report As New WeatherReport

        Dim URL As String = My.Settings.ZENRETIX_SM_Lien_Ville_Xml

        Dim Temp_Cur As Integer
        Dim FeltTemp As Integer
        Dim Humidity As Integer
        Dim SkyCode As Integer
        ' The reader streams from the URL itself, so the download happens during reader.Read,
        ' inside the Try.
        Dim reader As New XmlTextReader(URL)
        ' With Prohibit, a document that contains a DTD raises an XmlException, which the Catch
        ' below treats like any other read failure.
        reader.DtdProcessing = DtdProcessing.Prohibit
        Try
            While reader.Read
                ' Only elements named exactly "current" are handled. A feed with several of them
                ' repeats the whole block, and the last one's values remain on the labels.
                If (reader.NodeType = XmlNodeType.Element) AndAlso (reader.Name = "current") Then
                    ' Getting Temperature
                    reader.MoveToAttribute("temperature")
                    ' If the value doesn't parse, TryParse sets Temp_Cur to 0, so the label reads
                    ' "0°C" rather than keeping the previous value. The same holds for FeltTemp
                    ' and Humidity.
                    Integer.TryParse(reader.Value, Temp_Cur)
                    Temperature_texte.Text = Temp_Cur & "°C"
                    'Getting Felt Temperature (The temperature the body feels-compencated for wind and humidity

                    reader.MoveToAttribute("feelslike")
                    Integer.TryParse(reader.Value, FeltTemp)
                    température_resentie_résultat.Text = FeltTemp & "°C"

                    ' Getting Humidty
                    reader.MoveToAttribute("humidity")
                    Integer.TryParse(reader.Value, Humidity)
                    humidité_resultat.Text = Humidity & "%"

                    ' Getting current condition
                    reader.MoveToAttribute("skytext")
                    Conditions_actuelles.Text = reader.Value

                    ' Getting current condition icon
                    reader.MoveToAttribute("skycode")
                    Integer.TryParse(reader.Value, SkyCode)
                    If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                        ' The icon file name is the numeric code, so skycode 32 loads
                        ' "<startup>\Ressources\Icones 3D\32.png". A code that fails to parse
                        ' becomes 0.png.
                        Icone_météo.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCode & ".png"
                    Else
                        Icone_météo.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCode & ".png"
                    End If
                    ' Kept in the form field SkyCode1 so the code outlives this call.
                    SkyCode1 = SkyCode
                    ' Getting wind display
                    reader.MoveToAttribute("winddisplay")
                    report.WindDisplay = reader.Value


                    ' Getting observation point
                    reader.MoveToAttribute("observationpoint")
                    report.Observation = reader.Value

                    ' These five flags route each forecast to the next free slot. They are local
                    ' to this "current" block, so the slots refill from f1 for each one.
                    Dim i As Integer = 0
                    Dim j As Integer = 0
                    Dim k As Integer = 0
                    Dim l As Integer = 0
                    Dim m As Integer = 0

                    Dim DocMeteo As New XmlDocument
                    DocMeteo.XmlResolver = Nothing
                    ' The same URL is fetched a second time into a DOM, because the forward-only
                    ' reader can't revisit the forecast elements. XmlResolver = Nothing stops
                    ' external resources from being resolved during this load.
                    DocMeteo.Load(URL)

                    ' GetElementsByTagName searches the whole document, so forecast elements
                    ' anywhere in the feed are counted, in document order.
                    Dim JuMeteo As XmlNodeList = DocMeteo.DocumentElement.GetElementsByTagName("forecast")

                    ' The first five forecasts fill slots f1 to f5; any later ones match no branch
                    ' and are skipped. With fewer than five, the unfilled slots keep their
                    ' previous text and icons.
                    For Each JuparisMeteo As XmlElement In JuMeteo

                        ' GetAttribute returns an empty string for a missing attribute, so a
                        ' missing low/high shows as "°C / °C" and missing precip as " mm".
                        Dim Jour_réponse As String = JuparisMeteo.GetAttribute("day")
                        Dim Text_réponse As String = JuparisMeteo.GetAttribute("skytextday")
                        Dim SkyCodeDay_réponse As String = JuparisMeteo.GetAttribute("skycodeday")
                        Dim Temp_basse_réponse As String = JuparisMeteo.GetAttribute("low")
                        Dim Temp_haute_réponse As String = JuparisMeteo.GetAttribute("high")
                        Dim Préci_réponse As String = JuparisMeteo.GetAttribute("precip")

                        If i = 0 Then
                            jour_f1.Text = ""
                            jour_f1.Text = Jour_réponse
                            texte_f1.Text = Text_réponse
                            Explications_termes_météo.SetToolTip(Me.texte_f1, Text_réponse)
                            temp_f1.Text = Temp_basse_réponse & "°C" & " / " & Temp_haute_réponse & "°C"
                            precip_f1.Text = Préci_réponse & " " & "mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                skycode_f1.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCodeDay_réponse & ".png"
                            Else
                                skycode_f1.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCodeDay_réponse & ".png"
                            End If
                            i = 1
                        ElseIf j = 0 Then
                            jour_f2.Text = ""
                            jour_f2.Text = Jour_réponse
                            texte_f2.Text = Text_réponse
                            Explications_termes_météo.SetToolTip(Me.texte_f2, Text_réponse)
                            temp_f2.Text = Temp_basse_réponse & "°C" & " / " & Temp_haute_réponse & "°C"
                            precip_f2.Text = Préci_réponse & " " & "mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                skycode_f2.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCodeDay_réponse & ".png"
                            Else
                                skycode_f2.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCodeDay_réponse & ".png"
                            End If
                            j = 1
                        ElseIf k = 0 Then
                            jour_f3.Text = ""
                            jour_f3.Text = Jour_réponse
                            texte_f3.Text = Text_réponse
                            Explications_termes_météo.SetToolTip(Me.texte_f3, Text_réponse)
                            temp_f3.Text = Temp_basse_réponse & "°C" & " / " & Temp_haute_réponse & "°C"
                            precip_f3.Text = Préci_réponse & " " & "mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                skycode_f3.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCodeDay_réponse & ".png"
                            Else
                                skycode_f3.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCodeDay_réponse & ".png"
                            End If
                            k = 1
                        ElseIf l = 0 Then
                            jour_f4.Text = ""
                            jour_f4.Text = Jour_réponse
                            texte_f4.Text = Text_réponse
                            Explications_termes_météo.SetToolTip(Me.texte_f4, Text_réponse)
                            temp_f4.Text = Temp_basse_réponse & "°C" & " / " & Temp_haute_réponse & "°C"
                            precip_f4.Text = Préci_réponse & " " & "mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                skycode_f4.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCodeDay_réponse & ".png"
                            Else
                                skycode_f4.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCodeDay_réponse & ".png"
                            End If
                            l = 1
                        ElseIf m = 0 Then
                            jour_f5.Text = Jour_réponse
                            texte_f5.Text = Text_réponse
                            Explications_termes_météo.SetToolTip(Me.texte_f5, Text_réponse)
                            temp_f5.Text = Temp_basse_réponse & "°C" & " / " & Temp_haute_réponse & "°C"
                            precip_f5.Text = Préci_réponse & " " & "mm"
                            If My.Settings.ZENRETIX_SM_Icônes_météo_3D = True Then
                                skycode_f5.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D\" & SkyCodeDay_réponse & ".png"
                            Else
                                skycode_f5.ImageLocation = Application.StartupPath + "\Ressources\Icones 2D\" & SkyCodeDay_réponse & ".png"
                            End If
                            m = 1
                        End If

                    Next
                End If
            End While


            ' Reached only when the whole document was read without an exception, so a partial
            ' read returns Nothing even though some labels were already updated.
            result = report
        Catch ex As Exception
            ' A failure only updates the connection flag; the labels keep whatever was written
            ' before the exception.
            If IsConnected() = True Then
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
            Else
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            End If
        Finally
            ' Closing the reader gives its connection back; a reader left open holds one of the
            ' host's connections, and the next refresh then waits for it until its timeout.
            reader.Close()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Cuts each field out of weather_data as the text between a start and a stop marker, skipping
    ''' a fixed number of characters past the start marker. The first field that can't be cut aborts
    ''' the rest, and the Catch then overwrites every label.
    ''' </summary>
    Private Sub Analyse_de_la_page_internet()

        Dim direction As String = Nothing

        Try
            ' IndexOf finds the first occurrence, so each marker must appear first where its field
            ' is. If weather_data is Nothing, this line throws and the Catch runs at once.
            Dim ObservationTimeStart As Integer = weather_data.IndexOf(BALISE_TIME_OBS_START)
            Dim ObservationTimeStop As Integer = weather_data.IndexOf(BALISE_TIME_OBS_STOP)
            Dim observationHeure As String
            ' Example: start 100, stop 130 gives Substring(110, 20), characters 110 to 129. A
            ' missing marker makes IndexOf return -1, and the resulting negative start or length
            ' throws ArgumentOutOfRangeException.
            observationHeure = weather_data.Substring(ObservationTimeStart + 10, ObservationTimeStop - ObservationTimeStart - 10).Trim
            observation_heure.Text = observationHeure

            Dim PressureStart As Integer = weather_data.IndexOf(BALISE_PRESSURE_START)
            Dim PressureStop As Integer = weather_data.IndexOf(BALISE_PRESSURE_STOP1)
            Dim Pression As String
            Pression = weather_data.Substring(PressureStart + 19, PressureStop - PressureStart - 19).Trim
            pression_resultat.Text = Pression

            Dim DewStart As Integer = weather_data.IndexOf(BALISE_DEW_POINT_START)
            Dim DewStop As Integer = weather_data.IndexOf(BALISE_DEW_POINT_STOP)
            Dim Rosée As String
            Rosée = weather_data.Substring(DewStart + 24, DewStop - DewStart - 24).Trim
            rosée_resultat.Text = Rosée

            Dim VisibiltyStart As Integer = weather_data.IndexOf(BALISE_VISIBILITY_START)
            Dim VisibilityStop As Integer = weather_data.IndexOf(BALISE_VISIBILITY_STOP)
            Dim visibilité As String
            visibilité = weather_data.Substring(VisibiltyStart + 20, VisibilityStop - VisibiltyStart - 20).Trim
            visibilité_resultat.Text = visibilité

            Dim WindSpeedStart As Integer = weather_data.IndexOf(BALISE_WIND_SPD_START)
            ' The stop is the first "km/h" anywhere in the page, so earlier text containing "km/h"
            ' would shift both the speed and the direction fields.
            Dim WindSpeedStop As Integer = weather_data.IndexOf("km/h")
            Dim VitesseVent As String
            ' The length uses −10 while the start skips 14, so the cut ends 4 characters past the
            ' stop. Example: start 200, stop 230 gives Substring(214, 20), characters 214 to 233,
            ' which includes the 4-character "km/h" itself.
            VitesseVent = weather_data.Substring(WindSpeedStart + 14, WindSpeedStop - WindSpeedStart - 10).Trim
            vent_vitesse_resultat.Text = VitesseVent

            Dim WindDirectionStart As Integer = weather_data.IndexOf("km/h")
            Dim WindDirectionStop As Integer = weather_data.IndexOf(BALISE_WIND_DIR_STOP)
            ' Direction begins right after "km/h" (+4) and runs up to BALISE_WIND_DIR_STOP, so it
            ' depends on the same first "km/h" as the speed.
            direction = weather_data.Substring(WindDirectionStart + 4, WindDirectionStop - WindDirectionStart - 4).Trim
            vent_direction_resultat.Text = direction

            Dim SunRiseStart As Integer = weather_data.IndexOf(BALISE_SUNRISE_START)
            Dim SunRiseStop As Integer = weather_data.IndexOf(BALISE_SUNRISE_STOP)
            Dim sunrise As String
            sunrise = weather_data.Substring(SunRiseStart + 25, SunRiseStop - SunRiseStart - 25).Trim
            levée_texte.Text = sunrise

            Dim SunSetStart As Integer = weather_data.IndexOf(BALISE_SUNSET_START)
            Dim SunSetStop As Integer = weather_data.IndexOf(BALISE_SUNSET_STOP)
            Dim sunset As String
            sunset = weather_data.Substring(SunSetStart + 27, SunSetStop - SunSetStart - 27).Trim
            couché_texte.Text = sunset


            Dim PrecipStart1h As Integer = weather_data.IndexOf(BALISE_PRECIP1h_START)
            Dim PrecipStop1h As Integer = weather_data.IndexOf(BALISE_PRECIP1h_STOP)
            Dim Precip_dernière_heure As String
            Precip_dernière_heure = weather_data.Substring(PrecipStart1h + 33, PrecipStop1h - PrecipStart1h - 33).Trim
            ' An exact, trimmed "NA" becomes "0 mm". Any other text, including an empty cut, is
            ' shown as read.
            If Precip_dernière_heure = "NA" Then
                Precip_dernière_heure = "0" & " " & "mm"
            End If
            précipitation_dernière_heure.Text = Precip_dernière_heure

            Dim PrecipStart As Integer = weather_data.IndexOf(BALISE_PRECIP_START)
            Dim PrecipStop As Integer = weather_data.IndexOf(BALISE_PRECIP_STOP)
            Dim Precip As String
            Precip = weather_data.Substring(PrecipStart + 34, PrecipStop - PrecipStart - 34).Trim
            precipitation_resultat.Text = Precip

            Dim UvStart As Integer = weather_data.IndexOf(BALISE_UV_START)
            Dim UvStop As Integer = weather_data.IndexOf(BALISE_UV_STOP)
            Dim uv As String
            uv = weather_data.Substring(UvStart + 18, UvStop - UvStart - 18).Trim
            indiceUV_resultat.Text = uv

            Dim Temp_haute_Start As Integer = weather_data.IndexOf(BALISE_TEMP_HAUT_START)
            Dim Temp_haute_Stop As Integer = weather_data.IndexOf(BALISE_TEMP_HAUT_STOP)
            Dim Temperature_haute_Xml As String
            Temperature_haute_Xml = weather_data.Substring(Temp_haute_Start + 37, Temp_haute_Stop - Temp_haute_Start - 37).Trim
            température_haute.Text = Temperature_haute_Xml

            Dim Temp_basse_Start As Integer = weather_data.IndexOf(BALISE_TEMP_BASSE_START)
            Dim Temp_basse_Stop As Integer = weather_data.IndexOf(BALISE_TEMP_BASSE_STOP)
            Dim Temperature_basse_Xml As String
            Temperature_basse_Xml = weather_data.Substring(Temp_basse_Start + 36, Temp_basse_Stop - Temp_basse_Start - 36).Trim
            température_basse.Text = Temperature_basse_Xml
        Catch ex As Exception

            ' The flag depends on IsConnected, not on why parsing failed. A changed page layout
            ' with a working connection leaves it False.
            If IsConnected() = True Then
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = False
            Else
                My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
            End If
            ' Every label is reset here, including those already filled by this parse and by
            ' GetWeatherReport, so a partial failure never mixes fresh and stale values.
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
        End Try
    End Sub
End Class
