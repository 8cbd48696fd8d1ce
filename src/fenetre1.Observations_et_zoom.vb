' Belongs to the main form and covers two jobs: turning the current observation into pictures, and
' opening enlarged map windows. The wind routine reads the direction text already shown in a label
' and picks the matching arrow from an image list. The sky routine parses the SkyCode1 field as a
' whole number and points a picture box at one of the numbered icon files under the program's
' Ressources folder. Each zoom handler fills one shared secondary window, either with a fixed
' image address or with a web page, titles it from a tab page's text, then activates and shows it.
Imports UnRarDotNet
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell
Imports System.Math
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Imports System.Xml.Serialization
Imports RalviLio.FeedManager

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form


#Region "Observations"

    ''' <summary>
    ''' Maps the sixteen compass-point abbreviations, written with O for west, plus VAR, to
    ''' image-list positions 0 to 16, going clockwise from N. Each test is a separate If rather than
    ''' ElseIf, but the text can equal only one string, so at most one branch assigns an image. Text
    ''' that matches none of the strings leaves the previous arrow in place.
    ''' </summary>
    Private Sub Exécuter_module_météo_direction_vent()

        ' The match is against the whole label text, so surrounding spaces or any other spelling
        ' select no icon.
        If vent_direction_resultat.Text = "N" Then direction_vent.Image = Icônes_vent.Images.Item(0)

        If vent_direction_resultat.Text = "NNE" Then direction_vent.Image = Icônes_vent.Images.Item(1)
        If vent_direction_resultat.Text = "NE" Then direction_vent.Image = Icônes_vent.Images.Item(2)
        If vent_direction_resultat.Text = "ENE" Then direction_vent.Image = Icônes_vent.Images.Item(3)
        If vent_direction_resultat.Text = "E" Then direction_vent.Image = Icônes_vent.Images.Item(4)
        If vent_direction_resultat.Text = "ESE" Then direction_vent.Image = Icônes_vent.Images.Item(5)
        If vent_direction_resultat.Text = "SE" Then direction_vent.Image = Icônes_vent.Images.Item(6)
        If vent_direction_resultat.Text = "SSE" Then direction_vent.Image = Icônes_vent.Images.Item(7)
        If vent_direction_resultat.Text = "S" Then direction_vent.Image = Icônes_vent.Images.Item(8)
        If vent_direction_resultat.Text = "SSO" Then direction_vent.Image = Icônes_vent.Images.Item(9)
        If vent_direction_resultat.Text = "SO" Then direction_vent.Image = Icônes_vent.Images.Item(10)
        If vent_direction_resultat.Text = "OSO" Then direction_vent.Image = Icônes_vent.Images.Item(11)
        If vent_direction_resultat.Text = "O" Then direction_vent.Image = Icônes_vent.Images.Item(12)
        If vent_direction_resultat.Text = "ONO" Then direction_vent.Image = Icônes_vent.Images.Item(13)
        If vent_direction_resultat.Text = "NO" Then direction_vent.Image = Icônes_vent.Images.Item(14)
        If vent_direction_resultat.Text = "NNO" Then direction_vent.Image = Icônes_vent.Images.Item(15)
        If vent_direction_resultat.Text = "VAR" Then direction_vent.Image = Icônes_vent.Images.Item(16)

        ' An empty label is treated as missing data: the label is rewritten to ND and position 18
        ' of the image list is shown. This check runs last, so the rewritten text is never tested
        ' against the earlier branches.
        If vent_direction_resultat.Text = "" Then vent_direction_resultat.Text = "ND" : direction_vent.Image = Icônes_vent.Images.Item(18)

    End Sub

    ''' <summary>
    ''' Chooses the map-style sky icon from the numeric code held in SkyCode1, then refreshes the
    ''' tooltip on that picture box. Several codes can share one file; for example, codes 19 and 22
    ''' both load 6.png. Codes that are not listed leave the current image and tooltip untouched,
    ''' because the final Else exits before the tooltip step.
    ''' </summary>
    Private Sub Icônes_météo_cartes()

        Dim nombre As Integer

        ' TryParse returns False for empty or non-numeric text, and the routine then stops without
        ' changing anything. A value such as "26" parses to 26 and leads to 1.png.
        If Integer.TryParse(SkyCode1, nombre) = False Then Exit Sub Else

        If nombre = 26 Then

            ' The path is built from the program's startup folder, so the icon folder must sit
            ' beside the executable. Setting ImageLocation makes the picture box load the file
            ' itself.
            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\1.png"

        ElseIf nombre = 32 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\2.png"

        ElseIf nombre = 34 OrElse nombre = 44 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\3.png"

        ElseIf nombre = 30 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\4.png"

        ElseIf nombre = 28 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\5.png"

        ElseIf nombre = 19 OrElse nombre = 22 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\6.png"

        ElseIf nombre = 50 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\8.png"

        ElseIf nombre = 20 OrElse nombre = 21 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\9.png"


        ElseIf nombre = 1 OrElse nombre = 2 OrElse nombre = 6 OrElse nombre = 9 OrElse nombre = 11 OrElse nombre = 12 OrElse nombre = 18 Then

            ' Seven different codes share this one icon. The order of the ElseIf chain does not
            ' change the result, because no code appears in more than one branch.
            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\10.png"


        ElseIf nombre = 39 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\11.png"


        ElseIf nombre = 3 OrElse nombre = 4 OrElse nombre = 17 OrElse nombre = 35 OrElse nombre = 40 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\12.png"


        ElseIf nombre = 37 OrElse nombre = 38 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\13.png"

        ElseIf nombre = 15 OrElse nombre = 16 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\14.png"

        ElseIf nombre = 41 OrElse nombre = 42 OrElse nombre = 43 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\15.png"

        ElseIf nombre = 5 OrElse nombre = 7 OrElse nombre = 8 OrElse nombre = 10 OrElse nombre = 13 OrElse nombre = 14 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\16.png"


        ElseIf nombre = 36 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\17.png"

        ElseIf nombre = 25 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\18.png"

        ElseIf nombre = 23 OrElse nombre = 24 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\19.png"

        ElseIf nombre = 31 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\20.png"

        ElseIf nombre = 29 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\21.png"

        ElseIf nombre = 27 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\22.png"

        ElseIf nombre = 33 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\23.png"

        ElseIf nombre = 45 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\24.png"

        ElseIf nombre = 47 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\25.png"

        ElseIf nombre = 46 Then

            SkyImage.ImageLocation = Application.StartupPath + "\Ressources\Icones 3D cartes\26.png"

        Else

            ' Any parsed code outside the listed set, such as 0 or 48, exits here, so the tooltip
            ' is not rebuilt for an image that did not change.
            Exit Sub

        End If

        ' The tooltip text joins the current-conditions label and the observation-time label.
        ' Those labels should therefore be filled before this routine runs, so the tooltip matches
        ' the icon.
        Click_texte.SetToolTip(SkyImage, Conditions_actuelles.Text + vbCrLf + "Conditions relevées à " + observation_heure.Text + vbCrLf + vbCrLf + "?> Clique droit pour plus d'options.")

    End Sub


#End Region

#Region "Zoom images"

#Region "Avec image"

    ''' <summary>
    ''' Each image-zoom handler reuses the same module_zoom window. It points PictureBox1 at a fixed
    ''' remote image, which the picture box downloads itself, and titles the window with the text of
    ''' the associated tab page.
    ''' </summary>
    Private Sub zoom1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom1.Click

        module_zoom.PictureBox1.ImageLocation = "ftp://taurus.caf.dlr.de/put/wetterbilder/France/image1.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage10.Text

        ' Both calls go to the same window instance. Repeated clicks therefore replace its image
        ' and title instead of opening another copy.
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom2.Click

        ' Only the address and the tab page used for the title differ from the previous handler.
        ' The display steps are identical.
        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-12-12-9i-segment6.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage11.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom3.Click

        module_zoom.PictureBox1.ImageLocation = "http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd="
        module_zoom.Text = "Zoom carte > " + TabPage31.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom4.Click

        ' Because the image comes from the network, a failed download shows the picture box's
        ' error image rather than stopping this handler.
        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-naturalcolor-westernEurope.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage34.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom5.Click

        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-airmass-westernEurope.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage51.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom6.Click

        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-Microphysics-westernEurope.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage52.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom7.Click

        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-fog-n-westernEurope.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage53.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

    Private Sub zoom8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom8.Click

        module_zoom.PictureBox1.ImageLocation = "http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_MPE-westernEurope.jpg"
        module_zoom.Text = "Zoom carte > " + TabPage55.Text
        module_zoom.Activate()
        module_zoom.Show()

    End Sub

#End Region

#Region "Sans image"

    ''' <summary>
    ''' The interactive-map handlers use a separate window, Module_zoom_wb. Its WebBrowser1
    ''' navigates to a fixed page, so the content is rendered as a full web page rather than loaded
    ''' as a single picture.
    ''' </summary>
    Private Sub zoom9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom9.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-temperature-2-m.htm")
        ' Tab page numbers do not follow the button order. For example, zoom9 uses TabPage43 and
        ' zoom10 uses TabPage42, so check the tab when changing a title.
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage43.Text
        ' Navigate returns immediately and the page keeps loading while the window is activated
        ' and shown.
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom10.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-pression-mer.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage42.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom11.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-vent-10-m.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage41.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom12.Click

        ' As with the image handlers, every click reuses one browser window. Opening a second map
        ' replaces the page that was showing.
        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-rafales.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage40.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom13.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-cisaillements-0-6-km.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage39.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom14.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-precipitations-3h.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage38.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom15.Click

        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-thompson-index.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage36.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

    Private Sub zoom16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zoom16.Click

        ' Adding another interactive map follows the same four steps: navigate, set the title from
        ' the matching tab, activate, then show.
        Module_zoom_wb.WebBrowser1.Navigate("http://www.keraunos.org/animation-wrf-24-km-mucape-muli.htm")
        Module_zoom_wb.Text = "Zoom carte interactive > " + TabPage37.Text
        Module_zoom_wb.Activate()
        Module_zoom_wb.Show()

    End Sub

#End Region

#End Region


End Class
