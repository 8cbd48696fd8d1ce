''' <summary>
''' Guide window that styles itself on load from the saved theme choice and routes its menu items to
''' other forms. The load handler sets the banner image and background colour from a theme name in
''' settings, and shows an internet-problem image when a settings flag is set. Bug reporting checks
''' a registration setting first, and the site link chooses between an in-app browser form and an
''' external process according to another setting.
''' </summary>
Public Class Guide

    Private Sub Guide_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each theme is a separate If on an exact string match, so a name that matches none keeps
        ' the designer's banner and colour. The classic theme swaps only the banner and leaves
        ' BackColor unchanged.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème classique" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann1_2
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann3
            BackColor = Color.FromArgb(169, 192, 210)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann4
            BackColor = Color.WhiteSmoke
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann5
            BackColor = Color.FromArgb(223, 202, 120)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann6
            BackColor = Color.FromArgb(209, 215, 226)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann7
            BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann8
            BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann9
            BackColor = Color.FromArgb(226, 236, 236)
        End If
        ' The Cloud theme reuses the metallic banner Bann7 with the same background colour, so
        ' both themes look identical here.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            MenuStrip1.BackgroundImage = My.Resources.Resources.Bann7
            BackColor = Color.FromArgb(226, 236, 236)
        End If
        ' This only ever makes the image visible; nothing in this form hides it again.
        If My.Settings.ZENRETIX_SM_Connexion_internet_défaillante = True Then
            Image_Problemeinternet.Visible = True
        End If

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ReporterUnBugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReporterUnBugToolStripMenuItem.Click
        ' Unregistered users are asked to join Total Care before they can report a bug; registered
        ' users go straight to Dialog1.
        If My.Settings.ZENRETIX_Total_Care_Inscription = False Then
            Dim reponse As MsgBoxResult
            reponse = MsgBox("Pour pouvoir reporter un bug, vous devez au préalable vous inscrire au programme client ZENRETIX Total Care." & vbNewLine & "L'inscription ne prendra pas plus d'une minute!" & vbNewLine & vbNewLine & "Après votre inscription, ce message n'apparaitrera plus.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information Or MsgBoxStyle.AbortRetryIgnore, "Inscription à ZENRETIX Total Care nécessaire")
            If reponse = MsgBoxResult.Yes Then
                ' The origin string is stored in shared settings before the Total Care form is
                ' shown, so it is already set when that form opens.
                My.Settings.ZENRETIX_Total_Care_Ouverture_depuis = "Guide conséquences et conseils - Report de bug"
                ZENRETIX_Total_Care.Show()
            Else
            End If
        Else
            Dialog1.Show()
        End If
    End Sub

    Private Sub AideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AideToolStripMenuItem.Click
        Aide.Show()
    End Sub

    Private Sub ÀProposDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÀProposDeToolStripMenuItem.Click
        AboutBox_zenretix_sm.Show()
    End Sub

    Private Sub EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Click
        ' The shared default instance is shown first and then relabelled, so its caption and
        ' program name reflect whichever window opened it most recently.
        Commentaires_client.Show()
        Commentaires_client.Text = "Envoyer un commentaire à propos du guide conséquences et conseils"
        Commentaires_client.nomprog.Text = "Guide conséquences et conseils"
    End Sub

    Private Sub VisitezNotreSiteInternetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisitezNotreSiteInternetToolStripMenuItem.Click
        ' When the setting is on, the site opens in the Navigateur form; otherwise the address is
        ' started as a process with the Open verb and no window.
        If My.Settings.ZENRETIX_SM_Utilisation_de_SmartNavigator = True Then
            Navigateur.Show()
        Else
            Dim zenretix_web As New System.Diagnostics.Process()
            zenretix_web.StartInfo.FileName = "http://www.weatherguide.example/"
            zenretix_web.StartInfo.Verb = "Open"
            zenretix_web.StartInfo.CreateNoWindow = True
            zenretix_web.Start()
        End If
    End Sub

End Class
