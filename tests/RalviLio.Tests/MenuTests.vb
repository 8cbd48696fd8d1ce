Imports System.Reflection

''' <summary>
''' fenetre1's main menu, toolbar, links and help icons. The window is reached as the loader
''' leaves it for a user who is past the first start and has no key.
''' </summary>
Public Class MenuTests

    ''' <summary>
    ''' Unlike the maps tests' MainWindow, this helper does not show the window. Only the test that
    ''' needs Load calls Show; the others click menu items on the unshown form.
    ''' </summary>
    Private Shared Function Fenetre() As RalviLio.fenetre1
        FreshProfile()
        MessageBoxes.Start()
        Settings.ZENRETIX_SM_1er_demarrage = False
        Return Forms.fenetre1
    End Function

    ''' <summary>Raises a control's own event (a link clicked, a mouse hover) as Windows does.</summary>
    Private Shared Sub Survenir(c As Control, méthode As String, e As EventArgs)
        ' Looks up a non-public instance method by name whose single parameter has exactly e's
        ' runtime type, then calls it. For example, OnLinkClicked takes
        ' LinkLabelLinkClickedEventArgs. If no method matches, GetMethod returns Nothing and
        ' Invoke throws.
        c.GetType().GetMethod(méthode, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Shared Function Ouverte(nom As String) As Boolean
        ' Forms are matched by their type's short name, and only visible ones count. A form that
        ' is closed or hidden makes this return False.
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = nom AndAlso f.Visible)
    End Function

    ''' <summary>
    ''' Stands in for the programs that the menu names (found through PATH, as Mono looks for them):
    ''' each writes its name and arguments to the journal.
    ''' </summary>
    Friend Shared Function Programmes(journal As String, ParamArray noms As String()) As String
        ' A fresh random folder under the temp path holds the scripts, so names from different
        ' calls never collide.
        Dim dossier = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each nom In noms
            File.WriteAllText(Path.Combine(dossier, nom), "#!/bin/sh" & vbLf & "echo ""${0##*/} $*"" >> '" & journal & "'" & vbLf)
            ' chmod is waited for, so each script can run before PATH points at it.
            Process.Start(New ProcessStartInfo("chmod", "+x '" & Path.Combine(dossier, nom) & "'") With {.UseShellExecute = False}).WaitForExit()
        Next
        Dim avant = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first in PATH, so these scripts are found before any program of the same
        ' name. The old PATH is returned for the caller to put back in Finally.
        Environment.SetEnvironmentVariable("PATH", dossier & ":" & avant)
        Return avant
    End Function

    <Fact>
    Public Sub Word_and_mail_items_start_their_program_with_the_template_or_the_alert()
        Dim f = Fenetre()
        ' The alert text becomes the mail body, percent-encoded in the expected mailto address.
        f.dernier_avis_alerte.Text = "Vigilance ORANGE orages"
        Dim journal = Path.GetTempFileName()
        Dim mail = "mailto:?subject=Alerte%20m%C3%A9t%C3%A9orologique&body=Vigilance%20ORANGE%20orages"
        ' La messagerie par défaut reçoit le lien mailto lui-même: son substitut porte ce nom.
        Dim avant = Programmes(journal, "winword.exe", "wordpad.exe", "swriter.exe", "outlook.exe", "wlmail.exe", "msnmsgr.exe", "skype.exe", mail)
        ' The template path is StartupPath joined with a backslash, matching how the menu builds
        ' it.
        Dim modèle = Application.StartupPath & "\Outils\Rapport_type.docx"
        Dim attendu As New Dictionary(Of ToolStripItem, String) From {
            {f.AvecDocumentTypeToolStripMenuItem1, "winword.exe " & modèle}, {f.DepuisOfficeWordToolStripMenuItem, "winword.exe " & modèle},
            {f.AvecDocumentTypeToolStripMenuItem, "wordpad.exe " & modèle}, {f.AvecDocumentTypeToolStripMenuItem2, "swriter.exe " & modèle},
            {f.DepuisLaMessagerieParDéfautToolStripMenuItem1, mail}, {f.DepuisOfficeOutlookToolStripMenuItem, "outlook.exe /c ipm.note /m " & mail},
            {f.DepuisWindowsLiveMailToolStripMenuItem1, "wlmail.exe /mailurl:" & mail}, {f.DepuisSkypeToolStripMenuItem, "skype.exe"},
            {f.DepuisWindowsLiveMessengerToolStripMenuItem, "msnmsgr.exe"}}
        Try
            For Each item In attendu
                ' The journal is emptied for each item, so the line read back belongs to that
                ' click alone.
                File.WriteAllText(journal, "")
                item.Key.PerformClick()
                ' The script runs apart from the test, so the journal is polled until it has a
                ' line. The item's name is the failure message.
                Assert.True(PumpUntil(Function() File.ReadAllText(journal).Trim() <> "", 5000), item.Key.Name)
                Assert.Equal(item.Value, File.ReadAllText(journal).Trim())
            Next
        Finally
            ' PATH is put back even if an item fails, so later tests find the real programs again.
            Environment.SetEnvironmentVariable("PATH", avant)
            FreshProfile()
        End Try
    End Sub

    <Fact>
    Public Sub Web_items_go_to_SmartNavigator_or_to_the_system_which_has_no_opener_here()
        Dim f = Fenetre()
        Dim web = {f.ParlerDeNousSurFacebookToolStripMenuItem, f.DepuisOfficeWebAppsToolStripMenuItem, f.DepuisHotmailInternetToolStripMenuItem, f.VisiterNotreSiteWebToolStripMenuItem, f.FaitesUnDonToolStripMenuItem}
        Try
            For Each item In web
                ' In WinForms, PerformClick raises Click only for an item that is enabled and
                ' available, so each item is made visible first.
                item.Visible = True
                item.PerformClick()
                Assert.True(Ouverte("Navigateur"), item.Name)
                ' Closing after each item means the next assertion sees a newly opened Navigateur.
                Forms.Navigateur.Close()
            Next
            ' The first link's click is raised through the label's own OnLinkClicked, as a real
            ' click would.
            Survenir(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
            Assert.True(Ouverte("Navigateur"))
            ' Sans SmartNavigator, l'adresse ou le fichier va au système, qui n'a ici rien pour l'ouvrir.
            Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = False
            For Each item In {f.ParlerDeNousSurFacebookToolStripMenuItem, f.ImprimerLesLégendesToolStripMenuItem}
                ' Assert.Throws needs the Win32Exception to leave PerformClick, so the click
                ' handler lets it through.
                Assert.Throws(Of ComponentModel.Win32Exception)(Sub() item.PerformClick())
            Next
        Finally
            FreshProfile()
        End Try
    End Sub

    <Fact>
    Public Sub Each_tool_item_opens_its_form()
        Dim f = Fenetre()
        Dim items As New Dictionary(Of ToolStripItem, String) From {
            {f.RechercherUneCarteRoutièreToolStripMenuItem, "Cartes"}, {f.ToolStripButton_ZENRETIX_maps, "Cartes"},
            {f.ZENRETIXSmartNavigatorToolStripMenuItem, "Navigateur"}, {f.ZENRETIXStormCalcToolStripMenuItem, "calculs_orageux"},
            {f.GuideConséquencesEtConseilsToolStripMenuItem, "Guide"}, {f.AideToolStripMenuItem1, "Aide"},
            {f.OptionsAvancéesToolStripMenuItem1, "Options"}, {f.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1, "ZENRETIX_Total_Care"},
            {f.EnvoyerVotreAvisSurLapplicationToolStripMenuItem, "Commentaires_client"}, {f.ÀProposDeCeLogicielToolStripMenuItem, "AboutBox_zenretix_sm"},
            {f.ToolStripMenuItem4, "informations"}, {f.IntroductionTourToolStripMenuItem, "Introduction_Tour"},
            {f.LicenceProduitToolStripMenuItem, "Licence"}, {f.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem, "Orage_mail"}}
        ' Registration is turned on before any click, because the items in the table open the
        ' forms listed for a registered user.
        Settings.ZENRETIX_Total_Care_Inscription = True
        Try
            For Each item In items
                item.Key.Visible = True
                item.Key.PerformClick()
                ' On failure the message names both the item and the form it should have opened.
                Assert.True(Ouverte(item.Value), item.Key.Name & " → " & item.Value)
                ' The form is closed after each item, so the next item that opens the same form
                ' (the two Cartes entries) must open it again.
                Application.OpenForms.Cast(Of Form)().First(Function(o) o.GetType().Name = item.Value).Close()
            Next
            ' Les icônes d'aide des cartes ouvrent l'aide au survol.
            Survenir(f.Aide7, "OnMouseHover", EventArgs.Empty)
            Assert.True(Ouverte("Aide"))
            ' Apparence et personnalisation: Options sur sa page Personnalisation.
            f.PersonnalisationToolStripMenuItem.PerformClick()
            ' The Options instance from Forms is read, so this checks the page that the menu item
            ' selected on it.
            Assert.Equal("Personnalisation", Forms.Options.TabControl1.SelectedTab.Text)
        Finally
            FreshProfile()
        End Try
    End Sub

    <Fact>
    Public Sub Total_Care_sends_an_unregistered_user_to_registration_before_a_bug_report()
        Dim f = Fenetre()
        Try
            ' Yes answers the prompt shown to an unregistered user, which leads to registration
            ' rather than the bug report.
            MessageBoxes.Answers.Enqueue(DialogResult.Yes)
            f.ReporterUnBugToolStripMenuItem.PerformClick()
            Assert.True(Ouverte("ZENRETIX_Total_Care"))
            ' Dialog1 stays closed because an unregistered user never reaches the bug report.
            Assert.False(Ouverte("Dialog1"))
            ' Ouverture_depuis records which menu sent the user to registration.
            Assert.Equal("ZENRETIX Surveillance météorologique - Report de bug", Settings.ZENRETIX_Total_Care_Ouverture_depuis)
            Forms.ZENRETIX_Total_Care.Close()
            ' Inscrit, le même menu ouvre le report de bug; la désinscription efface l'inscription.
            Settings.ZENRETIX_Total_Care_Inscription = True
            Settings.ZENRETIX_Total_Care_Enregistrement_mail = "lea@exemple.example"
            ' With the flag and an address set, the same item opens Dialog1 straight away.
            f.ReporterUnBugToolStripMenuItem.PerformClick()
            Assert.True(Ouverte("Dialog1"))
            f.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.PerformClick()
            Assert.False(Settings.ZENRETIX_Total_Care_Inscription)
            Assert.Equal("", Settings.ZENRETIX_Total_Care_Enregistrement_mail)
            Assert.Equal("S'inscrire à ZENRETIX Total Care...", f.LinkLabel2.Text)
            ' Unregistering clears both settings, resets the link's text and disables its own menu
            ' item.
            Assert.False(f.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Enabled)
            MessageBoxes.Answers.Enqueue(DialogResult.No)
            f.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.PerformClick()
            ' Two messages in all: the first Yes prompt and this No prompt. The registered click
            ' showed none.
            Assert.Equal(2, MessageBoxes.Seen.Count)
            ' Answering No opens neither the report form nor registration.
            Assert.False(Ouverte("Orage_mail") OrElse Ouverte("ZENRETIX_Total_Care"))
        Finally
            FreshProfile()
        End Try
    End Sub

    <Fact>
    Public Sub Toolbar_and_info_bubble_items_are_kept_for_the_next_start_and_home_item_goes_home()
        Dim f = Fenetre()
        ' The server is started because this test shows the window.
        Dim web = StartWeb()
        Try
            f.Show()
            f.BarreDoutilsToolStripMenuItem1.PerformClick()
            Assert.False(f.ToolStrip1.Visible)
            f.BarreDoutilsToolStripMenuItem1.PerformClick()
            Assert.True(f.ToolStrip1.Visible)
            ' Hidden toolbar and info-bubbles turned off are kept for the next start.
            f.BarreDoutilsToolStripMenuItem1.PerformClick()
            f.InformationsDaffichageTemporaireToolStripMenuItem.PerformClick()
            Assert.False(Settings.ZENRETIX_SM_Autorisation_affichage_infosbulles)
            f.Dispose()
            ' After Dispose, Forms gives a new fenetre1, and its Load must restore the hidden
            ' toolbar and the unchecked items.
            f = Forms.fenetre1
            f.Show()
            Assert.False(f.ToolStrip1.Visible OrElse f.BarreDoutilsToolStripMenuItem1.Checked OrElse f.InformationsDaffichageTemporaireToolStripMenuItem.Checked)
            f.TC_Home.SelectedIndex = 1
            ' The home item goes back to the first home tab from any other one.
            f.AccueilZENRETIXToolStripMenuItem.PerformClick()
            Assert.Equal(0, f.TC_Home.SelectedIndex)
        Finally
            web.Stop()
            FreshProfile()
        End Try
    End Sub

    <Fact>
    Public Sub Report_items_open_ReportReader_on_their_tab()
        Dim f = Fenetre()
        Try
            For Each item In {f.LireUnRapportMétéorologiqueToolStripMenuItem, f.ToolStripButton8, f.EditeurDeRapportALPHAToolStripMenuItem, f.CréerUnRapportDeChasseToolStripMenuItem}
                item.PerformClick()
                Assert.True(Ouverte("ZENRETIX_ReportReader"), item.Name)
                ' Only the report-creation item opens ReportReader on its second tab (index 1);
                ' the other three open it on the first.
                Assert.Equal(If(item Is f.CréerUnRapportDeChasseToolStripMenuItem, 1, 0), Forms.ZENRETIX_ReportReader.TabControl2.SelectedIndex)
            Next
        Finally
            FreshProfile()
        End Try
    End Sub

End Class
