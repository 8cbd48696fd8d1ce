Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilToolStripMenuItem, Me.RéatualiserToutesLesPagesToolStripMenuItem, Me.ToolStripSeparator3, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'AccueilToolStripMenuItem
        '
        Me.AccueilToolStripMenuItem.Image = CType(resources.GetObject("AccueilToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccueilToolStripMenuItem.Name = "AccueilToolStripMenuItem"
        Me.AccueilToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.AccueilToolStripMenuItem.Text = "Accueil ZENRETIX"
        '
        'RéatualiserToutesLesPagesToolStripMenuItem
        '
        Me.RéatualiserToutesLesPagesToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Image = CType(resources.GetObject("RéatualiserToutesLesPagesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Name = "RéatualiserToutesLesPagesToolStripMenuItem"
        Me.RéatualiserToutesLesPagesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.RéatualiserToutesLesPagesToolStripMenuItem.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(310, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(313, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'PrévenirToolStripMenuItem
        '
        Me.PrévenirToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrévenirToolStripMenuItem.Name = "PrévenirToolStripMenuItem"
        Me.PrévenirToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.PrévenirToolStripMenuItem.Text = "&Alerter"
        '
        'EnvoyerUnMailToolStripMenuItem
        '
        Me.EnvoyerUnMailToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnMailToolStripMenuItem.Name = "EnvoyerUnMailToolStripMenuItem"
        Me.EnvoyerUnMailToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.EnvoyerUnMailToolStripMenuItem.Text = "Envoyer un mail"
        '
        'DepuisLaMessagerieParDéfautToolStripMenuItem
        '
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Image = CType(resources.GetObject("DepuisLaMessagerieParDéfautToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Name = "DepuisLaMessagerieParDéfautToolStripMenuItem"
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisLaMessagerieParDéfautToolStripMenuItem.Text = "Depuis la messagerie par défaut..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(292, 6)
        '
        'DepuisHotmailToolStripMenuItem
        '
        Me.DepuisHotmailToolStripMenuItem.Image = CType(resources.GetObject("DepuisHotmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisHotmailToolStripMenuItem.Name = "DepuisHotmailToolStripMenuItem"
        Me.DepuisHotmailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.DepuisHotmailToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisHotmailToolStripMenuItem.Text = "Depuis Hotmail... (Internet)"
        '
        'DepuisOutlookToolStripMenuItem
        '
        Me.DepuisOutlookToolStripMenuItem.Image = CType(resources.GetObject("DepuisOutlookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisOutlookToolStripMenuItem.Name = "DepuisOutlookToolStripMenuItem"
        Me.DepuisOutlookToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.DepuisOutlookToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisOutlookToolStripMenuItem.Text = "Depuis Office Outlook..."
        '
        'DepuisWindowsLiveMailToolStripMenuItem
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem.Image = CType(resources.GetObject("DepuisWindowsLiveMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Name = "DepuisWindowsLiveMailToolStripMenuItem"
        Me.DepuisWindowsLiveMailToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DepuisWindowsLiveMailToolStripMenuItem.Text = "Depuis Windows Live Mail..."
        '
        'EditerUnRapportToolStripMenuItem
        '
        Me.EditerUnRapportToolStripMenuItem.Image = CType(resources.GetObject("EditerUnRapportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EditerUnRapportToolStripMenuItem.Name = "EditerUnRapportToolStripMenuItem"
        Me.EditerUnRapportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.EditerUnRapportToolStripMenuItem.Size = New System.Drawing.Size(396, 22)
        Me.EditerUnRapportToolStripMenuItem.Text = "Editer un rapport..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(393, 6)
        '
        'NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1
        '
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Image = CType(resources.GetObject("NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Name = "NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1"
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Size = New System.Drawing.Size(396, 22)
        Me.NousInformerDeLaFormationDunOrageEtPasserUneInfobulleToolStripMenuItem1.Text = "Nous informer de la formation d'un phénomène dangereux..."
        '
        'AffichagesToolStripMenuItem
        '
        Me.AffichagesToolStripMenuItem.Name = "AffichagesToolStripMenuItem"
        Me.AffichagesToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.AffichagesToolStripMenuItem.Text = "A&ffichage"
        '
        'BarreDoutilsToolStripMenuItem
        '
        Me.BarreDoutilsToolStripMenuItem.Checked = True
        Me.BarreDoutilsToolStripMenuItem.CheckOnClick = True
        Me.BarreDoutilsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BarreDoutilsToolStripMenuItem.Name = "BarreDoutilsToolStripMenuItem"
        Me.BarreDoutilsToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.BarreDoutilsToolStripMenuItem.Text = "Barre d'outils"
        '
        'HorlogeToolStripMenuItem
        '
        Me.HorlogeToolStripMenuItem.Checked = True
        Me.HorlogeToolStripMenuItem.CheckOnClick = True
        Me.HorlogeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorlogeToolStripMenuItem.Name = "HorlogeToolStripMenuItem"
        Me.HorlogeToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.HorlogeToolStripMenuItem.Text = "Horloge"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(278, 6)
        '
        'InformationsDaffichagesToolStripMenuItem
        '
        Me.InformationsDaffichagesToolStripMenuItem.Checked = True
        Me.InformationsDaffichagesToolStripMenuItem.CheckOnClick = True
        Me.InformationsDaffichagesToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InformationsDaffichagesToolStripMenuItem.Name = "InformationsDaffichagesToolStripMenuItem"
        Me.InformationsDaffichagesToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.InformationsDaffichagesToolStripMenuItem.Text = "Informations d'affichages (Temporaire)"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "O&utils"
        '
        'RechercherLesMisesÀJourDisponiblesToolStripMenuItem
        '
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image = CType(resources.GetObject("RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Name = "RechercherLesMisesÀJourDisponiblesToolStripMenuItem"
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Text = "Rechercher une mise à jour..."
        '
        'ReporterUnBugToolStripMenuItem1
        '
        Me.ReporterUnBugToolStripMenuItem1.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ReporterUnBugToolStripMenuItem1.Name = "ReporterUnBugToolStripMenuItem1"
        Me.ReporterUnBugToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem1.Size = New System.Drawing.Size(268, 22)
        Me.ReporterUnBugToolStripMenuItem1.Text = "Reporter un bug..."
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'OptionsAvancéesToolStripMenuItem
        '
        Me.OptionsAvancéesToolStripMenuItem.Image = CType(resources.GetObject("OptionsAvancéesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OptionsAvancéesToolStripMenuItem.Name = "OptionsAvancéesToolStripMenuItem"
        Me.OptionsAvancéesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.OptionsAvancéesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OptionsAvancéesToolStripMenuItem.Text = "Options avancées..."
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.AideToolStripMenuItem.Text = "&?"
        '
        'ConsulterLaideToolStripMenuItem
        '
        Me.ConsulterLaideToolStripMenuItem.Image = CType(resources.GetObject("ConsulterLaideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConsulterLaideToolStripMenuItem.Name = "ConsulterLaideToolStripMenuItem"
        Me.ConsulterLaideToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ConsulterLaideToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConsulterLaideToolStripMenuItem.Text = "Aide"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(219, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItem1.Text = "Inscription à ZENRETIX Total Care"
        '
        'TourIntroductionToolStripMenuItem
        '
        Me.TourIntroductionToolStripMenuItem.Image = CType(resources.GetObject("TourIntroductionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TourIntroductionToolStripMenuItem.Name = "TourIntroductionToolStripMenuItem"
        Me.TourIntroductionToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.TourIntroductionToolStripMenuItem.Text = "Introduction Tour"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(219, 6)
        '
        'ÀProposDeCeLogicielToolStripMenuItem1
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Image = CType(resources.GetObject("ÀProposDeCeLogicielToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Name = "ÀProposDeCeLogicielToolStripMenuItem1"
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Text = "À propos de ce logiciel..."
        '
        'ConsulterNotreSiteWebToolStripMenuItem
        '
        Me.ConsulterNotreSiteWebToolStripMenuItem.Name = "ConsulterNotreSiteWebToolStripMenuItem"
        Me.ConsulterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConsulterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton6.Text = "Accueil "
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(224, 22)
        Me.ToolStripButton1.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AucuneCarteConsultéeToolStripMenuItem})
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripButton7.Text = "Dernière carte consultée"
        '
        'AucuneCarteConsultéeToolStripMenuItem
        '
        Me.AucuneCarteConsultéeToolStripMenuItem.Name = "AucuneCarteConsultéeToolStripMenuItem"
        Me.AucuneCarteConsultéeToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AucuneCarteConsultéeToolStripMenuItem.Text = "Aucune carte consultée"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton2.Text = "Alerter par mail..."
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripButton3.Text = "Editer un rapport..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(122, 22)
        Me.ToolStripButton5.Text = "Reporter un bug..."
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Aide"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(325, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'temps_affichage_heure
        '
        Me.temps_affichage_heure.Enabled = True
        '
        'heure
        '
        Me.heure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heure.AutoSize = True
        Me.heure.BackColor = System.Drawing.Color.Transparent
        Me.heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heure.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.heure.Location = New System.Drawing.Point(970, 54)
        Me.heure.Name = "heure"
        Me.heure.Size = New System.Drawing.Size(79, 20)
        Me.heure.TabIndex = 14
        Me.heure.Text = "15:15:15"
        '
        'heure_picture
        '
        Me.heure_picture.AccessibleName = "Voir la date/Voir l'heure"
        Me.heure_picture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.heure_picture.BackColor = System.Drawing.Color.Transparent
        Me.heure_picture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heure_picture.Image = CType(resources.GetObject("heure_picture.Image"), System.Drawing.Image)
        Me.heure_picture.Location = New System.Drawing.Point(956, 55)
        Me.heure_picture.Name = "heure_picture"
        Me.heure_picture.Size = New System.Drawing.Size(19, 18)
        Me.heure_picture.TabIndex = 15
        Me.heure_picture.TabStop = False
        Me.Click_texte.SetToolTip(Me.heure_picture, "Passer de la date/heure temporairement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voir options avancées.")
        '
        'temps_début_actualisation
        '
        Me.temps_début_actualisation.Enabled = True
        Me.temps_début_actualisation.Interval = 900000
        '
        'temps_fin_actualisation
        '
        Me.temps_fin_actualisation.Enabled = True
        Me.temps_fin_actualisation.Interval = 10000
        '
        'texte_reactualisation_automatique
        '
        Me.texte_reactualisation_automatique.AutoSize = True
        Me.texte_reactualisation_automatique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_reactualisation_automatique.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texte_reactualisation_automatique.Location = New System.Drawing.Point(127, 32)
        Me.texte_reactualisation_automatique.Name = "texte_reactualisation_automatique"
        Me.texte_reactualisation_automatique.Size = New System.Drawing.Size(0, 13)
        Me.texte_reactualisation_automatique.TabIndex = 16
        '
        'miseajour_auto
        '
        Me.miseajour_auto.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_auto.Image = CType(resources.GetObject("miseajour_auto.Image"), System.Drawing.Image)
        Me.miseajour_auto.Location = New System.Drawing.Point(112, 30)
        Me.miseajour_auto.Name = "miseajour_auto"
        Me.miseajour_auto.Size = New System.Drawing.Size(19, 18)
        Me.miseajour_auto.TabIndex = 17
        Me.miseajour_auto.TabStop = False
        Me.miseajour_auto.Visible = False
        '
        'miseajour_manuel
        '
        Me.miseajour_manuel.Cursor = System.Windows.Forms.Cursors.Default
        Me.miseajour_manuel.Image = CType(resources.GetObject("miseajour_manuel.Image"), System.Drawing.Image)
        Me.miseajour_manuel.Location = New System.Drawing.Point(112, 30)
        Me.miseajour_manuel.Name = "miseajour_manuel"
        Me.miseajour_manuel.Size = New System.Drawing.Size(19, 18)
        Me.miseajour_manuel.TabIndex = 18
        Me.miseajour_manuel.TabStop = False
        Me.miseajour_manuel.Visible = False
        '
        'temps_affichage_infobulle
        '
        Me.temps_affichage_infobulle.Enabled = True
        Me.temps_affichage_infobulle.Interval = 10000
        '
        'temps_affichage_infobulle_rappel
        '
        Me.temps_affichage_infobulle_rappel.Enabled = True
        Me.temps_affichage_infobulle_rappel.Interval = 1800000
        '
        'ContextMenu1
        '
        Me.ContextMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MettreÀJourLapplicationToolStripMenuItem, Me.ToolStripSeparator_update, Me.WidgetCartesMétéorologiquesToolStripMenuItem1, Me.ToolStripSeparator35, Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem, Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem, Me.NousInformerDeLaFormationDunOrageToolStripMenuItem, Me.ToolStripSeparator10, Me.ÀQuoiSertCeMenuToolStripMenuItem, Me.ÀProposToolStripMenuItem, Me.ToolStripSeparator11, Me.QuitterLapplicationToolStripMenuItem})
        Me.ContextMenu1.Name = "ContextMenu1"
        Me.ContextMenu1.Size = New System.Drawing.Size(395, 204)
        '
        'MettreÀJourLapplicationToolStripMenuItem
        '
        Me.MettreÀJourLapplicationToolStripMenuItem.Image = CType(resources.GetObject("MettreÀJourLapplicationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MettreÀJourLapplicationToolStripMenuItem.Name = "MettreÀJourLapplicationToolStripMenuItem"
        Me.MettreÀJourLapplicationToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.MettreÀJourLapplicationToolStripMenuItem.Text = "Télécharger la mise à jour disponible..."
        Me.MettreÀJourLapplicationToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator_update
        '
        Me.ToolStripSeparator_update.Name = "ToolStripSeparator_update"
        Me.ToolStripSeparator_update.Size = New System.Drawing.Size(391, 6)
        Me.ToolStripSeparator_update.Visible = False
        '
        'WidgetCartesMétéorologiquesToolStripMenuItem1
        '
        Me.WidgetCartesMétéorologiquesToolStripMenuItem1.Name = "WidgetCartesMétéorologiquesToolStripMenuItem1"
        Me.WidgetCartesMétéorologiquesToolStripMenuItem1.Size = New System.Drawing.Size(394, 22)
        Me.WidgetCartesMétéorologiquesToolStripMenuItem1.Text = "Widget cartes météorologiques"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(391, 6)
        '
        'AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem
        '
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Image = CType(resources.GetObject("AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Name = "AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem"
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.AfficherLesDerniéresInformationsDisponiblesToolStripMenuItem.Text = "Afficher le message en cours..."
        '
        'AfficherLeDernierAvisDalertePubliéToolStripMenuItem
        '
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Image = CType(resources.GetObject("AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Name = "AfficherLeDernierAvisDalertePubliéToolStripMenuItem"
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.AfficherLeDernierAvisDalertePubliéToolStripMenuItem.Text = "Afficher le dernier avis d'alerte publié (Archives)"
        '
        'NousInformerDeLaFormationDunOrageToolStripMenuItem
        '
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Image = CType(resources.GetObject("NousInformerDeLaFormationDunOrageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Name = "NousInformerDeLaFormationDunOrageToolStripMenuItem"
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.NousInformerDeLaFormationDunOrageToolStripMenuItem.Text = "Signaler un phénomène dangereux et passer une info-bulle..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(391, 6)
        '
        'ÀQuoiSertCeMenuToolStripMenuItem
        '
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Image = CType(resources.GetObject("ÀQuoiSertCeMenuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Name = "ÀQuoiSertCeMenuToolStripMenuItem"
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.ÀQuoiSertCeMenuToolStripMenuItem.Text = "À quoi sert les infos-bulles?"
        '
        'ÀProposToolStripMenuItem
        '
        Me.ÀProposToolStripMenuItem.Image = CType(resources.GetObject("ÀProposToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀProposToolStripMenuItem.Name = "ÀProposToolStripMenuItem"
        Me.ÀProposToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.ÀProposToolStripMenuItem.Text = "À propos de ce logiciel..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(391, 6)
        '
        'QuitterLapplicationToolStripMenuItem
        '
        Me.QuitterLapplicationToolStripMenuItem.Name = "QuitterLapplicationToolStripMenuItem"
        Me.QuitterLapplicationToolStripMenuItem.Size = New System.Drawing.Size(394, 22)
        Me.QuitterLapplicationToolStripMenuItem.Text = "Quitter l'application"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "ZENRETIX Surveillance météorologique - Initialisation..."
        Me.NotifyIcon1.Visible = True
        '
        'temps_maj_infobulle_statut
        '
        Me.temps_maj_infobulle_statut.Interval = 300000
        '
        'Introduction_Tour_Start
        '
        Me.Introduction_Tour_Start.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_Réactualiserlesdonnéestéléchargées, Me.ToolStripButton_Dernièrecarteconsultée, Me.ToolStripSeparator19, Me.ToolStripButton_alerte, Me.ToolStripSeparator26, Me.ToolStripButton_Alerterparmail, Me.ToolStripButton8, Me.ToolStripButton_ZENRETIX_maps, Me.ToolStripSeparator20})
        Me.ToolStrip1.Location = New System.Drawing.Point(109, 51)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(841, 25)
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_Réactualiserlesdonnéestéléchargées
        '
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Image = CType(resources.GetObject("ToolStripButton_Réactualiserlesdonnéestéléchargées.Image"), System.Drawing.Image)
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Name = "ToolStripButton_Réactualiserlesdonnéestéléchargées"
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Size = New System.Drawing.Size(224, 22)
        Me.ToolStripButton_Réactualiserlesdonnéestéléchargées.Text = "Réactualiser les données téléchargées"
        '
        'ToolStripButton_Dernièrecarteconsultée
        '
        Me.ToolStripButton_Dernièrecarteconsultée.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.ToolStripButton_Dernièrecarteconsultée.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AucuneCarteConsultéeToolStripMenuItem1})
        Me.ToolStripButton_Dernièrecarteconsultée.Image = CType(resources.GetObject("ToolStripButton_Dernièrecarteconsultée.Image"), System.Drawing.Image)
        Me.ToolStripButton_Dernièrecarteconsultée.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Dernièrecarteconsultée.Name = "ToolStripButton_Dernièrecarteconsultée"
        Me.ToolStripButton_Dernièrecarteconsultée.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripButton_Dernièrecarteconsultée.Text = "Dernière carte consultée"
        Me.ToolStripButton_Dernièrecarteconsultée.Visible = False
        '
        'AucuneCarteConsultéeToolStripMenuItem1
        '
        Me.AucuneCarteConsultéeToolStripMenuItem1.Image = CType(resources.GetObject("AucuneCarteConsultéeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AucuneCarteConsultéeToolStripMenuItem1.Name = "AucuneCarteConsultéeToolStripMenuItem1"
        Me.AucuneCarteConsultéeToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.AucuneCarteConsultéeToolStripMenuItem1.Text = "Aucune carte consultée"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_alerte
        '
        Me.ToolStripButton_alerte.Image = CType(resources.GetObject("ToolStripButton_alerte.Image"), System.Drawing.Image)
        Me.ToolStripButton_alerte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_alerte.Name = "ToolStripButton_alerte"
        Me.ToolStripButton_alerte.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripButton_alerte.Text = "Dernière alerte météorologique"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Alerterparmail
        '
        Me.ToolStripButton_Alerterparmail.Image = CType(resources.GetObject("ToolStripButton_Alerterparmail.Image"), System.Drawing.Image)
        Me.ToolStripButton_Alerterparmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_Alerterparmail.Name = "ToolStripButton_Alerterparmail"
        Me.ToolStripButton_Alerterparmail.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripButton_Alerterparmail.Text = "Alerter par mail..."
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripButton8.Text = "Créer/Lire un rapport..."
        '
        'ToolStripButton_ZENRETIX_maps
        '
        Me.ToolStripButton_ZENRETIX_maps.Image = CType(resources.GetObject("ToolStripButton_ZENRETIX_maps.Image"), System.Drawing.Image)
        Me.ToolStripButton_ZENRETIX_maps.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_ZENRETIX_maps.Name = "ToolStripButton_ZENRETIX_maps"
        Me.ToolStripButton_ZENRETIX_maps.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripButton_ZENRETIX_maps.Text = "Rechercher une carte..."
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator20.Visible = False
        '
        'Vérification_arrêt_incorrect
        '
        Me.Vérification_arrêt_incorrect.Interval = 4000
        '
        'Gestion_arrêt_incorrect
        '
        Me.Gestion_arrêt_incorrect.Enabled = True
        Me.Gestion_arrêt_incorrect.Interval = 10000
        '
        'Vérification_licence_produit
        '
        Me.Vérification_licence_produit.Interval = 1500
        '
        'Timer1_alerte
        '
        Me.Timer1_alerte.Interval = 1000
        '
        'Timer2_alerte
        '
        Me.Timer2_alerte.Interval = 1000
        '
        'Timer3_alerte_global
        '
        Me.Timer3_alerte_global.Interval = 60000
        '
        'Icônes_pression
        '
        Me.Icônes_pression.ImageStream = CType(resources.GetObject("Icônes_pression.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icônes_pression.TransparentColor = System.Drawing.SystemColors.ControlLightLight
        Me.Icônes_pression.Images.SetKeyName(0, "PR-10.bmp")
        Me.Icônes_pression.Images.SetKeyName(1, "PR-5.bmp")
        Me.Icônes_pression.Images.SetKeyName(2, "PR0.bmp")
        Me.Icônes_pression.Images.SetKeyName(3, "PR5.bmp")
        Me.Icônes_pression.Images.SetKeyName(4, "PR10.bmp")
        Me.Icônes_pression.Images.SetKeyName(5, "PR15.bmp")
        Me.Icônes_pression.Images.SetKeyName(6, "_18.ND.bmp")
        '
        'Icônes_vent
        '
        Me.Icônes_vent.ImageStream = CType(resources.GetObject("Icônes_vent.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Icônes_vent.TransparentColor = System.Drawing.Color.Transparent
        Me.Icônes_vent.Images.SetKeyName(0, "_00.N.bmp")
        Me.Icônes_vent.Images.SetKeyName(1, "_01.NNE.bmp")
        Me.Icônes_vent.Images.SetKeyName(2, "_02.NE.bmp")
        Me.Icônes_vent.Images.SetKeyName(3, "_03.ENE.bmp")
        Me.Icônes_vent.Images.SetKeyName(4, "_04.E.bmp")
        Me.Icônes_vent.Images.SetKeyName(5, "_05.ESE.bmp")
        Me.Icônes_vent.Images.SetKeyName(6, "_06.SE.bmp")
        Me.Icônes_vent.Images.SetKeyName(7, "_07.SSE.bmp")
        Me.Icônes_vent.Images.SetKeyName(8, "_08.S.bmp")
        Me.Icônes_vent.Images.SetKeyName(9, "_09.SSO.bmp")
        Me.Icônes_vent.Images.SetKeyName(10, "_10.SO.bmp")
        Me.Icônes_vent.Images.SetKeyName(11, "_11.OSO.bmp")
        Me.Icônes_vent.Images.SetKeyName(12, "_12.O.bmp")
        Me.Icônes_vent.Images.SetKeyName(13, "_13.ONO.bmp")
        Me.Icônes_vent.Images.SetKeyName(14, "_14.NO.bmp")
        Me.Icônes_vent.Images.SetKeyName(15, "_15.NNO.bmp")
        Me.Icônes_vent.Images.SetKeyName(16, "_16.VAR.bmp")
        Me.Icônes_vent.Images.SetKeyName(17, "_17.NULL.bmp")
        Me.Icônes_vent.Images.SetKeyName(18, "_18.ND.bmp")
        '
        'ToolTip_explication
        '
        Me.ToolTip_explication.AutoPopDelay = 20000
        Me.ToolTip_explication.InitialDelay = 1
        Me.ToolTip_explication.IsBalloon = True
        Me.ToolTip_explication.ReshowDelay = 100
        Me.ToolTip_explication.StripAmpersands = True
        Me.ToolTip_explication.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip_explication.ToolTipTitle = "Pour comprendre les cartes"
        '
        'Voir_grand
        '
        Me.Voir_grand.BackgroundImage = CType(resources.GetObject("Voir_grand.BackgroundImage"), System.Drawing.Image)
        Me.Voir_grand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Voir_grand.Image = CType(resources.GetObject("Voir_grand.Image"), System.Drawing.Image)
        Me.Voir_grand.Location = New System.Drawing.Point(334, 20)
        Me.Voir_grand.Name = "Voir_grand"
        Me.Voir_grand.Size = New System.Drawing.Size(32, 32)
        Me.Voir_grand.TabIndex = 128
        Me.Voir_grand.TabStop = False
        Me.Click_texte.SetToolTip(Me.Voir_grand, "Vous permet d'agrandir ou de réduire la fenetre afin de mieux voir les cartes mét" & _
                "éorologiques selon votre résolution.")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Switch_home
        '
        Me.Switch_home.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_home.Image = CType(resources.GetObject("Switch_home.Image"), System.Drawing.Image)
        Me.Switch_home.Location = New System.Drawing.Point(12, 30)
        Me.Switch_home.Name = "Switch_home"
        Me.Switch_home.Size = New System.Drawing.Size(48, 46)
        Me.Switch_home.TabIndex = 19
        Me.Switch_home.TabStop = False
        Me.Click_texte.SetToolTip(Me.Switch_home, "Passez à l'affichage de l'accueil")
        '
        'Switch_cartes
        '
        Me.Switch_cartes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_cartes.Image = CType(resources.GetObject("Switch_cartes.Image"), System.Drawing.Image)
        Me.Switch_cartes.Location = New System.Drawing.Point(60, 30)
        Me.Switch_cartes.Name = "Switch_cartes"
        Me.Switch_cartes.Size = New System.Drawing.Size(48, 46)
        Me.Switch_cartes.TabIndex = 20
        Me.Switch_cartes.TabStop = False
        Me.Click_texte.SetToolTip(Me.Switch_cartes, "Passez à l'affichage des cartes")
        '
        'TC_Home
        '
        Me.TC_Home.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC_Home.Controls.Add(Me.TP_accueil)
        Me.TC_Home.Controls.Add(Me.TP_cartes)
        Me.TC_Home.Location = New System.Drawing.Point(8, 53)
        Me.TC_Home.MaximumSize = New System.Drawing.Size(1440, 900)
        Me.TC_Home.Name = "TC_Home"
        Me.TC_Home.SelectedIndex = 0
        Me.TC_Home.Size = New System.Drawing.Size(1066, 582)
        Me.TC_Home.TabIndex = 21
        '
        'TP_accueil
        '
        Me.TP_accueil.AutoScroll = True
        Me.TP_accueil.Controls.Add(Me.couché_texte)
        Me.TP_accueil.Controls.Add(Me.levée_texte)
        Me.TP_accueil.Controls.Add(Me.PictureBox15)
        Me.TP_accueil.Controls.Add(Me.PictureBox14)
        Me.TP_accueil.Controls.Add(Me.PictureBox13)
        Me.TP_accueil.Controls.Add(Me.PictureBox12)
        Me.TP_accueil.Controls.Add(Me.PictureBox11)
        Me.TP_accueil.Controls.Add(Me.Panel_meteo5jrs)
        Me.TP_accueil.Controls.Add(Me.Location_texte)
        Me.TP_accueil.Controls.Add(Me.Changer_ville)
        Me.TP_accueil.Controls.Add(Me.Panel1)
        Me.TP_accueil.Controls.Add(Me.PictureBox10)
        Me.TP_accueil.Controls.Add(Me.PictureBox9)
        Me.TP_accueil.Controls.Add(Me.PictureBox8)
        Me.TP_accueil.Controls.Add(Me.PictureBox5)
        Me.TP_accueil.Controls.Add(Me.température_basse)
        Me.TP_accueil.Controls.Add(Me.température_haute)
        Me.TP_accueil.Controls.Add(Me.Label21)
        Me.TP_accueil.Controls.Add(Me.Label20)
        Me.TP_accueil.Controls.Add(Me.précipitation_dernière_heure)
        Me.TP_accueil.Controls.Add(Me.Label19)
        Me.TP_accueil.Controls.Add(Me.Link_alerte)
        Me.TP_accueil.Controls.Add(Me.cartes8)
        Me.TP_accueil.Controls.Add(Me.PictureBox_sauvegarde)
        Me.TP_accueil.Controls.Add(Me.WebBrowser_pubflash)
        Me.TP_accueil.Controls.Add(Me.Label6)
        Me.TP_accueil.Controls.Add(Me.image_facebookshare)
        Me.TP_accueil.Controls.Add(Me.PictureBox2)
        Me.TP_accueil.Controls.Add(Me.cartes7)
        Me.TP_accueil.Controls.Add(Me.cartes6)
        Me.TP_accueil.Controls.Add(Me.cartes5)
        Me.TP_accueil.Controls.Add(Me.cartes4)
        Me.TP_accueil.Controls.Add(Me.cartes3)
        Me.TP_accueil.Controls.Add(Me.cartes2)
        Me.TP_accueil.Controls.Add(Me.cartes1)
        Me.TP_accueil.Controls.Add(Me.cartes0)
        Me.TP_accueil.Controls.Add(Me.text_alerte_en_cours)
        Me.TP_accueil.Controls.Add(Me.Image_actualisation_ville_module_météo)
        Me.TP_accueil.Controls.Add(Me.texte_nouveau1)
        Me.TP_accueil.Controls.Add(Me.LinkLabel4)
        Me.TP_accueil.Controls.Add(Me.LinkLabel3)
        Me.TP_accueil.Controls.Add(Me.LinkLabel2)
        Me.TP_accueil.Controls.Add(Me.LinkLabel1)
        Me.TP_accueil.Controls.Add(Me.pubs_accueil)
        Me.TP_accueil.Controls.Add(Me.dernier_avis_alerte)
        Me.TP_accueil.Controls.Add(Me.Conditions_actuelles)
        Me.TP_accueil.Controls.Add(Me.rosée_resultat)
        Me.TP_accueil.Controls.Add(Me.direction_vent)
        Me.TP_accueil.Controls.Add(Me.saviez_vous)
        Me.TP_accueil.Controls.Add(Me.indiceUV_resultat)
        Me.TP_accueil.Controls.Add(Me.Actualites)
        Me.TP_accueil.Controls.Add(Me.precipitation_resultat)
        Me.TP_accueil.Controls.Add(Me.Label2)
        Me.TP_accueil.Controls.Add(Me.Label3)
        Me.TP_accueil.Controls.Add(Me.TabControl11)
        Me.TP_accueil.Controls.Add(Me.observation_heure)
        Me.TP_accueil.Controls.Add(Me.visibilité_resultat)
        Me.TP_accueil.Controls.Add(Me.température_resentie_résultat)
        Me.TP_accueil.Controls.Add(Me.levée_couché)
        Me.TP_accueil.Controls.Add(Me.Button1)
        Me.TP_accueil.Controls.Add(Me.TEMPORAIRE)
        Me.TP_accueil.Controls.Add(Me.pression_resultat)
        Me.TP_accueil.Controls.Add(Me.vent_vitesse_resultat)
        Me.TP_accueil.Controls.Add(Me.Icone_météo)
        Me.TP_accueil.Controls.Add(Me.à_heure)
        Me.TP_accueil.Controls.Add(Me.logo_pression)
        Me.TP_accueil.Controls.Add(Me.ressentie_texte)
        Me.TP_accueil.Controls.Add(Me.vent_texte)
        Me.TP_accueil.Controls.Add(Me.pression_texte)
        Me.TP_accueil.Controls.Add(Me.humidité_resultat)
        Me.TP_accueil.Controls.Add(Me.rosée_texte)
        Me.TP_accueil.Controls.Add(Me.humidité_texte)
        Me.TP_accueil.Controls.Add(Me.visibilité_texte)
        Me.TP_accueil.Controls.Add(Me.vent_direction_resultat)
        Me.TP_accueil.Controls.Add(Me.pression_etat_resultat)
        Me.TP_accueil.Controls.Add(Me.Temperature_texte)
        Me.TP_accueil.Controls.Add(Me.Theme_accueil)
        Me.TP_accueil.Location = New System.Drawing.Point(4, 22)
        Me.TP_accueil.Name = "TP_accueil"
        Me.TP_accueil.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_accueil.Size = New System.Drawing.Size(1058, 556)
        Me.TP_accueil.TabIndex = 0
        Me.TP_accueil.Text = "TP_accueil"
        Me.TP_accueil.UseVisualStyleBackColor = True
        '
        'couché_texte
        '
        Me.couché_texte.AutoSize = True
        Me.couché_texte.BackColor = System.Drawing.Color.Transparent
        Me.couché_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.couché_texte.ForeColor = System.Drawing.Color.MidnightBlue
        Me.couché_texte.Location = New System.Drawing.Point(270, 301)
        Me.couché_texte.Name = "couché_texte"
        Me.couché_texte.Size = New System.Drawing.Size(25, 13)
        Me.couché_texte.TabIndex = 137
        Me.couché_texte.Tag = "LBL_SUNSET"
        Me.couché_texte.Text = "ND"
        Me.Explications_termes_météo.SetToolTip(Me.couché_texte, "Coucher du Soleil")
        '
        'levée_texte
        '
        Me.levée_texte.AutoSize = True
        Me.levée_texte.BackColor = System.Drawing.Color.Transparent
        Me.levée_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.levée_texte.ForeColor = System.Drawing.Color.Coral
        Me.levée_texte.Location = New System.Drawing.Point(270, 288)
        Me.levée_texte.Name = "levée_texte"
        Me.levée_texte.Size = New System.Drawing.Size(25, 13)
        Me.levée_texte.TabIndex = 136
        Me.levée_texte.Tag = "LBL_SUNRISE"
        Me.levée_texte.Text = "ND"
        Me.Explications_termes_météo.SetToolTip(Me.levée_texte, "Lever du Soleil")
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(253, 300)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 225
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Tag = "PBX_PR"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(253, 286)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 224
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Tag = "PBX_PR"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(450, 323)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(8, 4)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 223
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Tag = "PBX_PR"
        Me.Explications_termes_météo.SetToolTip(Me.PictureBox13, "Afficher/fermer la météo à 5 jours...")
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(603, 112)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(58, 13)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 200
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(410, 322)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(248, 1)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 199
        Me.PictureBox11.TabStop = False
        '
        'Panel_meteo5jrs
        '
        Me.Panel_meteo5jrs.Controls.Add(Me.precip_f5)
        Me.Panel_meteo5jrs.Controls.Add(Me.temp_f5)
        Me.Panel_meteo5jrs.Controls.Add(Me.texte_f5)
        Me.Panel_meteo5jrs.Controls.Add(Me.jour_f5)
        Me.Panel_meteo5jrs.Controls.Add(Me.precip_f4)
        Me.Panel_meteo5jrs.Controls.Add(Me.temp_f4)
        Me.Panel_meteo5jrs.Controls.Add(Me.texte_f4)
        Me.Panel_meteo5jrs.Controls.Add(Me.jour_f4)
        Me.Panel_meteo5jrs.Controls.Add(Me.precip_f3)
        Me.Panel_meteo5jrs.Controls.Add(Me.temp_f3)
        Me.Panel_meteo5jrs.Controls.Add(Me.texte_f3)
        Me.Panel_meteo5jrs.Controls.Add(Me.jour_f3)
        Me.Panel_meteo5jrs.Controls.Add(Me.precip_f2)
        Me.Panel_meteo5jrs.Controls.Add(Me.temp_f2)
        Me.Panel_meteo5jrs.Controls.Add(Me.texte_f2)
        Me.Panel_meteo5jrs.Controls.Add(Me.jour_f2)
        Me.Panel_meteo5jrs.Controls.Add(Me.precip_f1)
        Me.Panel_meteo5jrs.Controls.Add(Me.temp_f1)
        Me.Panel_meteo5jrs.Controls.Add(Me.texte_f1)
        Me.Panel_meteo5jrs.Controls.Add(Me.jour_f1)
        Me.Panel_meteo5jrs.Controls.Add(Me.skycode_f5)
        Me.Panel_meteo5jrs.Controls.Add(Me.skycode_f4)
        Me.Panel_meteo5jrs.Controls.Add(Me.skycode_f3)
        Me.Panel_meteo5jrs.Controls.Add(Me.skycode_f2)
        Me.Panel_meteo5jrs.Controls.Add(Me.skycode_f1)
        Me.Panel_meteo5jrs.Location = New System.Drawing.Point(241, 329)
        Me.Panel_meteo5jrs.Name = "Panel_meteo5jrs"
        Me.Panel_meteo5jrs.Size = New System.Drawing.Size(421, 126)
        Me.Panel_meteo5jrs.TabIndex = 198
        Me.Panel_meteo5jrs.Visible = False
        '
        'precip_f5
        '
        Me.precip_f5.BackColor = System.Drawing.Color.White
        Me.precip_f5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precip_f5.Location = New System.Drawing.Point(346, 109)
        Me.precip_f5.Name = "precip_f5"
        Me.precip_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.precip_f5.Size = New System.Drawing.Size(76, 13)
        Me.precip_f5.TabIndex = 222
        Me.precip_f5.Tag = "TXT_WIND"
        Me.precip_f5.Text = "ND"
        Me.precip_f5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_f5
        '
        Me.temp_f5.BackColor = System.Drawing.Color.White
        Me.temp_f5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.temp_f5.Location = New System.Drawing.Point(346, 95)
        Me.temp_f5.Name = "temp_f5"
        Me.temp_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temp_f5.Size = New System.Drawing.Size(76, 13)
        Me.temp_f5.TabIndex = 221
        Me.temp_f5.Tag = "TXT_WIND"
        Me.temp_f5.Text = "ND / ND"
        Me.temp_f5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'texte_f5
        '
        Me.texte_f5.BackColor = System.Drawing.Color.White
        Me.texte_f5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.texte_f5.Location = New System.Drawing.Point(346, 67)
        Me.texte_f5.Name = "texte_f5"
        Me.texte_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_f5.Size = New System.Drawing.Size(76, 27)
        Me.texte_f5.TabIndex = 220
        Me.texte_f5.Tag = "TXT_WIND"
        Me.texte_f5.Text = "ND"
        Me.texte_f5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jour_f5
        '
        Me.jour_f5.BackColor = System.Drawing.Color.White
        Me.jour_f5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jour_f5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.jour_f5.Location = New System.Drawing.Point(357, 51)
        Me.jour_f5.Name = "jour_f5"
        Me.jour_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jour_f5.Size = New System.Drawing.Size(54, 13)
        Me.jour_f5.TabIndex = 219
        Me.jour_f5.Tag = "TXT_WIND"
        Me.jour_f5.Text = "ND"
        Me.jour_f5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'precip_f4
        '
        Me.precip_f4.BackColor = System.Drawing.Color.White
        Me.precip_f4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precip_f4.Location = New System.Drawing.Point(261, 109)
        Me.precip_f4.Name = "precip_f4"
        Me.precip_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.precip_f4.Size = New System.Drawing.Size(76, 13)
        Me.precip_f4.TabIndex = 218
        Me.precip_f4.Tag = "TXT_WIND"
        Me.precip_f4.Text = "ND"
        Me.precip_f4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_f4
        '
        Me.temp_f4.BackColor = System.Drawing.Color.White
        Me.temp_f4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.temp_f4.Location = New System.Drawing.Point(261, 95)
        Me.temp_f4.Name = "temp_f4"
        Me.temp_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temp_f4.Size = New System.Drawing.Size(76, 13)
        Me.temp_f4.TabIndex = 217
        Me.temp_f4.Tag = "TXT_WIND"
        Me.temp_f4.Text = "ND / ND"
        Me.temp_f4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'texte_f4
        '
        Me.texte_f4.BackColor = System.Drawing.Color.White
        Me.texte_f4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.texte_f4.Location = New System.Drawing.Point(261, 67)
        Me.texte_f4.Name = "texte_f4"
        Me.texte_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_f4.Size = New System.Drawing.Size(76, 27)
        Me.texte_f4.TabIndex = 216
        Me.texte_f4.Tag = "TXT_WIND"
        Me.texte_f4.Text = "ND"
        Me.texte_f4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jour_f4
        '
        Me.jour_f4.BackColor = System.Drawing.Color.White
    End Sub
End Class
