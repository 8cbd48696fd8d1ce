''' <summary>
''' fenetre1's maps page (TP_cartes, TabControl1), from the state where the loader shows the main
''' window: not a first start, no key.
''' </summary>
Public Class MapsTests

    Private Shared Function MainWindow() As RalviLio.fenetre1
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_SM_1er_demarrage = False
        Dim f = Forms.fenetre1
        f.Show()
        Pump(300)
        Return f
    End Function

    ''' <summary>Options as the user opens it; Options_Load fills its pages from the settings.</summary>
    Private Shared Function OpenOptions() As RalviLio.Options
        Dim o = Forms.Options
        o.Show()
        Return o
    End Function

    ''' <summary>A picture still downloading its ImageLocation (Mono's PictureBox keeps a WebClient for it).</summary>
    Private Shared Function Chargement(image As PictureBox) As Boolean
        Dim client = CType(GetType(PictureBox).GetField("image_download", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(image), Net.WebClient)
        Return client IsNot Nothing AndAlso client.IsBusy
    End Function

    <Fact>
    Public Sub Home_map_icons_open_the_maps_page_on_the_tab_of_their_tooltip()
        Dim f = MainWindow()
        Dim tabs = {f.TabPage1, f.TabPage2, f.TabPage3, f.TabPage4, f.TabPage5, f.TabPage6, f.TabPage7, f.TabPage25, f.TabPage35}
        For n = 0 To 8
            f.TC_Home.SelectedIndex = 0
            Raise(f, "cartes" & n & "_Click")
            Assert.Equal(1, f.TC_Home.SelectedIndex)
            Assert.Same(tabs(n), f.TabControl1.SelectedTab)
        Next
    End Sub

    <Fact>
    Public Sub A_refresh_button_reloads_the_maps_beside_it()
        Dim web = StartWeb()
        Dim asked As New Concurrent.ConcurrentQueue(Of String)
        web.Routes.Add(Function(address, caller)
                           asked.Enqueue(address.AbsoluteUri)
                           Return Nothing
                       End Function)
        Try
            Dim f = MainWindow()
            Raise(f, "cartes1_Click")
            f.TabControl3.SelectedIndex = 1
            ' The pictures' first download is over before their refresh button is pressed.
            Assert.True(PumpUntil(Function() Not Chargement(f.Webbrowser_image_2) AndAlso Not Chargement(f.Webbrowser_image_3), 10000))
            While asked.TryDequeue(Nothing) : End While
            f.actualisation33.PerformClick()
            ' The two downloads run apart: both must reach the server, in either order.
            Assert.True(PumpUntil(Function() asked.Count >= 2, 10000))
            Assert.Equal({"http://www.keraunos.org/prevision-grele-risque-france-keraunos.png", "http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png"}, asked.OrderBy(Function(a) a).ToArray())
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub A_station_button_names_its_sounding()
        Dim f = MainWindow()
        Raise(f, "cartes7_Click")
        f.TabControl9.SelectedIndex = 2
        f.Radiosondage_brest.PerformClick()
        Assert.Equal("Brest", f.radiosondage_nom_ville.Text)
    End Sub

    <Fact>
    Public Sub An_analysis_button_shows_its_map_and_the_mail_button_sends_that_address()
        Dim f = MainWindow()
        Raise(f, "cartes7_Click")
        f.TabControl9.SelectedIndex = 3
        f.Analyse_500.PerformClick()
        Assert.Equal("T°C 500 hPa", f.analyse_type.Text)
        ' Under Mono the browser keeps no address: the mail button gives the one it was sent to.
        Dim adresse = "http://meteocentre.com/analyse/local/eur_500_t.gif?1216044936"
        Dim journal = Path.GetTempFileName()
        Dim mail = "mailto:?subject=Carte%20m%C3%A9t%C3%A9orologique&body=" & Uri.EscapeDataString(adresse)
        Dim avant = MenuTests.Programmes(journal, mail)
        Try
            f.Button_mail16.PerformClick()
            Assert.True(PumpUntil(Function() File.ReadAllText(journal).Trim() = mail, 5000))
        Finally
            Environment.SetEnvironmentVariable("PATH", avant)
        End Try
    End Sub

    <Fact>
    Public Sub The_comparison_shows_the_two_maps_chosen_and_needs_both()
        Dim f = MainWindow()
        Raise(f, "cartes0_Click")
        f.ToolStripMenuItem10.PerformClick()
        Assert.Same(f.TabPage8, f.TabControl1.SelectedTab)
        Assert.Equal("Bulletin de vigilance", f.Choix_carte1.Text)

        ' The preferred maps of Options: one map alone is refused, two go to the comparison.
        Dim o = OpenOptions()
        o.CheckBox3.Checked = True
        o.ComboBox_cartes1.SelectedItem = "Image satellite visible fixe de la France"
        o.OK_Button.PerformClick()
        Assert.True(PumpUntil(Function() MessageBoxes.Seen.Count = 1, 3000))
        Assert.Contains("seconde carte", MessageBoxes.Seen(0))
        Assert.Equal("Bulletin de vigilance", f.Choix_carte1.Text)
        o.ComboBox_cartes2.SelectedItem = "Animation satellite infrarouge de l'Europe"
        o.OK_Button.PerformClick()
        Assert.Equal("Image satellite visible fixe de la France", f.Choix_carte1.Text)
        Assert.Equal("Animation satellite infrarouge de l'Europe", f.Choix_carte2.Text)
    End Sub

    <Fact>
    Public Sub The_last_map_and_the_start_page_open_the_tab_they_name()
        Dim f = MainWindow()
        For Each page In {f.TabPage1, f.TabPage6, f.TabPage7}
            f.TabControl1.SelectedTab = page
            Raise(f, "TabControl1_Click")
            f.TabControl1.SelectedTab = f.TabPage8
            Raise(f, "TabControl1_Click")
            f.AucuneCarteConsultéeToolStripMenuItem1.PerformClick()
            Assert.Same(page, f.TabControl1.SelectedTab)
        Next

        ' The next start names the same map in the drop-down.
        f.Dispose()
        f = Forms.fenetre1
        f.Show()
        Raise(f, "ToolStripButton_Dernièrecarteconsultée_DropDownOpening")
        Assert.Equal("Images satellites animées FR/EU", f.AucuneCarteConsultéeToolStripMenuItem1.Text)

        ' Options' start page.
        Dim o = OpenOptions()
        o.choix_accueil.Text = "Cartes avancées"
        o.OK_Button.PerformClick()
        Assert.Same(f.TabPage25, f.TabControl1.SelectedTab)
        Assert.Equal("Cartes avancées", OpenOptions().choix_accueil.Text)
    End Sub

End Class
