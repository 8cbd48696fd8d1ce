Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'Choix_carte2
        '
        Me.Choix_carte2.Items.AddRange(New Object() {"Bulletin de vigilance", "Prévision générale de phénomènes atmosphériques dangereux", "Prévision des orages", "Prévision du risque de tornade et de grêle", "Modéle GFS-Init - Température", "Modéle GFS-Init - Pression réduite en mer", "Modéle GFS-Init - Vent moyen", "Modéle GFS-Init - Rafales", "Modéle GFS-Init - Cisaillements", "Modéle GFS-Init - Précipitations 3h", "Modéle Thompson - Instabilité", "Modéle Mucarpe & Muli - Instabilité", "Localisation des foyers orageux en France", "Animation de localisation des foyers orageux en Europe", "Image fixe des impacts de foudre en France", "Image fixe des densités d'impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en France", "Animation CONTROLEE des impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en Europe", "Animation CONTROLEE des impacts de foudre en Europe", "Image satellite visible fixe de la France", "Image satellite infrarouge fixe de la France", "Image satellite visible fixe de l'Europe", "Image satellite infrarouge fixe de l'Europe", "Image satellite infrarouge HD fixe de l'Europe", "Animation satellite visible de la France", "Animation satellite infrarouge de la France", "Animation satellite visible de l'Europe", "Animation satellite infrarouge de l'Europe"})
        Me.Choix_carte2.Location = New System.Drawing.Point(780, 7)
        Me.Choix_carte2.Name = "Choix_carte2"
        Me.Choix_carte2.Size = New System.Drawing.Size(250, 21)
        Me.Choix_carte2.TabIndex = 155
        Me.Choix_carte2.TabStop = False
        Me.Click_texte.SetToolTip(Me.Choix_carte2, "Choisissez une autre ville et afficher sa météo.")
        '
        'Choix_carte1
        '
        Me.Choix_carte1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Choix_carte1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Choix_carte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choix_carte1.FormattingEnabled = True
        Me.Choix_carte1.Items.AddRange(New Object() {"Bulletin de vigilance", "Prévision générale de phénomènes atmosphériques dangereux", "Prévision des orages", "Prévision du risque de tornade et de grêle", "Modéle GFS-Init - Température", "Modéle GFS-Init - Pression réduite en mer", "Modéle GFS-Init - Vent moyen", "Modéle GFS-Init - Rafales", "Modéle GFS-Init - Cisaillements", "Modéle GFS-Init - Précipitations 3h", "Modéle Thompson - Instabilité", "Modéle Mucarpe & Muli - Instabilité", "Localisation des foyers orageux en France", "Animation de localisation des foyers orageux en Europe", "Image fixe des impacts de foudre en France", "Image fixe des densités d'impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en France", "Animation CONTROLEE des impacts de foudre en France", "Animation AUTOMATIQUE des impacts de foudre en Europe", "Animation CONTROLEE des impacts de foudre en Europe", "Image satellite visible fixe de la France", "Image satellite infrarouge fixe de la France", "Image satellite visible fixe de l'Europe", "Image satellite infrarouge fixe de l'Europe", "Image satellite infrarouge HD fixe de l'Europe", "Animation satellite visible de la France", "Animation satellite infrarouge de la France", "Animation satellite visible de l'Europe", "Animation satellite infrarouge de l'Europe"})
        Me.Choix_carte1.Location = New System.Drawing.Point(90, 7)
        Me.Choix_carte1.Name = "Choix_carte1"
        Me.Choix_carte1.Size = New System.Drawing.Size(250, 21)
        Me.Choix_carte1.TabIndex = 154
        Me.Choix_carte1.TabStop = False
        Me.Click_texte.SetToolTip(Me.Choix_carte1, "Choisissez une autre ville et afficher sa météo.")
        '
        'Button_mail21
        '
        Me.Button_mail21.Image = CType(resources.GetObject("Button_mail21.Image"), System.Drawing.Image)
        Me.Button_mail21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail21.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail21.Name = "Button_mail21"
        Me.Button_mail21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail21.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail21.TabIndex = 36
        Me.Button_mail21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail21.UseVisualStyleBackColor = True
        Me.Button_mail21.Visible = False
        '
        'Button_mail20
        '
        Me.Button_mail20.Image = CType(resources.GetObject("Button_mail20.Image"), System.Drawing.Image)
        Me.Button_mail20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail20.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail20.Name = "Button_mail20"
        Me.Button_mail20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail20.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail20.TabIndex = 35
        Me.Button_mail20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail20.UseVisualStyleBackColor = True
        Me.Button_mail20.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(704, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "> 2nd carte:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(10, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "> 1ère carte:"
        '
        'actualisation21
        '
        Me.actualisation21.Image = CType(resources.GetObject("actualisation21.Image"), System.Drawing.Image)
        Me.actualisation21.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation21.Name = "actualisation21"
        Me.actualisation21.Size = New System.Drawing.Size(24, 23)
        Me.actualisation21.TabIndex = 32
        Me.actualisation21.UseVisualStyleBackColor = True
        '
        'actualisation20
        '
        Me.actualisation20.Image = CType(resources.GetObject("actualisation20.Image"), System.Drawing.Image)
        Me.actualisation20.Location = New System.Drawing.Point(671, 5)
        Me.actualisation20.Name = "actualisation20"
        Me.actualisation20.Size = New System.Drawing.Size(24, 23)
        Me.actualisation20.TabIndex = 31
        Me.actualisation20.UseVisualStyleBackColor = True
        '
        'WebBrowser21
        '
        Me.WebBrowser21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser21.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser21.MinimumSize = New System.Drawing.Size(20, 390)
        Me.WebBrowser21.Name = "WebBrowser21"
        Me.WebBrowser21.ScriptErrorsSuppressed = True
        Me.WebBrowser21.Size = New System.Drawing.Size(693, 390)
        Me.WebBrowser21.TabIndex = 30
        Me.WebBrowser21.Url = New System.Uri("", System.UriKind.Relative)
        '
        'WebBrowser20
        '
        Me.WebBrowser20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser20.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser20.MinimumSize = New System.Drawing.Size(20, 390)
        Me.WebBrowser20.Name = "WebBrowser20"
        Me.WebBrowser20.ScriptErrorsSuppressed = True
        Me.WebBrowser20.Size = New System.Drawing.Size(693, 390)
        Me.WebBrowser20.TabIndex = 29
        Me.WebBrowser20.Url = New System.Uri("", System.UriKind.Relative)
        '
        'resultat_verification_maj
        '
        Me.resultat_verification_maj.AutoSize = True
        Me.resultat_verification_maj.Location = New System.Drawing.Point(917, 4)
        Me.resultat_verification_maj.Name = "resultat_verification_maj"
        Me.resultat_verification_maj.Size = New System.Drawing.Size(44, 13)
        Me.resultat_verification_maj.TabIndex = 56
        Me.resultat_verification_maj.Text = "invisible"
        Me.resultat_verification_maj.Visible = False
        '
        'resultat_verification_update
        '
        Me.resultat_verification_update.AutoSize = True
        Me.resultat_verification_update.Location = New System.Drawing.Point(967, 4)
        Me.resultat_verification_update.Name = "resultat_verification_update"
        Me.resultat_verification_update.Size = New System.Drawing.Size(44, 13)
        Me.resultat_verification_update.TabIndex = 53
        Me.resultat_verification_update.Text = "invisible"
        Me.resultat_verification_update.Visible = False
        '
        'resultat_message_infos
        '
        Me.resultat_message_infos.AutoSize = True
        Me.resultat_message_infos.Location = New System.Drawing.Point(817, 4)
        Me.resultat_message_infos.Name = "resultat_message_infos"
        Me.resultat_message_infos.Size = New System.Drawing.Size(44, 13)
        Me.resultat_message_infos.TabIndex = 51
        Me.resultat_message_infos.Text = "invisible"
        Me.resultat_message_infos.Visible = False
        '
        'resultat_message_alerte
        '
        Me.resultat_message_alerte.AutoSize = True
        Me.resultat_message_alerte.Location = New System.Drawing.Point(867, 4)
        Me.resultat_message_alerte.Name = "resultat_message_alerte"
        Me.resultat_message_alerte.Size = New System.Drawing.Size(44, 13)
        Me.resultat_message_alerte.TabIndex = 48
        Me.resultat_message_alerte.Text = "invisible"
        Me.resultat_message_alerte.Visible = False
        '
        'texte_reactualisation_manuel
        '
        Me.texte_reactualisation_manuel.AutoSize = True
        Me.texte_reactualisation_manuel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_reactualisation_manuel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texte_reactualisation_manuel.Location = New System.Drawing.Point(127, 32)
        Me.texte_reactualisation_manuel.Name = "texte_reactualisation_manuel"
        Me.texte_reactualisation_manuel.Size = New System.Drawing.Size(0, 13)
        Me.texte_reactualisation_manuel.TabIndex = 5
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(356, 27)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'previsions
        '
        Me.previsions.AutoSize = True
        Me.previsions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.previsions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.previsions.Location = New System.Drawing.Point(375, 31)
        Me.previsions.Name = "previsions"
        Me.previsions.Size = New System.Drawing.Size(58, 13)
        Me.previsions.TabIndex = 7
        Me.previsions.Text = "Prévisions:"
        Me.previsions.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(654, 27)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'Observations
        '
        Me.Observations.AutoSize = True
        Me.Observations.Location = New System.Drawing.Point(673, 31)
        Me.Observations.Name = "Observations"
        Me.Observations.Size = New System.Drawing.Size(72, 13)
        Me.Observations.TabIndex = 8
        Me.Observations.Text = "Observations:"
        Me.Observations.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.AlerterToolStripMenuItem, Me.AffichageToolStripMenuItem, Me.OutilsToolStripMenuItem1, Me.OptionsToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1079, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilZENRETIXToolStripMenuItem, Me.ToolStripSeparator32, Me.ToolStripMenuItem_messages, Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem, Me.ToolStripSeparator27, Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem, Me.PasserEnModeEnLigneToolStripMenuItem, Me.ToolStripSeparator9, Me.ImprimerToolStripMenuItem, Me.ToolStripSeparator23, Me.QuitterToolStripMenuItem1})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem1.Text = "Fichier"
        '
        'AccueilZENRETIXToolStripMenuItem
        '
        Me.AccueilZENRETIXToolStripMenuItem.Image = CType(resources.GetObject("AccueilZENRETIXToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccueilZENRETIXToolStripMenuItem.Name = "AccueilZENRETIXToolStripMenuItem"
        Me.AccueilZENRETIXToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AccueilZENRETIXToolStripMenuItem.Size = New System.Drawing.Size(408, 22)
        Me.AccueilZENRETIXToolStripMenuItem.Text = "Accueil ZENRETIX"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(405, 6)
        '
        'ToolStripMenuItem_messages
        '
        Me.ToolStripMenuItem_messages.Image = CType(resources.GetObject("ToolStripMenuItem_messages.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem_messages.Name = "ToolStripMenuItem_messages"
        Me.ToolStripMenuItem_messages.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem_messages.Size = New System.Drawing.Size(408, 22)
        Me.ToolStripMenuItem_messages.Text = "Afficher le message en cours..."
        '
        'EnSavoirPlusSurLalerteEnCoursToolStripMenuItem
        '
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Enabled = False
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Image = CType(resources.GetObject("EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Name = "EnSavoirPlusSurLalerteEnCoursToolStripMenuItem"
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Size = New System.Drawing.Size(408, 22)
        Me.EnSavoirPlusSurLalerteEnCoursToolStripMenuItem.Text = "En savoir plus sur l'alerte météorologique en cours..."
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(405, 6)
        '
        'RéactualiserLesDonnéesTéléchargéesToolStripMenuItem
        '
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Image = CType(resources.GetObject("RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Name = "RéactualiserLesDonnéesTéléchargéesToolStripMenuItem"
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Size = New System.Drawing.Size(408, 22)
        Me.RéactualiserLesDonnéesTéléchargéesToolStripMenuItem.Text = "Réactualiser les données téléchargées"
        '
        'PasserEnModeEnLigneToolStripMenuItem
        '
        Me.PasserEnModeEnLigneToolStripMenuItem.Enabled = False
        Me.PasserEnModeEnLigneToolStripMenuItem.Image = CType(resources.GetObject("PasserEnModeEnLigneToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasserEnModeEnLigneToolStripMenuItem.Name = "PasserEnModeEnLigneToolStripMenuItem"
        Me.PasserEnModeEnLigneToolStripMenuItem.Size = New System.Drawing.Size(408, 22)
        Me.PasserEnModeEnLigneToolStripMenuItem.Text = "Passer en mode ""en ligne"""
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(405, 6)
        Me.ToolStripSeparator9.Visible = False
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(408, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        Me.ImprimerToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(405, 6)
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(408, 22)
        Me.QuitterToolStripMenuItem1.Text = "Quitter"
        '
        'AlerterToolStripMenuItem
        '
        Me.AlerterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnvoyerUnMailToolStripMenuItem1, Me.EnvoyerUnMessageInstantanéeToolStripMenuItem, Me.ToolStripSeparator24, Me.EditerUnRapportToolStripMenuItem1, Me.ToolStripSeparator13, Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem})
        Me.AlerterToolStripMenuItem.Name = "AlerterToolStripMenuItem"
        Me.AlerterToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AlerterToolStripMenuItem.Text = "Alerter"
        '
        'EnvoyerUnMailToolStripMenuItem1
        '
        Me.EnvoyerUnMailToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisLaMessagerieParDéfautToolStripMenuItem1, Me.ToolStripSeparator14, Me.DepuisHotmailInternetToolStripMenuItem, Me.DepuisOfficeOutlookToolStripMenuItem, Me.DepuisWindowsLiveMailToolStripMenuItem1})
        Me.EnvoyerUnMailToolStripMenuItem1.Image = CType(resources.GetObject("EnvoyerUnMailToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EnvoyerUnMailToolStripMenuItem1.Name = "EnvoyerUnMailToolStripMenuItem1"
        Me.EnvoyerUnMailToolStripMenuItem1.Size = New System.Drawing.Size(369, 22)
        Me.EnvoyerUnMailToolStripMenuItem1.Text = "Envoyer un mail"
        '
        'DepuisLaMessagerieParDéfautToolStripMenuItem1
        '
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Image = CType(resources.GetObject("DepuisLaMessagerieParDéfautToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Name = "DepuisLaMessagerieParDéfautToolStripMenuItem1"
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Size = New System.Drawing.Size(295, 22)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem1.Text = "Depuis la messagerie par défaut..."
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(292, 6)
        '
        'DepuisHotmailInternetToolStripMenuItem
        '
        Me.DepuisHotmailInternetToolStripMenuItem.Image = CType(resources.GetObject("DepuisHotmailInternetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisHotmailInternetToolStripMenuItem.Name = "DepuisHotmailInternetToolStripMenuItem"
        Me.DepuisHotmailInternetToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.DepuisHotmailInternetToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisHotmailInternetToolStripMenuItem.Text = "Depuis Hotmail... (Internet)"
        '
        'DepuisOfficeOutlookToolStripMenuItem
        '
        Me.DepuisOfficeOutlookToolStripMenuItem.Image = CType(resources.GetObject("DepuisOfficeOutlookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOfficeOutlookToolStripMenuItem.Name = "DepuisOfficeOutlookToolStripMenuItem"
        Me.DepuisOfficeOutlookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DepuisOfficeOutlookToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisOfficeOutlookToolStripMenuItem.Text = "Depuis Office Outlook..."
        '
        'DepuisWindowsLiveMailToolStripMenuItem1
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Image = CType(resources.GetObject("DepuisWindowsLiveMailToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Name = "DepuisWindowsLiveMailToolStripMenuItem1"
        Me.DepuisWindowsLiveMailToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Size = New System.Drawing.Size(295, 22)
        Me.DepuisWindowsLiveMailToolStripMenuItem1.Text = "Depuis Windows Live Mail..."
        '
        'EnvoyerUnMessageInstantanéeToolStripMenuItem
        '
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisWindowsLiveMessengerToolStripMenuItem, Me.DepuisSkypeToolStripMenuItem})
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnMessageInstantanéeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Name = "EnvoyerUnMessageInstantanéeToolStripMenuItem"
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Size = New System.Drawing.Size(369, 22)
        Me.EnvoyerUnMessageInstantanéeToolStripMenuItem.Text = "Envoyer un message instantané ou passer un appel VoIP"
        '
        'DepuisWindowsLiveMessengerToolStripMenuItem
        '
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Image = CType(resources.GetObject("DepuisWindowsLiveMessengerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Name = "DepuisWindowsLiveMessengerToolStripMenuItem"
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.DepuisWindowsLiveMessengerToolStripMenuItem.Text = "Depuis Windows Live Messenger..."
        '
        'DepuisSkypeToolStripMenuItem
        '
        Me.DepuisSkypeToolStripMenuItem.Image = CType(resources.GetObject("DepuisSkypeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisSkypeToolStripMenuItem.Name = "DepuisSkypeToolStripMenuItem"
        Me.DepuisSkypeToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.DepuisSkypeToolStripMenuItem.Size = New System.Drawing.Size(323, 22)
        Me.DepuisSkypeToolStripMenuItem.Text = "Depuis Skype..."
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(366, 6)
        '
        'EditerUnRapportToolStripMenuItem1
        '
        Me.EditerUnRapportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisZENRETIXReportReaderToolStripMenuItem, Me.ToolStripSeparator36, Me.DepuisOfficeWordToolStripMenuItem, Me.DepuisOfficeWebAppsToolStripMenuItem, Me.ToolStripSeparator38, Me.DepuisWordPadToolStripMenuItem, Me.ToolStripSeparator40, Me.DepuisOpenOfficeorgWriterToolStripMenuItem})
        Me.EditerUnRapportToolStripMenuItem1.Image = CType(resources.GetObject("EditerUnRapportToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.EditerUnRapportToolStripMenuItem1.Name = "EditerUnRapportToolStripMenuItem1"
        Me.EditerUnRapportToolStripMenuItem1.Size = New System.Drawing.Size(369, 22)
        Me.EditerUnRapportToolStripMenuItem1.Text = "Editer un rapport"
        '
        'DepuisZENRETIXReportReaderToolStripMenuItem
        '
        Me.DepuisZENRETIXReportReaderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LireUnRapportMétéorologiqueToolStripMenuItem, Me.CréerUnRapportDeChasseToolStripMenuItem})
        Me.DepuisZENRETIXReportReaderToolStripMenuItem.Image = CType(resources.GetObject("DepuisZENRETIXReportReaderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisZENRETIXReportReaderToolStripMenuItem.Name = "DepuisZENRETIXReportReaderToolStripMenuItem"
        Me.DepuisZENRETIXReportReaderToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.DepuisZENRETIXReportReaderToolStripMenuItem.Text = "Depuis ZENRETIX ReportReader"
        '
        'CréerUnRapportDeChasseToolStripMenuItem
        '
        Me.CréerUnRapportDeChasseToolStripMenuItem.Name = "CréerUnRapportDeChasseToolStripMenuItem"
        Me.CréerUnRapportDeChasseToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CréerUnRapportDeChasseToolStripMenuItem.Text = "Créer/Lire un rapport de chasse"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(236, 6)
        '
        'DepuisOfficeWordToolStripMenuItem
        '
        Me.DepuisOfficeWordToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvecDocumentTypeToolStripMenuItem1})
        Me.DepuisOfficeWordToolStripMenuItem.Image = CType(resources.GetObject("DepuisOfficeWordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOfficeWordToolStripMenuItem.Name = "DepuisOfficeWordToolStripMenuItem"
        Me.DepuisOfficeWordToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.DepuisOfficeWordToolStripMenuItem.Text = "Depuis Office Word..."
        '
        'AvecDocumentTypeToolStripMenuItem1
        '
        Me.AvecDocumentTypeToolStripMenuItem1.Image = CType(resources.GetObject("AvecDocumentTypeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AvecDocumentTypeToolStripMenuItem1.Name = "AvecDocumentTypeToolStripMenuItem1"
        Me.AvecDocumentTypeToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.AvecDocumentTypeToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.AvecDocumentTypeToolStripMenuItem1.Text = "Avec document type..."
        '
        'DepuisOfficeWebAppsToolStripMenuItem
        '
        Me.DepuisOfficeWebAppsToolStripMenuItem.Image = CType(resources.GetObject("DepuisOfficeWebAppsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOfficeWebAppsToolStripMenuItem.Name = "DepuisOfficeWebAppsToolStripMenuItem"
        Me.DepuisOfficeWebAppsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.DepuisOfficeWebAppsToolStripMenuItem.Text = "Depuis Office Web Apps..."
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(236, 6)
        '
        'DepuisWordPadToolStripMenuItem
        '
        Me.DepuisWordPadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvecDocumentTypeToolStripMenuItem})
        Me.DepuisWordPadToolStripMenuItem.Image = CType(resources.GetObject("DepuisWordPadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWordPadToolStripMenuItem.Name = "DepuisWordPadToolStripMenuItem"
        Me.DepuisWordPadToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.DepuisWordPadToolStripMenuItem.Text = "Depuis WordPad..."
        '
        'AvecDocumentTypeToolStripMenuItem
        '
        Me.AvecDocumentTypeToolStripMenuItem.Image = CType(resources.GetObject("AvecDocumentTypeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AvecDocumentTypeToolStripMenuItem.Name = "AvecDocumentTypeToolStripMenuItem"
        Me.AvecDocumentTypeToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.AvecDocumentTypeToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.AvecDocumentTypeToolStripMenuItem.Text = "Avec document type..."
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(236, 6)
        '
        'DepuisOpenOfficeorgWriterToolStripMenuItem
        '
        Me.DepuisOpenOfficeorgWriterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvecDocumentTypeToolStripMenuItem2})
        Me.DepuisOpenOfficeorgWriterToolStripMenuItem.Image = CType(resources.GetObject("DepuisOpenOfficeorgWriterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOpenOfficeorgWriterToolStripMenuItem.Name = "DepuisOpenOfficeorgWriterToolStripMenuItem"
        Me.DepuisOpenOfficeorgWriterToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.DepuisOpenOfficeorgWriterToolStripMenuItem.Text = "Depuis OpenOffice.org Writer..."
        '
        'AvecDocumentTypeToolStripMenuItem2
        '
        Me.AvecDocumentTypeToolStripMenuItem2.Name = "AvecDocumentTypeToolStripMenuItem2"
        Me.AvecDocumentTypeToolStripMenuItem2.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O) _
                        Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.AvecDocumentTypeToolStripMenuItem2.Size = New System.Drawing.Size(259, 22)
        Me.AvecDocumentTypeToolStripMenuItem2.Text = "Avec document type..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(366, 6)
        '
        'NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem
        '
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Image = CType(resources.GetObject("NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Name = "NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem"
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Size = New System.Drawing.Size(369, 22)
        Me.NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem.Text = "Signalement de phénomènes dangereux..."
        '
        'AffichageToolStripMenuItem
        '
        Me.AffichageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarreDoutilsToolStripMenuItem1, Me.HorlogeToolStripMenuItem1, Me.ToolStripSeparator15, Me.InformationsDaffichageTemporaireToolStripMenuItem, Me.ToolStripSeparator28, Me.PersonnalisationToolStripMenuItem})
        Me.AffichageToolStripMenuItem.Name = "AffichageToolStripMenuItem"
        Me.AffichageToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.AffichageToolStripMenuItem.Text = "Affichage"
        '
        'BarreDoutilsToolStripMenuItem1
        '
        Me.BarreDoutilsToolStripMenuItem1.Checked = True
        Me.BarreDoutilsToolStripMenuItem1.CheckOnClick = True
        Me.BarreDoutilsToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BarreDoutilsToolStripMenuItem1.Name = "BarreDoutilsToolStripMenuItem1"
        Me.BarreDoutilsToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.BarreDoutilsToolStripMenuItem1.Text = "Barre d'outils"
        '
        'HorlogeToolStripMenuItem1
        '
        Me.HorlogeToolStripMenuItem1.Checked = True
        Me.HorlogeToolStripMenuItem1.CheckOnClick = True
        Me.HorlogeToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorlogeToolStripMenuItem1.Name = "HorlogeToolStripMenuItem1"
        Me.HorlogeToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.HorlogeToolStripMenuItem1.Text = "Horloge/Date"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(273, 6)
        Me.ToolStripSeparator15.Visible = False
        '
        'InformationsDaffichageTemporaireToolStripMenuItem
        '
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Checked = True
        Me.InformationsDaffichageTemporaireToolStripMenuItem.CheckOnClick = True
        Me.InformationsDaffichageTemporaireToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Name = "InformationsDaffichageTemporaireToolStripMenuItem"
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Text = "Informations d'affichage (Temporaire)"
        Me.InformationsDaffichageTemporaireToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(273, 6)
        '
        'PersonnalisationToolStripMenuItem
        '
        Me.PersonnalisationToolStripMenuItem.Image = CType(resources.GetObject("PersonnalisationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PersonnalisationToolStripMenuItem.Name = "PersonnalisationToolStripMenuItem"
        Me.PersonnalisationToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.PersonnalisationToolStripMenuItem.Text = "Apparence et personnalisation..."
        '
        'OutilsToolStripMenuItem1
        '
        Me.OutilsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechercherUneCarteRoutièreToolStripMenuItem, Me.ZENRETIXSmartNavigatorToolStripMenuItem, Me.ZENRETIXStormCalcToolStripMenuItem, Me.ZENRETIXReportReaderToolStripMenuItem, Me.WidgetCartesMétéorologiquesToolStripMenuItem, Me.WidgetMétéoDeVotreVilleToolStripMenuItem1, Me.ToolStripSeparator39, Me.GuideConséquencesEtConseilsToolStripMenuItem, Me.ToolStripSeparator29, Me.RechercherDesMisesÀJourToolStripMenuItem, Me.ToolStripSeparator21, Me.ReporterUnBugToolStripMenuItem})
        Me.OutilsToolStripMenuItem1.Name = "OutilsToolStripMenuItem1"
        Me.OutilsToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem1.Text = "Outils"
        '
        'RechercherUneCarteRoutièreToolStripMenuItem
        '
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Image = CType(resources.GetObject("RechercherUneCarteRoutièreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Name = "RechercherUneCarteRoutièreToolStripMenuItem"
        Me.RechercherUneCarteRoutièreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.RechercherUneCarteRoutièreToolStripMenuItem.Text = "ZENRETIX Maps"
        '
        'ZENRETIXSmartNavigatorToolStripMenuItem
        '
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXSmartNavigatorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Name = "ZENRETIXSmartNavigatorToolStripMenuItem"
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXSmartNavigatorToolStripMenuItem.Text = "ZENRETIX SmartNavigator"
        '
        'ZENRETIXStormCalcToolStripMenuItem
        '
        Me.ZENRETIXStormCalcToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXStormCalcToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXStormCalcToolStripMenuItem.Name = "ZENRETIXStormCalcToolStripMenuItem"
        Me.ZENRETIXStormCalcToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ZENRETIXStormCalcToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXStormCalcToolStripMenuItem.Text = "ZENRETIX StormCalc"
        '
        'ZENRETIXReportReaderToolStripMenuItem
        '
        Me.ZENRETIXReportReaderToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXReportReaderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXReportReaderToolStripMenuItem.Name = "ZENRETIXReportReaderToolStripMenuItem"
        Me.ZENRETIXReportReaderToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ZENRETIXReportReaderToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ZENRETIXReportReaderToolStripMenuItem.Text = "ZENRETIX ReportReader"
        '
        'WidgetCartesMétéorologiquesToolStripMenuItem
        '
        Me.WidgetCartesMétéorologiquesToolStripMenuItem.Name = "WidgetCartesMétéorologiquesToolStripMenuItem"
        Me.WidgetCartesMétéorologiquesToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.WidgetCartesMétéorologiquesToolStripMenuItem.Text = "Widget cartes météorologiques"
        '
        'WidgetMétéoDeVotreVilleToolStripMenuItem1
        '
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem1.Name = "WidgetMétéoDeVotreVilleToolStripMenuItem1"
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem1.Size = New System.Drawing.Size(271, 22)
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem1.Text = "Widget météo de votre ville"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(268, 6)
        '
        'GuideConséquencesEtConseilsToolStripMenuItem
        '
        Me.GuideConséquencesEtConseilsToolStripMenuItem.Image = CType(resources.GetObject("GuideConséquencesEtConseilsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuideConséquencesEtConseilsToolStripMenuItem.Name = "GuideConséquencesEtConseilsToolStripMenuItem"
        Me.GuideConséquencesEtConseilsToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.GuideConséquencesEtConseilsToolStripMenuItem.Text = "Guide conséquences et conseils"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(268, 6)
        '
        'RechercherDesMisesÀJourToolStripMenuItem
        '
        Me.RechercherDesMisesÀJourToolStripMenuItem.Image = CType(resources.GetObject("RechercherDesMisesÀJourToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Name = "RechercherDesMisesÀJourToolStripMenuItem"
        Me.RechercherDesMisesÀJourToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Text = "Rechercher des mises à jour..."
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(268, 6)
        '
        'ReporterUnBugToolStripMenuItem
        '
        Me.ReporterUnBugToolStripMenuItem.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReporterUnBugToolStripMenuItem.Name = "ReporterUnBugToolStripMenuItem"
        Me.ReporterUnBugToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
        Me.ReporterUnBugToolStripMenuItem.Text = "Reporter un bug..."
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsAvancéesToolStripMenuItem1, Me.ToolStripSeparator33, Me.ZENRETIXTotalCareToolStripMenuItem})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'OptionsAvancéesToolStripMenuItem1
        '
        Me.OptionsAvancéesToolStripMenuItem1.Image = CType(resources.GetObject("OptionsAvancéesToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OptionsAvancéesToolStripMenuItem1.Name = "OptionsAvancéesToolStripMenuItem1"
        Me.OptionsAvancéesToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.OptionsAvancéesToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.OptionsAvancéesToolStripMenuItem1.Text = "Options avancées..."
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(213, 6)
        '
        'ZENRETIXTotalCareToolStripMenuItem
        '
        Me.ZENRETIXTotalCareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1, Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem})
        Me.ZENRETIXTotalCareToolStripMenuItem.Image = CType(resources.GetObject("ZENRETIXTotalCareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZENRETIXTotalCareToolStripMenuItem.Name = "ZENRETIXTotalCareToolStripMenuItem"
        Me.ZENRETIXTotalCareToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ZENRETIXTotalCareToolStripMenuItem.Text = "ZENRETIX Total Care"
        '
        'InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1
        '
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Image = CType(resources.GetObject("InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Name = "InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1"
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Size = New System.Drawing.Size(314, 22)
        Me.InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1.Text = "Inscription au programme ZENRETIX Total Care"
        '
        'DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem
        '
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Image = CType(resources.GetObject("DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Name = "DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem"
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem.Text = "Désinscription au programme ZENRETIX Total Care"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem, Me.SupplémentsToolStripMenuItem, Me.ToolStripSeparator16, Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem, Me.ToolStripSeparator17, Me.LicenceProduitToolStripMenuItem, Me.ToolStripSeparator31, Me.FaitesUnDonToolStripMenuItem, Me.ToolStripSeparator22, Me.ÀProposDeCeLogicielToolStripMenuItem, Me.VisiterNotreSiteWebToolStripMenuItem, Me.ToolStripMenuItem4, Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem, Me.TestAlerteToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.Image = CType(resources.GetObject("AideToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(463, 22)
        Me.AideToolStripMenuItem1.Text = "Aide et support"
        '
        'EnvoyerVotreAvisSurLapplicationToolStripMenuItem
        '
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Name = "EnvoyerVotreAvisSurLapplicationToolStripMenuItem"
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.EnvoyerVotreAvisSurLapplicationToolStripMenuItem.Text = "Envoyer un commentaire à propos de ZENRETIX Surveillance météorologique"
        '
        'SupplémentsToolStripMenuItem
        '
        Me.SupplémentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimerLesLégendesToolStripMenuItem, Me.ToolStripSeparator34, Me.ParlerDeNousSurFacebookToolStripMenuItem})
        Me.SupplémentsToolStripMenuItem.Name = "SupplémentsToolStripMenuItem"
        Me.SupplémentsToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.SupplémentsToolStripMenuItem.Text = "Suppléments"
        '
        'ImprimerLesLégendesToolStripMenuItem
        '
        Me.ImprimerLesLégendesToolStripMenuItem.Image = CType(resources.GetObject("ImprimerLesLégendesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerLesLégendesToolStripMenuItem.Name = "ImprimerLesLégendesToolStripMenuItem"
        Me.ImprimerLesLégendesToolStripMenuItem.Size = New System.Drawing.Size(369, 22)
        Me.ImprimerLesLégendesToolStripMenuItem.Text = "Imprimer les légendes ""Pour comprendre les cartes"""
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(366, 6)
        '
        'ParlerDeNousSurFacebookToolStripMenuItem
        '
        Me.ParlerDeNousSurFacebookToolStripMenuItem.Image = CType(resources.GetObject("ParlerDeNousSurFacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ParlerDeNousSurFacebookToolStripMenuItem.Name = "ParlerDeNousSurFacebookToolStripMenuItem"
        Me.ParlerDeNousSurFacebookToolStripMenuItem.Size = New System.Drawing.Size(369, 22)
        Me.ParlerDeNousSurFacebookToolStripMenuItem.Text = "Aimez ZENRETIX Surveillance météorologique sur Facebook..."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(460, 6)
        '
        'LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem
        '
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditeurDeRapportALPHAToolStripMenuItem, Me.IntroductionTourToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Image = CType(resources.GetObject("LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Name = "LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem"
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Text = "Les applications cachées par les développeurs"
        Me.LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem.Visible = False
        '
        'EditeurDeRapportALPHAToolStripMenuItem
        '
        Me.EditeurDeRapportALPHAToolStripMenuItem.Image = CType(resources.GetObject("EditeurDeRapportALPHAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Name = "EditeurDeRapportALPHAToolStripMenuItem"
        Me.EditeurDeRapportALPHAToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Size = New System.Drawing.Size(393, 22)
        Me.EditeurDeRapportALPHAToolStripMenuItem.Text = "Editeur de rapport ALPHA"
        '
        'IntroductionTourToolStripMenuItem
        '
        Me.IntroductionTourToolStripMenuItem.Image = CType(resources.GetObject("IntroductionTourToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IntroductionTourToolStripMenuItem.Name = "IntroductionTourToolStripMenuItem"
        Me.IntroductionTourToolStripMenuItem.Size = New System.Drawing.Size(393, 22)
        Me.IntroductionTourToolStripMenuItem.Text = "Assistant de premier paramétrage..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(393, 22)
        Me.ToolStripMenuItem3.Text = "Envoyer un feedback à propos de l'application BETA ou RTM"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(460, 6)
        Me.ToolStripSeparator17.Visible = False
        '
        'LicenceProduitToolStripMenuItem
        '
        Me.LicenceProduitToolStripMenuItem.Image = CType(resources.GetObject("LicenceProduitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LicenceProduitToolStripMenuItem.Name = "LicenceProduitToolStripMenuItem"
        Me.LicenceProduitToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.LicenceProduitToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.LicenceProduitToolStripMenuItem.Text = "Activation de la licence produit..."
        Me.LicenceProduitToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(460, 6)
        Me.ToolStripSeparator31.Visible = False
        '
        'FaitesUnDonToolStripMenuItem
        '
        Me.FaitesUnDonToolStripMenuItem.Image = CType(resources.GetObject("FaitesUnDonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FaitesUnDonToolStripMenuItem.Name = "FaitesUnDonToolStripMenuItem"
        Me.FaitesUnDonToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.FaitesUnDonToolStripMenuItem.Text = "Faites un don!"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(460, 6)
        '
        'ÀProposDeCeLogicielToolStripMenuItem
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem.Image = CType(resources.GetObject("ÀProposDeCeLogicielToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀProposDeCeLogicielToolStripMenuItem.Name = "ÀProposDeCeLogicielToolStripMenuItem"
        Me.ÀProposDeCeLogicielToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.ÀProposDeCeLogicielToolStripMenuItem.Text = "À propos de ce logiciel..."
        '
        'VisiterNotreSiteWebToolStripMenuItem
        '
        Me.VisiterNotreSiteWebToolStripMenuItem.Name = "VisiterNotreSiteWebToolStripMenuItem"
        Me.VisiterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.VisiterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web..."
        Me.VisiterNotreSiteWebToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(463, 22)
        Me.ToolStripMenuItem4.Text = "Informations complémentaires..."
        '
        'EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem
        '
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Name = "EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem"
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Text = "Envoyer un feedback à propos de l'application (Développeurs)"
        Me.EnvoyerUnFeedbackÀProposDeLapplicationBETAToolStripMenuItem.Visible = False
        '
        'TestAlerteToolStripMenuItem
        '
        Me.TestAlerteToolStripMenuItem.Name = "TestAlerteToolStripMenuItem"
        Me.TestAlerteToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                        Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.TestAlerteToolStripMenuItem.Size = New System.Drawing.Size(463, 22)
        Me.TestAlerteToolStripMenuItem.Text = "Test alerte"
        Me.TestAlerteToolStripMenuItem.Visible = False
    End Sub

End Class
