' Loads a weather map or animation chosen by the user into an embedded browser, and keeps the
' form's menu reachable by scrolling. Comparaison_cartes_NAVIG2 reads the label shown in
' Choix_carte2, finds the matching web address, and sends WebBrowser21 to it. If that fails, the
' method records the failure in a user setting instead of raising an error. ResizeForm turns on
' automatic scrolling and then brings MenuStrip1 into view.
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each label is compared with Choix_carte2.Text in order, and the first match wins. A label
    ''' must match character for character, including its accents and the spelling "Modéle", or no
    ''' branch is taken. When no label matches, nothing is navigated and WebBrowser21 keeps the page
    ''' it already shows.
    ''' </summary>
    Sub Comparaison_cartes_NAVIG2()
        ' Anything thrown by Navigate or by reading the selector is handled by the Catch below, so
        ' the caller never sees an exception from this method.
        Try
            If Choix_carte2.Text = "Bulletin de vigilance" Then
                WebBrowser21.Navigate("http://france.meteofrance.com/generated/integration/img/vigilance/fr.gif?0.7983671947975527")
            ElseIf Choix_carte2.Text = "Prévision générale de phénomènes atmosphériques dangereux" Then
                WebBrowser21.Navigate("http://meteoalerte.com/france/france.gif?1243239615")
            ElseIf Choix_carte2.Text = "Prévision des orages" Then
                WebBrowser21.Navigate("http://www.keraunos.org/prevision-orages-tornades-keraunos.png")
            ElseIf Choix_carte2.Text = "Prévision du risque de tornade et de grêle" Then
                WebBrowser21.Navigate("http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png")
            ElseIf Choix_carte2.Text = "Localisation des foyers orageux en France" Then
                WebBrowser21.Navigate("http://www.meteorologic.net/map/radar/10orage_petit.gif")
            ElseIf Choix_carte2.Text = "Animation de localisation des foyers orageux en Europe" Then
                WebBrowser21.Navigate("http://www.meteorage.fr/euclid/euclid_last_lightnings.gif")
            ElseIf Choix_carte2.Text = "Image fixe des impacts de foudre en France" Then
                WebBrowser21.Navigate("http://meteocentre.com/lightning/foudrefr_zeus.gif")
            ElseIf Choix_carte2.Text = "Image fixe des densités d'impacts de foudre en France" Then
                WebBrowser21.Navigate("http://meteocentre.com/lightning/eurfr_freq_zeus.gif")
            ElseIf Choix_carte2.Text = "Animation AUTOMATIQUE des impacts de foudre en France" Then
                WebBrowser21.Navigate("http://meteocentre.com/lightning/eurfr_zeus_anim.gif")
            ElseIf Choix_carte2.Text = "Animation CONTROLEE des impacts de foudre en France" Then
                ' The whole query string is sent to the page unchanged; this entry and the
                ' matching Europe entry differ only in the satdir and satname values.
                WebBrowser21.Navigate("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satname=foudrefr_zeus&satext=gif&num=48&src=48&title=")
            ElseIf Choix_carte2.Text = "Animation AUTOMATIQUE des impacts de foudre en Europe" Then
                WebBrowser21.Navigate("http://meteocentre.com/lightning/eur_zeus_anim.gif")
            ElseIf Choix_carte2.Text = "Animation CONTROLEE des impacts de foudre en Europe" Then
                WebBrowser21.Navigate("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satname=eur_zeus&satext=gif&num=48&src=48&title=")
            ElseIf Choix_carte2.Text = "Image satellite visible fixe de la France" Then
                ' The four fixed satellite images use the same address and differ only in the
                ' country parameter (fr or eu) and the sat parameter (vis or ir).
                WebBrowser21.Navigate("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=vis")
            ElseIf Choix_carte2.Text = "Image satellite infrarouge fixe de la France" Then
                WebBrowser21.Navigate("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=ir")
            ElseIf Choix_carte2.Text = "Image satellite visible fixe de l'Europe" Then
                WebBrowser21.Navigate("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=vis")
            ElseIf Choix_carte2.Text = "Image satellite infrarouge fixe de l'Europe" Then
                WebBrowser21.Navigate("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=ir")
            ElseIf Choix_carte2.Text = "Image satellite infrarouge HD fixe de l'Europe" Then
                ' The HD image uses a different page, images.php, and asks for type=large, so its
                ' parameters are not interchangeable with the fixed-image addresses above.
                WebBrowser21.Navigate("http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd=")
            ElseIf Choix_carte2.Text = "Animation satellite visible de la France" Then
                ' These four choices load HTML pages, not single images, and differ only in the
                ' file name's region and channel suffix.
                WebBrowser21.Navigate("http://www.meteo-cartes.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_vis.html")
            ElseIf Choix_carte2.Text = "Animation satellite infrarouge de la France" Then
                WebBrowser21.Navigate("http://www.meteo-cartes.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_ir.html")
            ElseIf Choix_carte2.Text = "Animation satellite visible de l'Europe" Then
                WebBrowser21.Navigate("http://www.meteo-cartes.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_vis.html")
            ElseIf Choix_carte2.Text = "Animation satellite infrarouge de l'Europe" Then
                WebBrowser21.Navigate("http://www.meteo-cartes.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_ir.html")
            ElseIf Choix_carte2.Text = "Modéle Thompson - Instabilité" Then
                ' All model choices load animation pages from the same site, and the page name
                ' alone selects the field shown.
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-thompson-index.htm")
            ElseIf Choix_carte2.Text = "Modéle Mucarpe & Muli - Instabilité" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-mucape-muli.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Précipitations 3h" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-precipitations-3h.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Cisaillements" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-cisaillements-0-6-km.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Rafales" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-rafales.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Vent moyen" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-vent-10-m.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Pression réduite en mer" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-pression-mer.htm")
            ElseIf Choix_carte2.Text = "Modéle GFS-Init - Température" Then
                WebBrowser21.Navigate("http://www.keraunos.org/animation-wrf-24-km-temperature-2-m.htm")
            End If
        Catch ex As Exception
            ' Any exception lands here, not only a network fault, and the exception itself is
            ' discarded. The setting is only ever set to True in this method and is not cleared
            ' when a later navigation succeeds.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True

        End Try
    End Sub
    ''' <summary>
    ''' Makes the form scrollable, then scrolls it so the menu bar is visible.
    ''' </summary>
    Private Sub ResizeForm()
        ' This must come first, because ScrollControlIntoView only scrolls when AutoScroll is
        ' True; without it the next call would do nothing.
        Me.AutoScroll = True
        Me.ScrollControlIntoView(MenuStrip1)
    End Sub
End Class
