Imports Microsoft.WindowsAPICodePack.Taskbar

''' <summary>
''' The first-start wizard, driven through its own handlers. The pages behind the licence page are
''' reached as the wizard's navigation does: by setting the page index (no key is ever activated).
''' </summary>
Public Class BienvenueTests

    ''' <summary>A fresh profile, the web stand-in and the wizard shown as Form2 shows it.</summary>
    Private Function Ouvrir() As RalviLio.Bienvenue
        ' Message boxes are recorded from before the wizard shows, so the counts the tests assert
        ' include anything asked while it loads.
        MessageBoxes.Start()
        ' The wizard is read from Forms after Show, so each test works on the instance that was
        ' shown.
        Forms.Bienvenue.Show()
        Return Forms.Bienvenue
    End Function

    <Fact>
    Public Sub Load_shows_the_video_and_offers_no_import_without_old_settings()
        ' A fresh profile has no settings.sms, which is what counts as old settings, so the import
        ' choice stays locked on No.
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            Assert.True(Forms.Vidéo_introductive.Visible)
            Assert.False(w.oui_check.Enabled)
            Assert.True(w.non_check.Checked)
            ' Only the start of the tooltip is checked, since the rest names the Windows version
            ' of the machine running the test.
            Assert.StartsWith("Votre version de Windows est: ", w.ToolTip1.GetToolTip(w.Informations_image))
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Next_and_back_move_the_pages_and_the_taskbar_progress()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            ' Next from the welcome page leads to the licence page, index 1.
            w.Suivant_Button.PerformClick()
            Assert.Equal(1, w.TabControl1.SelectedIndex)
            Assert.Equal(10, TaskbarManager.Instance.ProgressValues(w.Handle))
            ' No activated key: Next is locked on the licence page.
            Assert.False(w.Suivant_Button.Enabled)
            ' Back to the first page unlocks Next again and hides Back, which has no page before
            ' it.
            w.precedent_button.PerformClick()
            Assert.Equal(0, w.TabControl1.SelectedIndex)
            Assert.True(w.Suivant_Button.Enabled)
            Assert.False(w.precedent_button.Visible)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Activation_refuses_an_empty_box_and_a_key_not_on_the_list()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            w.Suivant_Button.PerformClick()
            ' Only the first of the five key boxes is filled, and the wizard treats that as an
            ' empty key.
            w.TextBox1.Text = "ABCDE"
            w.Button_activation.PerformClick()
            ' Single proves the empty key was refused with exactly one message.
            Assert.StartsWith("Entrez une clé produit...", MessageBoxes.Seen.Single())
            Assert.False(w.Activation.Enabled)
            For Each box In {w.TextBox2, w.TextBox3, w.TextBox4, w.TextBox5}
                box.Text = "ABCDE"
            Next
            w.Button_activation.PerformClick()
            ' This refusal can come after the click returns, so the test pumps messages for up to
            ' ten seconds until a second message is recorded.
            Assert.True(PumpUntil(Function() MessageBoxes.Seen.Count = 2, 10000))
            Assert.StartsWith("Clé produit invalide...", MessageBoxes.Seen(1))
            Assert.True(w.Button_activation.Visible)
            Assert.False(w.Suivant_Button.Enabled)
            ' A refused key leaves the activation flag off and writes no licence file in the
            ' profile.
            Assert.False(Settings.ZENRETIX_SM_Clé_activation)
            Assert.False(File.Exists(Path.Combine(AppDataBase(), "licence.smla")))
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Total_Care_registration_asks_for_each_field_and_stays_on_a_failed_send()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            ' Index 2 is the Total Care page; setting it skips the licence page, which only an
            ' activated key unlocks.
            w.TabControl1.SelectedIndex = 2
            w.Suivant_Button.PerformClick()
            ' With every field empty, the first field asked for is the family name, and Next stays
            ' on the page.
            Assert.EndsWith("Veuillez entrer votre nom de famille.", MessageBoxes.Seen.Last())
            Assert.Equal(2, w.TabControl1.SelectedIndex)
            w.TextBox_nom.Text = "Martin"
            w.TextBox_prenom.Text = "Claire"
            w.TextBox_mail.Text = "claire.martin@example.org"
            w.ComboBox_version_windows.Text = "Windows 7"
            w.ComboBox_Vousetnous.Text = "Internet"
            w.TextBox_vousnous_plus.Text = "Un forum météo"
            ' smtp.live.com cannot be reached here: the send fails and the wizard stays.
            w.Suivant_Button.PerformClick()
            Assert.StartsWith("Erreur lors de l'envoi: Impossible de finaliser votre inscription.", MessageBoxes.Seen.Last())
            Assert.Equal(2, w.TabControl1.SelectedIndex)
            ' A failed send leaves the profile unregistered.
            Assert.False(Settings.ZENRETIX_Total_Care_Inscription)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Total_Care_skip_asks_once_then_goes_to_the_settings_page()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            w.TabControl1.SelectedIndex = 2
            w.Button_ignorer.Visible = True
            ' The queued No answers the skip question, so the first click keeps the wizard on page
            ' 2.
            MessageBoxes.Answers.Enqueue(DialogResult.No)
            w.Button_ignorer.PerformClick()
            Assert.Equal(2, w.TabControl1.SelectedIndex)
            w.Button_ignorer.PerformClick()
            ' The queue is empty by now; a single recorded message shows that the second click
            ' went on without asking again.
            Assert.Equal(1, MessageBoxes.Seen.Count)
            Assert.Equal(3, w.TabControl1.SelectedIndex)
            Assert.False(w.Button_ignorer.Visible)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Settings_page_keeps_the_old_settings_or_resets_them()
        FreshProfile()
        ' A settings.sms already in the profile counts as old settings, which enables and checks
        ' the import choice.
        File.WriteAllText(Path.Combine(AppDataBase(), "settings.sms"), "<ancien/>")
        ' 60000 differs from the reset value, so the two branches below can be told apart by
        ' Interval_Timer.
        Settings.Interval_Timer = 60000
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            Assert.True(w.oui_check.Enabled And w.oui_check.Checked)
            w.TabControl1.SelectedIndex = 3
            ' Back is made visible so the test can return to page 3 after the first Next.
            w.precedent_button.Visible = True
            w.Suivant_Button.PerformClick()
            Assert.Equal(4, w.TabControl1.SelectedIndex)
            Assert.Equal("Fermer", w.Suivant_Button.Text)
            Assert.Equal(60000, Settings.Interval_Timer)
            w.precedent_button.PerformClick()
            w.non_check.Checked = True
            w.Suivant_Button.PerformClick()
            Assert.Equal(4, w.TabControl1.SelectedIndex)
            ' Resetting gives the default of 900000 ms, fifteen minutes.
            Assert.Equal(900000, Settings.Interval_Timer)
            ' The old file gives way to the program's template (not beside the test host).
            Dim ancien = Path.Combine(AppDataBase(), "settings.sms")
            ' Either the file is gone or its content is no longer the old one; both count as
            ' replaced.
            Assert.False(File.Exists(ancien) AndAlso File.ReadAllText(ancien) = "<ancien/>")
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Fermer_on_the_last_page_shows_the_main_window_and_ends_the_first_start()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            w.TabControl1.SelectedIndex = 3
            ' The first Next reaches the last page, where the button reads Fermer; the second
            ' click closes the wizard.
            w.Suivant_Button.PerformClick()
            w.Suivant_Button.PerformClick()
            Assert.True(Forms.fenetre1.Visible)
            Assert.True(w.IsDisposed)
            ' Closing through Fermer ends the wizard without the leave confirmation that closing
            ' the window asks for.
            Assert.DoesNotContain(MessageBoxes.Seen, Function(m) m.StartsWith("Fermeture de l'assistant"))
            Assert.False(Settings.ZENRETIX_SM_1er_demarrage)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Music_button_turns_the_welcome_music_off_and_on_and_news_opens_the_tour()
        FreshProfile()
        Dim web = StartWeb()
        Try
            Dim w = Ouvrir()
            ' PictureBox has no PerformClick, so the click handler is raised by name; the second
            ' raise switches the setting back.
            Raise(w, "PictureBox_son_Click")
            Assert.False(Settings.ZENRETIX_SM_Assistant_play_music)
            Raise(w, "PictureBox_son_Click")
            Assert.True(Settings.ZENRETIX_SM_Assistant_play_music)
            w.nouveautes.PerformClick()
            Assert.True(Forms.Introduction_Tour.Visible)
        Finally
            web.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Leaving_asks_first_then_shows_Fermeture_and_clears_the_incorrect_stop()
        FreshProfile()
        ' The incorrect-stop flag is set first so the test can show that leaving clears it.
        Settings.ZENRETIX_SM_Arrêt_incorrect = True
        Dim web = StartWeb()
        ' The Fermeture dialog holds the Close call that opens it; this Windows Forms timer ticks
        ' inside the dialog's message loop and presses its OK button.
        Dim fermeture As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler fermeture.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of RalviLio.Fermeture)().Where(Function(x) x.Visible).ToList()
                                           f.OK_Button.PerformClick()
                                       Next
                                   End Sub
        Try
            Dim w = Ouvrir()
            MessageBoxes.Answers.Enqueue(DialogResult.No)
            ' The queued No refuses the leave question, so the wizard stays visible.
            w.Close()
            Assert.True(w.Visible)
            ' The timer starts only now, so the refused first Close never meets a Fermeture
            ' dialog.
            fermeture.Start()
            w.Close()
            Assert.True(w.IsDisposed)
            Assert.False(Forms.Vidéo_introductive.Visible)
            ' Two recorded messages match the two Close calls, each of which asked the question.
            Assert.Equal(2, MessageBoxes.Seen.Count)
            Assert.Equal(DialogResult.OK, Forms.Fermeture.DialogResult)
            Assert.False(Settings.ZENRETIX_SM_Arrêt_incorrect)
        Finally
            fermeture.Dispose()
            web.Stop()
        End Try
    End Sub

End Class
