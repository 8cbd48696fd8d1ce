Public NotInheritable Class AboutBox_zenretix_sm

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Définir le titre de la boîte de dialogue, qui peut être modifié dans les propriétés du projet
        '
        ' Dialog box title can be changed in the project properties
        '
        ' Le titre de la fenêtre A propos de...
        Dim ApplicationTitle As String
        ' An empty title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("À propos de {0}", ApplicationTitle)
        ' Initialiser tout le texte affiché dans un tableau A propos de...
        ' REMARQUE : les informations concernant l'assembly du programme sont récupérées à partir de l'onglet Application des propriétés du projet
        '
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
        ' Exact match on the saved theme name. An empty or unlisted name keeps the designer colour
        ' GradientInactiveCaption. The names all differ, so at most one branch applies.
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux (Version 4)" Then
            Me.BackColor = Color.FromArgb(169, 192, 210)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème pluvieux (Version 4)" Then
            Me.BackColor = Color.WhiteSmoke
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème coucher de soleil (Version 4.5)" Then
            Me.BackColor = Color.FromArgb(223, 202, 120)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orage d'été (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(209, 215, 226)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème métallique (Version 4.7)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème ciel bleu" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème Cloud (Version 6)" Then
            Me.BackColor = Color.FromArgb(226, 236, 236)
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Escape also lands here, because OKButton is the form's CancelButton.
        Me.Close()
    End Sub

    Private Sub Button_commentaire_Click(sender As System.Object, e As System.EventArgs) Handles Button_commentaire.Click
        ' Show is modeless and uses the default form instance, so repeated clicks reuse one
        ' window.
        Commentaires_client.Show()
    End Sub

    ''' <summary>
    ''' Button_plus is hidden by default in the designer.
    ''' </summary>
    Private Sub Button_plus_Click(sender As System.Object, e As System.EventArgs) Handles Button_plus.Click
        informations.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Index 5 is the sixth tab. It is set before Show so the window opens on that tab.
        informations.TabControl1.SelectedIndex = 5
        informations.Text = "En savoir plus sur les copyrights de l'application"
        informations.Icon = My.Resources.copyrights
        informations.Show()
    End Sub
End Class
