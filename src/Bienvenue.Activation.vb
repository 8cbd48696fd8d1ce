Imports System.Threading
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Net.Mail
Imports System.ComponentModel
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Net
Imports Microsoft.VisualBasic.FileIO
Imports System.Net.Sockets
Imports Microsoft.VisualBasic


Partial Public Class Bienvenue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the registration outcome for this run. When the Next handler builds the closing
    ''' report, it reads "1" as an update and "2" as a skipped update. Any other value, including
    ''' the initial Nothing, counts as a full registration.
    ''' </summary>
    Dim actualisation_inscription_ZENRETIX_Total_Care As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Moves back one page and restores the progress value that the Next handler sets when that
    ''' page is reached. Pages 0 to 3 give 0, 10, 45 and 80 out of 100. Clicking from page 0 does
    ''' nothing.
    ''' </summary>
    Private Sub precedent_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles precedent_button.Click
        If TabControl1.SelectedIndex = 1 Then
            ProgressBar1.Value = 0
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            TabControl1.SelectedIndex = 0
            ' The Next handler disables Next on page 1 while no key is activated, so it is enabled
            ' again here.
            Suivant_Button.Enabled = True
            precedent_button.Visible = False
        ElseIf TabControl1.SelectedIndex = 2 Then
            TabControl1.SelectedIndex = 1
            ProgressBar1.Value = 10
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            ' The ignore button belongs to page 2. It is hidden when going back to page 1 and
            ' shown again when returning to page 2 from page 3.
            Button_ignorer.Visible = False
        ElseIf TabControl1.SelectedIndex = 3 Then
            TabControl1.SelectedIndex = 2
            ProgressBar1.Value = 45
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If
            Button_ignorer.Visible = True
        ElseIf TabControl1.SelectedIndex = 4 Then
            ' The Next handler sets verif to "1" only when it reaches page 4, so leaving page 4
            ' resets it.
            verif = "0"

            ProgressBar1.Value = 80
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            ' The Next handler closes the wizard whenever this button reads "Fermer". The label
            ' must be restored here, or the next click on page 3 would close the wizard.
            Suivant_Button.Text = "Suivant >"
            TabControl1.SelectedIndex = 3

        End If
    End Sub

    ''' <summary>
    ''' Each of the five key boxes must be non-empty. The first empty box shows the warning and
    ''' stops the handler. The download and the key check run later in Activation_Tick, which this
    ''' handler starts through the Activation timer.
    ''' </summary>
    Private Sub Button_activation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_activation.Click

        If TextBox1.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." & vbNewLine & vbNewLine & _
                   "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.editeur-meteo.example/licence.", _
                   MsgBoxStyle.Exclamation, "Entrez une clé produit...")

            Exit Sub

        ElseIf TextBox2.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." & vbNewLine & vbNewLine & _
                   "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.editeur-meteo.example/licence.", _
                   MsgBoxStyle.Exclamation, "Entrez une clé produit...")

            Exit Sub
        ElseIf TextBox3.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." & vbNewLine & vbNewLine & _
                   "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.editeur-meteo.example/licence.", _
                   MsgBoxStyle.Exclamation, "Entrez une clé produit...")

            Exit Sub
        ElseIf TextBox4.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." & vbNewLine & vbNewLine & _
                   "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.editeur-meteo.example/licence.", _
                   MsgBoxStyle.Exclamation, "Entrez une clé produit...")

            Exit Sub
        ElseIf TextBox5.Text = "" Then
            MsgBox("Veuillez entrer une clé produit avant de cliquer sur Activation." & vbNewLine & vbNewLine & _
                   "Si vous n'avez pas de clé produit afin d'activer ZENRETIX Surveillance météorologique, nous vous invitons à vous en procurer une sur www.editeur-meteo.example/licence.", _
                   MsgBoxStyle.Exclamation, "Entrez une clé produit...")

            Exit Sub
        End If

        If TaskbarManager.IsPlatformSupported Then
            ' Indeterminate mode replaces any taskbar value while the check runs. Both outcomes in
            ' Activation_Tick set a value again, but only when the taskbar API is supported.
            TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.Indeterminate, Me.Handle)
        End If

        'DEBUT VERIFICATION EN LIGNE DES utilisateurs

        Activation.Enabled = True

        ' Locking the boxes keeps the key unchanged between the click and the check. The
        ' invalid-key branch of Activation_Tick unlocks them.
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        ' The parts are joined with no separator. For example, "AAAAA" through "EEEEE" give the
        ' 25-character key "AAAAABBBBBCCCCCDDDDDEEEEE", which is then looked up in the downloaded
        ' list.
        licence_final.Text = TextBox1.Text & TextBox2.Text & TextBox3.Text & TextBox4.Text & TextBox5.Text

        ' Hiding the button stops a second click while the timer is pending. Only the invalid-key
        ' branch shows it again.
        Button_activation.Visible = False
        PictureBox_activation.Visible = True
        message_activation.Visible = True

    End Sub

    ''' <summary>
    ''' The timer is stopped first, so each click runs this check only once. Doing the work from a
    ''' tick lets Button_activation_Click return first, so the progress picture can be drawn before
    ''' the UI thread waits on the network.
    ''' </summary>
    Private Sub Activation_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Activation.Tick


        Activation.Stop()
        Activation.Enabled = False
        Dim request As System.Net.HttpWebRequest
        Dim response As System.Net.HttpWebResponse = Nothing
        Dim reader As System.IO.StreamReader = Nothing
        Dim lexique As String

        ' Création de la requete
        Try
            ' The whole list of accepted keys is fetched as one text file into RichTextBox1.
            ' GetResponse blocks the UI thread until the server answers or the request fails.
            request = DirectCast(System.Net.WebRequest.Create("http://www.editeur-meteo.example/licences/cles-produits-6x.txt"), System.Net.HttpWebRequest)

            ' Reponse    
            response = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)

            '  un objet stream
            reader = New System.IO.StreamReader(response.GetResponseStream())

            '  Recuperer et envoyer le contenu a la RichTextBox1
            RichTextBox1.Text = reader.ReadToEnd()

        Catch ex As Exception
            ' A failed download only records the connection problem. RichTextBox1 keeps the text
            ' it already held, and the key is checked against that text.
            My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True
        Finally
            ' Each object is closed only if it was created, so a failure before the response or
            ' the reader exists does not throw here.
            If Not (response Is Nothing) Then response.Close()
            If Not (reader Is Nothing) Then reader.Close()
        End Try

        'FIN VERIFICATION EN LIGNE DES utilisateurs

        lexique = RichTextBox1.Text

        ' Entries may be separated by any mix of line breaks, spaces and tabs. RemoveEmptyEntries
        ' drops the gaps, so "K1", CR, LF, "K2", a space and "K3" give three entries. Empty text
        ' gives an empty array.
        Dim clesValides As String() = lexique.Split(New Char() {ControlChars.Cr, ControlChars.Lf, " "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)

        ' A key is accepted only if it equals one whole entry, character for character. An empty
        ' key is refused before the search.
        If licence_final.Text <> "" AndAlso Array.IndexOf(clesValides, licence_final.Text) >= 0 Then

            Button_activation.Enabled = False
            If TaskbarManager.IsPlatformSupported Then
                ' The value 35 goes to ProgressBar1 and to the taskbar only when the taskbar API
                ' is supported. Otherwise the bar keeps its current value.
                ProgressBar1.Value = 35
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            PictureBox_activation.Visible = False
            message_activation.Visible = False
            GroupBox1.Visible = False
            final_verification.Visible = True
            Label_licenceOK_explications.Visible = True
            Label_activationOK.Visible = True

            ' Next is enabled again because the Next handler disables it on page 1 while the
            ' activation flag is False. The same flag, set just below, makes page 0 show the key
            ' as already activated.
            Suivant_Button.Enabled = True
            My.Settings.ZENRETIX_SM_Clé_activation = True
            My.Settings.ZENRETIX_SM_Activation_obligatoire = False
            My.Settings.ZENRETIX_SM_Clé_produit_fausse = False

            My.Settings.Save()

            ' The full key and its five parts are stored separately. The closing report uses the
            ' full key, and all six values go into the licence file below.
            My.Settings.ZENRETIX_SM_Licence_utilisation = licence_final.Text
            My.Settings.ZENRETIX_SM_Licence_Q1 = TextBox1.Text
            My.Settings.ZENRETIX_SM_Licence_Q2 = TextBox2.Text
            My.Settings.ZENRETIX_SM_Licence_Q3 = TextBox3.Text
            My.Settings.ZENRETIX_SM_Licence_Q4 = TextBox4.Text
            My.Settings.ZENRETIX_SM_Licence_Q5 = TextBox5.Text
            My.Settings.Save()
            My.Settings.ZENRETIX_SM_Clé_activation = True
            My.Settings.Save()

            ' This text is copied as is into the "Activation clé produit" line of the closing
            ' report. It is held in memory until the Save made when the wizard closes.
            My.Settings.ZENRETIX_SM_Activation_effectuée_installation = "Activée lors de l'installation en cours"

            'CLE ENTREPRISE

            If My.Settings.ZENRETIX_SM_Licence_utilisation = "JSM6FORTESTINGPURPOSEONLY" Then
                ' One fixed key value also marks the install as an enterprise key. The closing
                ' report sends this flag in its "Clé entreprise" line. For any other key the flag
                ' keeps its previous value.
                My.Settings.ZENRETIX_SM_Clé_entreprise = "Oui"
                My.Settings.Save()
            End If

            'DEBUT DE LA SAUVERGARDE DES INFORMATIONS DU LICENCECHECKER

            Dim appDataRepertoire = GetAppData()

                'Création du sous dossier
                System.IO.Directory.CreateDirectory(appDataRepertoire)

                'Création du fichier
                Dim fichierFullPath As String = appDataRepertoire & "\licence.smla"

                ' #####Création de variables pour le fichier license.smla
                Dim info As String = fichierFullPath
                ' StreamWriter creates or overwrites licence.smla in the folder returned by
                ' GetAppData, which CreateDirectory has just made sure exists. The file has seven
                ' lines: the activation flag written as "True", the full key, then parts one to
                ' five.
                Dim fichier As StreamWriter = New StreamWriter(info)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Clé_activation)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_utilisation)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q1)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q2)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q3)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q4)
                fichier.WriteLine(My.Settings.ZENRETIX_SM_Licence_Q5)
                fichier.Close()
            'FIN DE LA SAUVERGARDE DES INFORMATIONS DU LICENCECHECKER

            'DEBUT INFOS MAIL

            Dim mess As New MailMessage

            With mess

                Try
                    Dim dt As DateTime = Now
                    Dim temp As String = Nothing
                    ' The "o" round-trip format, with fractional seconds and time zone, serves as
                    ' a temporary user ID, as in the Next handler's registration mail.
                    temp = dt.ToString("o")
                    .Subject = "Inscription clé produit"
                    .From = New System.Net.Mail.MailAddress("controle_cleproduit@editeur-meteo.example")
                    .Body = "INFORMATIONS CONCERNANT L'INSCRIPTION CLE PRODUIT:" & vbNewLine & vbNewLine & "ID utilisateur temporaire: " & temp & vbNewLine & "Clé produit: " & My.Settings.ZENRETIX_SM_Licence_utilisation & vbNewLine & "Adresse IP: " & SourceIP

                    With .To
                        .Add(New MailAddress("assistance@editeur-meteo.example", "Inscription clé produit"))
                    End With

                    Dim Mailer2 As New SmtpClient("smtp.live.com", 587)
                    Mailer2.EnableSsl = True
                    Mailer2.Credentials = New System.Net.NetworkCredential("expediteur@editeur-meteo.example", "MOT_DE_PASSE")

                    .To.Clear()
                    .Attachments.Clear()

                Catch ex As Exception

                    .To.Clear()
                    .Attachments.Clear()

                    ' An exception while filling the message only restores the arrow cursor. The
                    ' activation has already been saved and is kept.
                    Me.Cursor = System.Windows.Forms.Cursors.Arrow

                End Try

                'FIN ENVOIE MAIL info

                Suivant_Button.Focus()

            End With

            'FIN INFOS MAIL

            Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Else

            ' This branch runs when the key is not in the list, including when no list could be
            ' read. Progress goes back to 10, the page 1 value, and again only when the taskbar
            ' API is supported.
            If TaskbarManager.IsPlatformSupported Then
                ProgressBar1.Value = 10
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            MsgBox("Oups, la clé produit que vous venez de rentrer est invalide." & vbNewLine & vbNewLine & _
                   "Avant de procéder de nouveau à l'activation, pensez à:" & vbNewLine & _
                   "- Vérifiez et, si nécessaire, corriger les éventuelles erreurs qui auraient pu se glisser lors de la recopie de la clé de licence." & vbNewLine & _
                   "- Vérifiez que vous êtes bien connecté à internet. Si oui, veuillez renouvellez l'opération d'activation." & vbNewLine & vbNewLine & _
                   "Il se peut également que nos serveurs soient temporairement hors-service. Dans ce cas, veuillez réessayez ultérieurement." & vbNewLine & vbNewLine & _
                   "Malgré ces précautions, si le problème lié à l'activation persiste, vous êtes peut-être victime d'un pirate et d'une clé contrefaite. Afin d'activer correctement " & _
                   "ZENRETIX Surveillance météorologique, nous vous invitons à vous procurer une clé authentique sur www.editeur-meteo.example/licence.", MsgBoxStyle.Exclamation, "Clé produit invalide...")

            ' The input state set by Button_activation_Click is reversed, so the user can correct
            ' the key and try again.
            Button_activation.Visible = True
            Button_activation.Enabled = True
            PictureBox_activation.Visible = False
            message_activation.Visible = False

            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            TextBox5.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The page is opened through the shell, so Windows passes it to the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim PAGE As New Process
        PAGE.StartInfo.FileName = "http://www.editeur-meteo.example/licence"
        PAGE.StartInfo.Verb = "Open"
        PAGE.StartInfo.CreateNoWindow = True
        PAGE.Start()


    End Sub

    ''' <summary>
    ''' The first click asks for confirmation, with wording that depends on whether a registration
    ''' already exists. Answering No sets the warning flag and stays on the page. Once that flag is
    ''' True, from here or from a failed send in the Next handler, any click goes straight to page 3
    ''' without asking.
    ''' </summary>
    Private Sub Button_ignorer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ignorer.Click
        Dim result2 As MsgBoxResult
        Dim result3 As MsgBoxResult

        If My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = False Then

            If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
                result2 = MsgBox("Cette inscription vous permettra une assistance client personnalisé, l'envoi de rapport de bug, d'avis de phénomènes dangeureux et bien plus..." & vbNewLine & vbNewLine & _
                                 "Souhaitez-vous réellement ignorer votre inscription au programme ZENRETIX Total Care?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                 "Inscription au programme ZENRETIX Total Care")

                If result2 = MsgBoxResult.No Then

                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                    Exit Sub

                Else
                    ' Going to page 3 directly skips the Next handler's page 2 block, so no
                    ' registration is sent. Progress takes the page 3 value of 80.
                    TabControl1.SelectedIndex = 3

                    ProgressBar1.Value = 80
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
                    End If

                    ' Erreur is cleared so that an earlier failed validation cannot keep the Next
                    ' handler on page 2 if the user comes back to it.
                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                    Button_ignorer.Visible = False

                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True

                End If
            Else

                result3 = MsgBox("La réactualisation de votre inscription à ZENRETIX Total Care nous permettra d'adapter notre suivi client et notre assistance en fonction de l'évolution de l'utilisation que vous faites de notre application." & vbNewLine & vbNewLine & _
                                 "Souhaitez-vous réellement ignorer la réactualisation de votre inscription au programme ZENRETIX Total Care?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                "Mise à jour d'inscription au programme ZENRETIX Total Care")

                If result3 = MsgBoxResult.No Then

                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                    Exit Sub

                Else
                    TabControl1.SelectedIndex = 3

                    ProgressBar1.Value = 80
                    If TaskbarManager.IsPlatformSupported Then
                        TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
                    End If

                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
                    Button_ignorer.Visible = False

                    My.Settings.ZENRETIX_SM_Assistant_Inscription_Avertissement = True
                    ' Only a confirmed skip of an update stores "2". The patch report then shows
                    ' the update as skipped, while the full-install report treats "2" as a full
                    ' registration. The path that skips the question leaves the value unchanged.
                    actualisation_inscription_ZENRETIX_Total_Care = "2"

                End If


            End If

        Else
            TabControl1.SelectedIndex = 3

            ProgressBar1.Value = 80
            If TaskbarManager.IsPlatformSupported Then
                TaskbarManager.Instance.SetProgressValue(ProgressBar1.Value, 100, Me.Handle)
            End If

            My.Settings.ZENRETIX_SM_Assistant_Inscription_Erreur = False
            Button_ignorer.Visible = False

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Any edit to the registration form marks it as modified. These handlers only ever set True.
    ''' When the Next handler pre-fills the fields on entering page 2, it changes their values and
    ''' can set the flag too.
    ''' </summary>
    Private Sub TextBox_nom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_nom.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_prenom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_prenom.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_mail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mail.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub
    Private Sub ComboBox_version_windows_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_version_windows.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    ''' <summary>
    ''' Changing the choice in a radio group raises CheckedChanged on both the cleared button and
    ''' the newly checked one, so one choice runs two of these handlers. Both set the same flag.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub


    Private Sub ComboBox_Vousetnous_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Vousetnous.SelectedIndexChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    Private Sub TextBox_vousnous_plus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_vousnous_plus.TextChanged
        My.Settings.ZENRETIX_SM_Assistant_Inscription_TotalCare_Modification = True
    End Sub

    ''' <summary>
    ''' Toggles the welcome sound. The setting records whether it is playing, and the picture shows
    ''' that state. Background mode returns at once, and the Next handler's closing path also calls
    ''' Audio.Stop.
    ''' </summary>
    Private Sub PictureBox_son_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_son.Click
        If My.Settings.ZENRETIX_SM_Assistant_play_music = False Then
            My.Computer.Audio.Play(My.Resources.Welcome, AudioPlayMode.Background)
            PictureBox_son.Image = My.Resources.son_OK
            My.Settings.ZENRETIX_SM_Assistant_play_music = True
        Else
            My.Computer.Audio.Stop()
            PictureBox_son.Image = My.Resources.son_NON
            My.Settings.ZENRETIX_SM_Assistant_play_music = False
        End If

    End Sub

    Private Sub nouveautes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nouveautes.Click
        Introduction_Tour.Show()
    End Sub

    ''' <summary>
    ''' Each box passes focus to the next once it holds exactly five characters, and the fifth box
    ''' passes it to the activation button. Typing a sixth character does not move focus, and
    ''' deleting back to five moves it again.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        If Len(TextBox1.Text) = 5 Then
            TextBox2.Focus()
        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        If Len(TextBox2.Text) = 5 Then
            TextBox3.Focus()
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

        If Len(TextBox3.Text) = 5 Then
            TextBox4.Focus()
        End If

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

        If Len(TextBox4.Text) = 5 Then
            TextBox5.Focus()
        End If

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

        If Len(TextBox5.Text) = 5 Then
            Button_activation.Focus()
        End If
    End Sub

End Class
