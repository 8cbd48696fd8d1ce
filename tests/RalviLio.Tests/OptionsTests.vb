''' <summary>
''' Drives the Options window through its buttons and checks what reaches the shared Settings and
''' the main window fenetre1. Each test starts with FreshProfile and MessageBoxes.Start, so no
''' settings, queued answers or seen texts carry over from another test. A message-box answer has to
''' be enqueued before the click that raises the box. The defaults test also goes through
''' informations. Its restore finishes on a timer, so the test waits for it with PumpUntil.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub OK_saves_applies_live_to_fenetre1_and_offers_the_restart_for_a_new_theme()
        FreshProfile()
        MessageBoxes.Start()
        Dim o = Forms.Options
        o.Show()
        ' A fresh profile shows a delay of 15. This is the 900000 ms default (15 × 60000), the
        ' same value a restore puts back.
        Assert.Equal("15", o.choix_delais_reactualisation.Text)
        o.choix_delais_reactualisation.Text = "5"
        o.automatique.Checked = False
        o.afficher_date.Checked = True
        o.theme_graphique.SelectedItem = "Thème orageux"
        ' Changing the theme raises the restart question. No is queued before the click so that OK
        ' is answered and can go on to close the window.
        MessageBoxes.Answers.Enqueue(DialogResult.No)
        o.OK_Button.PerformClick()
        Assert.Contains(MessageBoxes.Seen, Function(s) s.Contains("Redémarrage nécessaire"))
        Assert.True(o.IsDisposed)
        ' The delay is stored in milliseconds: the 5 entered becomes 5 × 60000 = 300000. The same
        ' value goes live to fenetre1's refresh timer.
        Assert.Equal(300000, Settings.Interval_Timer)
        Assert.Equal("Thème orageux", Settings.ZENRETIX_SM_choix_theme)
        Assert.Equal(300000, Forms.fenetre1.temps_début_actualisation.Interval)
        ' Unchecking automatique stops both fenetre1 timers, and afficher_date makes the clock
        ' label show CStr(Today).
        Assert.False(Forms.fenetre1.temps_début_actualisation.Enabled)
        Assert.False(Forms.fenetre1.temps_affichage_heure.Enabled)
        Assert.Equal(CStr(Today), Forms.fenetre1.heure.Text)
    End Sub

    <Fact>
    Public Sub OK_keeps_the_window_open_until_both_comparison_maps_are_chosen()
        FreshProfile()
        MessageBoxes.Start()
        Dim o = Forms.Options
        o.Show()
        o.ToolStripButton3.PerformClick()
        o.CheckBox3.Checked = True
        o.ComboBox_cartes1.SelectedIndex = 1
        o.OK_Button.PerformClick()
        ' With only the first map chosen, OK is refused: the window stays open and the comparison
        ' setting stays False.
        Assert.Contains("Veuillez choisir une seconde carte", MessageBoxes.Seen.Last())
        Assert.False(o.IsDisposed)
        Assert.False(Settings.ZENRETIX_SM_Comparaison_cartes)
        o.ComboBox_cartes2.SelectedIndex = 2
        o.OK_Button.PerformClick()
        Assert.True(o.IsDisposed)
        Assert.True(Settings.ZENRETIX_SM_Comparaison_cartes)
        ' Once both maps are chosen, OK closes the window and the second map's item text goes to
        ' fenetre1.Choix_carte2.
        Assert.Equal(CStr(o.ComboBox_cartes2.Items(2)), Forms.fenetre1.Choix_carte2.Text)
    End Sub

    <Fact>
    Public Sub Defaults_are_restored_from_Options_and_from_informations()
        FreshProfile()
        MessageBoxes.Start()
        ' Values other than the defaults are set first, so each assertion after the restore shows
        ' a real change.
        Settings.ZENRETIX_SM_Commentaire_effectué = True
        Settings.Interval_Timer = 60000
        Settings.ZENRETIX_SM_Nom_Ville = "Lyon"
        Dim o = Forms.Options
        o.Show()
        o.CheckBox3.Checked = True
        o.ToolStripButton6.PerformClick()
        ' Yes confirms the restore that Button1 asks about.
        MessageBoxes.Answers.Enqueue(DialogResult.Yes)
        o.Button1.PerformClick()
        Assert.Equal("15", o.choix_delais_reactualisation.Text)
        Assert.False(o.CheckBox3.Checked)
        Assert.False(o.ComboBox_cartes1.Enabled)
        ' The restore from Options also clears the feedback flag and puts back the matching link
        ' text on fenetre1.
        Assert.False(Settings.ZENRETIX_SM_Commentaire_effectué)
        Assert.Equal("Donner son avis sur l'application...", Forms.fenetre1.LinkLabel3.Text)
        o.Close()

        ' informations writes the defaults straight into the settings, through a timer.
        Settings.ZENRETIX_SM_Commentaire_effectué = True
        Dim info = Forms.informations
        info.Show()
        info.TabControl1.SelectedIndex = 1
        MessageBoxes.Answers.Enqueue(DialogResult.Yes)
        info.Button2.PerformClick()
        ' The test treats Button2 becoming disabled as the end of the timer-driven restore,
        ' pumping messages for up to 10000 ms.
        Assert.True(PumpUntil(Function() Not info.Button2.Enabled, 10000))
        Assert.Equal("La restauration à été effectuée.", info.résultat_restauration.Text)
        Assert.Equal(900000, Settings.Interval_Timer)
        Assert.Equal("Bordeaux", Settings.ZENRETIX_SM_Nom_Ville)
        Assert.False(Settings.ZENRETIX_SM_Commentaire_effectué)
        ' The restored 900000 ms interval is applied to fenetre1's timer as well as stored.
        Assert.Equal(900000, Forms.fenetre1.temps_début_actualisation.Interval)
    End Sub

    <Fact>
    Public Sub The_mail_account_test_refuses_an_empty_address_and_reports_a_failed_connection()
        FreshProfile()
        MessageBoxes.Start()
        Dim o = Forms.Options
        o.Show()
        ' The account box is hidden in the designer: its button is reached only by its handler.
        Raise(o, "Button2_Click")
        Assert.Contains("Veuillez entrer votre adresse e-mail.", MessageBoxes.Seen.Last())
        Assert.Equal(Drawing.Color.FromArgb(255, 102, 102), o.TextBox1.BackColor)
        o.TextBox1.Text = "moi@exemple.example"
        o.TextBox2.Text = "secret"
        Raise(o, "Button2_Click")
        Assert.Contains("Impossible de se connecter au compte moi@exemple.example", MessageBoxes.Seen.Last())
        o.Close()
    End Sub

End Class
