Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'visibilité_resultat
        '
        Me.visibilité_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visibilité_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.visibilité_resultat.Location = New System.Drawing.Point(453, 284)
        Me.visibilité_resultat.Name = "visibilité_resultat"
        Me.visibilité_resultat.Size = New System.Drawing.Size(25, 13)
        Me.visibilité_resultat.TabIndex = 140
        Me.visibilité_resultat.Tag = "LBL_VISIBILITY"
        Me.visibilité_resultat.Text = "ND"
        '
        'température_resentie_résultat
        '
        Me.température_resentie_résultat.BackColor = System.Drawing.Color.White
        Me.température_resentie_résultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.température_resentie_résultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.température_resentie_résultat.Location = New System.Drawing.Point(624, 210)
        Me.température_resentie_résultat.Name = "température_resentie_résultat"
        Me.température_resentie_résultat.Size = New System.Drawing.Size(45, 13)
        Me.température_resentie_résultat.TabIndex = 155
        Me.température_resentie_résultat.Tag = "LBL_CHILL"
        Me.température_resentie_résultat.Text = "ND"
        Me.température_resentie_résultat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'levée_couché
        '
        Me.levée_couché.BackColor = System.Drawing.Color.Transparent
        Me.levée_couché.Image = CType(resources.GetObject("levée_couché.Image"), System.Drawing.Image)
        Me.levée_couché.Location = New System.Drawing.Point(247, 286)
        Me.levée_couché.Name = "levée_couché"
        Me.levée_couché.Size = New System.Drawing.Size(32, 29)
        Me.levée_couché.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.levée_couché.TabIndex = 154
        Me.levée_couché.TabStop = False
        Me.levée_couché.Tag = "PBX_PR"
        Me.levée_couché.Visible = False
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(635, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 23)
        Me.Button1.TabIndex = 156
        Me.Click_texte.SetToolTip(Me.Button1, "Permet d'actualiser les données météo de la ville choisie.")
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TEMPORAIRE
        '
        Me.TEMPORAIRE.AutoSize = True
        Me.TEMPORAIRE.Location = New System.Drawing.Point(246, 143)
        Me.TEMPORAIRE.Name = "TEMPORAIRE"
        Me.TEMPORAIRE.Size = New System.Drawing.Size(30, 13)
        Me.TEMPORAIRE.TabIndex = 151
        Me.TEMPORAIRE.Text = "temp"
        Me.TEMPORAIRE.Visible = False
        '
        'pression_resultat
        '
        Me.pression_resultat.AutoSize = True
        Me.pression_resultat.BackColor = System.Drawing.Color.White
        Me.pression_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pression_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.pression_resultat.Location = New System.Drawing.Point(453, 252)
        Me.pression_resultat.Name = "pression_resultat"
        Me.pression_resultat.Size = New System.Drawing.Size(25, 13)
        Me.pression_resultat.TabIndex = 134
        Me.pression_resultat.Tag = "LBL_PRESSURE"
        Me.pression_resultat.Text = "ND"
        '
        'vent_vitesse_resultat
        '
        Me.vent_vitesse_resultat.AutoSize = True
        Me.vent_vitesse_resultat.BackColor = System.Drawing.Color.White
        Me.vent_vitesse_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vent_vitesse_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.vent_vitesse_resultat.Location = New System.Drawing.Point(438, 236)
        Me.vent_vitesse_resultat.Name = "vent_vitesse_resultat"
        Me.vent_vitesse_resultat.Size = New System.Drawing.Size(25, 13)
        Me.vent_vitesse_resultat.TabIndex = 138
        Me.vent_vitesse_resultat.Tag = "LBL_WIND_SPD"
        Me.vent_vitesse_resultat.Text = "ND"
        '
        'Icone_météo
        '
        Me.Icone_météo.BackColor = System.Drawing.Color.Transparent
        Me.Icone_météo.ContextMenuStrip = Me.ContextMenu_météo
        Me.Icone_météo.Image = CType(resources.GetObject("Icone_météo.Image"), System.Drawing.Image)
        Me.Icone_météo.Location = New System.Drawing.Point(247, 143)
        Me.Icone_météo.Name = "Icone_météo"
        Me.Icone_météo.Size = New System.Drawing.Size(150, 150)
        Me.Icone_météo.TabIndex = 150
        Me.Icone_météo.TabStop = False
        Me.Click_texte.SetToolTip(Me.Icone_météo, "?> Clique droit pour plus d'options.")
        '
        'ContextMenu_météo
        '
        Me.ContextMenu_météo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem, Me.WidgetMétéoDeVotreVilleToolStripMenuItem, Me.SuggérerLajoutDuneVilleToolStripMenuItem, Me.ToolStripSeparator30, Me.PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem, Me.ToolStripSeparator25, Me.EnregistrerLeBulletinMétéoToolStripMenuItem, Me.ToolStripSeparator41, Me.IcônesMétéoSimplesEn2DToolStripMenuItem, Me.IcônesMétéoEn3DToolStripMenuItem})
        Me.ContextMenu_météo.Name = "ContextMenu_météo"
        Me.ContextMenu_météo.Size = New System.Drawing.Size(320, 176)
        '
        'VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem
        '
        Me.VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Image = CType(resources.GetObject("VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Name = "VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem"
        Me.VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem.Text = "Voir la météo de votre ville en ligne..."
        '
        'WidgetMétéoDeVotreVilleToolStripMenuItem
        '
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem.Name = "WidgetMétéoDeVotreVilleToolStripMenuItem"
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.WidgetMétéoDeVotreVilleToolStripMenuItem.Text = "Widget météo de votre ville"
        '
        'SuggérerLajoutDuneVilleToolStripMenuItem
        '
        Me.SuggérerLajoutDuneVilleToolStripMenuItem.Name = "SuggérerLajoutDuneVilleToolStripMenuItem"
        Me.SuggérerLajoutDuneVilleToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.SuggérerLajoutDuneVilleToolStripMenuItem.Text = "Suggérer l'ajout d'une ville..."
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(316, 6)
        '
        'PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem
        '
        Me.PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Image = CType(resources.GetObject("PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Name = "PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem"
        Me.PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem.Text = "Partager la météo de votre ville sur Facebook..."
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(316, 6)
        '
        'EnregistrerLeBulletinMétéoToolStripMenuItem
        '
        Me.EnregistrerLeBulletinMétéoToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerLeBulletinMétéoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerLeBulletinMétéoToolStripMenuItem.Name = "EnregistrerLeBulletinMétéoToolStripMenuItem"
        Me.EnregistrerLeBulletinMétéoToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.EnregistrerLeBulletinMétéoToolStripMenuItem.Text = "Enregistrer le bulletin météo"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(316, 6)
        '
        'IcônesMétéoSimplesEn2DToolStripMenuItem
        '
        Me.IcônesMétéoSimplesEn2DToolStripMenuItem.Name = "IcônesMétéoSimplesEn2DToolStripMenuItem"
        Me.IcônesMétéoSimplesEn2DToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.IcônesMétéoSimplesEn2DToolStripMenuItem.Text = "Icônes météo simples en 2D"
        '
        'IcônesMétéoEn3DToolStripMenuItem
        '
        Me.IcônesMétéoEn3DToolStripMenuItem.Checked = True
        Me.IcônesMétéoEn3DToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IcônesMétéoEn3DToolStripMenuItem.Name = "IcônesMétéoEn3DToolStripMenuItem"
        Me.IcônesMétéoEn3DToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.IcônesMétéoEn3DToolStripMenuItem.Text = "Icônes météo complexes en 3D"
        '
        'à_heure
        '
        Me.à_heure.AutoSize = True
        Me.à_heure.BackColor = System.Drawing.Color.White
        Me.à_heure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.à_heure.Location = New System.Drawing.Point(249, 121)
        Me.à_heure.Name = "à_heure"
        Me.à_heure.Size = New System.Drawing.Size(108, 13)
        Me.à_heure.TabIndex = 152
        Me.à_heure.Text = "Conditions relevées à"
        Me.Explications_termes_météo.SetToolTip(Me.à_heure, "Indique l'heure à laquelle les conditions météorologiques ont été rélevées")
        '
        'logo_pression
        '
        Me.logo_pression.BackColor = System.Drawing.Color.White
        Me.logo_pression.Image = CType(resources.GetObject("logo_pression.Image"), System.Drawing.Image)
        Me.logo_pression.Location = New System.Drawing.Point(613, 232)
        Me.logo_pression.Name = "logo_pression"
        Me.logo_pression.Size = New System.Drawing.Size(15, 15)
        Me.logo_pression.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo_pression.TabIndex = 149
        Me.logo_pression.TabStop = False
        Me.logo_pression.Tag = "PBX_PR"
        Me.logo_pression.Visible = False
        '
        'ressentie_texte
        '
        Me.ressentie_texte.AutoSize = True
        Me.ressentie_texte.BackColor = System.Drawing.Color.White
        Me.ressentie_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.ressentie_texte.Location = New System.Drawing.Point(568, 210)
        Me.ressentie_texte.Name = "ressentie_texte"
        Me.ressentie_texte.Size = New System.Drawing.Size(63, 13)
        Me.ressentie_texte.TabIndex = 146
        Me.ressentie_texte.Tag = "TXT_CHILL"
        Me.ressentie_texte.Text = "Ressentie :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.ressentie_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vent_texte
        '
        Me.vent_texte.AutoSize = True
        Me.vent_texte.BackColor = System.Drawing.Color.White
        Me.vent_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.vent_texte.Location = New System.Drawing.Point(406, 236)
        Me.vent_texte.Name = "vent_texte"
        Me.vent_texte.Size = New System.Drawing.Size(38, 13)
        Me.vent_texte.TabIndex = 148
        Me.vent_texte.Tag = "TXT_WIND"
        Me.vent_texte.Text = "Vent :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.vent_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pression_texte
        '
        Me.pression_texte.AutoSize = True
        Me.pression_texte.BackColor = System.Drawing.Color.White
        Me.pression_texte.Cursor = System.Windows.Forms.Cursors.Help
        Me.pression_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pression_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.pression_texte.Location = New System.Drawing.Point(406, 252)
        Me.pression_texte.Name = "pression_texte"
        Me.pression_texte.Size = New System.Drawing.Size(53, 13)
        Me.pression_texte.TabIndex = 147
        Me.pression_texte.Tag = "TXT_PRESSURE"
        Me.pression_texte.Text = "Pression:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.pression_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Explications_termes_météo.SetToolTip(Me.pression_texte, resources.GetString("pression_texte.ToolTip"))
        '
        'humidité_resultat
        '
        Me.humidité_resultat.AutoSize = True
        Me.humidité_resultat.BackColor = System.Drawing.Color.White
        Me.humidité_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.humidité_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.humidité_resultat.Location = New System.Drawing.Point(457, 268)
        Me.humidité_resultat.Name = "humidité_resultat"
        Me.humidité_resultat.Size = New System.Drawing.Size(25, 13)
        Me.humidité_resultat.TabIndex = 143
        Me.humidité_resultat.Tag = "LBL_HUMIDITY"
        Me.humidité_resultat.Text = "ND"
        '
        'rosée_texte
        '
        Me.rosée_texte.AutoSize = True
        Me.rosée_texte.BackColor = System.Drawing.Color.White
        Me.rosée_texte.Cursor = System.Windows.Forms.Cursors.Help
        Me.rosée_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rosée_texte.Location = New System.Drawing.Point(530, 252)
        Me.rosée_texte.Name = "rosée_texte"
        Me.rosée_texte.Size = New System.Drawing.Size(84, 13)
        Me.rosée_texte.TabIndex = 145
        Me.rosée_texte.Tag = "TXT_DEW_POINT"
        Me.rosée_texte.Text = "Point de rosée :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.rosée_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Explications_termes_météo.SetToolTip(Me.rosée_texte, resources.GetString("rosée_texte.ToolTip"))
        '
        'humidité_texte
        '
        Me.humidité_texte.AutoSize = True
        Me.humidité_texte.BackColor = System.Drawing.Color.White
        Me.humidité_texte.Cursor = System.Windows.Forms.Cursors.Help
        Me.humidité_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.humidité_texte.Location = New System.Drawing.Point(406, 268)
        Me.humidité_texte.Name = "humidité_texte"
        Me.humidité_texte.Size = New System.Drawing.Size(57, 13)
        Me.humidité_texte.TabIndex = 142
        Me.humidité_texte.Tag = "TXT_HUMIDITY"
        Me.humidité_texte.Text = "Humidité :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.humidité_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Explications_termes_météo.SetToolTip(Me.humidité_texte, resources.GetString("humidité_texte.ToolTip"))
        '
        'visibilité_texte
        '
        Me.visibilité_texte.AutoSize = True
        Me.visibilité_texte.BackColor = System.Drawing.Color.White
        Me.visibilité_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.visibilité_texte.Location = New System.Drawing.Point(406, 284)
        Me.visibilité_texte.Name = "visibilité_texte"
        Me.visibilité_texte.Size = New System.Drawing.Size(53, 13)
        Me.visibilité_texte.TabIndex = 141
        Me.visibilité_texte.Tag = "TXT_VISIBILITY"
        Me.visibilité_texte.Text = "Visibilité :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.visibilité_texte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vent_direction_resultat
        '
        Me.vent_direction_resultat.AutoSize = True
        Me.vent_direction_resultat.BackColor = System.Drawing.Color.White
        Me.vent_direction_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vent_direction_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.vent_direction_resultat.Location = New System.Drawing.Point(550, 236)
        Me.vent_direction_resultat.Name = "vent_direction_resultat"
        Me.vent_direction_resultat.Size = New System.Drawing.Size(29, 13)
        Me.vent_direction_resultat.TabIndex = 139
        Me.vent_direction_resultat.Tag = "LBL_WIND_DIR"
        Me.vent_direction_resultat.Text = " ND"
        Me.vent_direction_resultat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pression_etat_resultat
        '
        Me.pression_etat_resultat.BackColor = System.Drawing.Color.White
        Me.pression_etat_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pression_etat_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.pression_etat_resultat.Location = New System.Drawing.Point(630, 234)
        Me.pression_etat_resultat.Name = "pression_etat_resultat"
        Me.pression_etat_resultat.Size = New System.Drawing.Size(39, 13)
        Me.pression_etat_resultat.TabIndex = 135
        Me.pression_etat_resultat.Tag = "LBL_PRESS_TEND"
        Me.pression_etat_resultat.Text = "ND"
        Me.pression_etat_resultat.Visible = False
        '
        'Temperature_texte
        '
        Me.Temperature_texte.BackColor = System.Drawing.Color.White
        Me.Temperature_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature_texte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Temperature_texte.Location = New System.Drawing.Point(396, 169)
        Me.Temperature_texte.Name = "Temperature_texte"
        Me.Temperature_texte.Size = New System.Drawing.Size(166, 63)
        Me.Temperature_texte.TabIndex = 133
        Me.Temperature_texte.Tag = "LBL_TEMPERATURE"
        Me.Temperature_texte.Text = "ND"
        '
        'Theme_accueil
        '
        Me.Theme_accueil.Image = CType(resources.GetObject("Theme_accueil.Image"), System.Drawing.Image)
        Me.Theme_accueil.Location = New System.Drawing.Point(0, 0)
        Me.Theme_accueil.Name = "Theme_accueil"
        Me.Theme_accueil.Size = New System.Drawing.Size(1055, 553)
        Me.Theme_accueil.TabIndex = 126
        Me.Theme_accueil.TabStop = False
        '
        'TP_cartes
        '
        Me.TP_cartes.AutoScroll = True
        Me.TP_cartes.Controls.Add(Me.SkyImage)
        Me.TP_cartes.Controls.Add(Me.meteoconditions_cartes)
        Me.TP_cartes.Controls.Add(Me.meteoville_cartes)
        Me.TP_cartes.Controls.Add(Me.heure_UTC)
        Me.TP_cartes.Controls.Add(Me.heure_locale)
        Me.TP_cartes.Controls.Add(Me.PictureBox6)
        Me.TP_cartes.Controls.Add(Me.Voir_grand)
        Me.TP_cartes.Controls.Add(Me.resultat_verification_maj)
        Me.TP_cartes.Controls.Add(Me.resultat_verification_update)
        Me.TP_cartes.Controls.Add(Me.resultat_message_infos)
        Me.TP_cartes.Controls.Add(Me.resultat_message_alerte)
        Me.TP_cartes.Controls.Add(Me.TabControl1)
        Me.TP_cartes.Controls.Add(Me.fond_carte)
        Me.TP_cartes.Location = New System.Drawing.Point(4, 22)
        Me.TP_cartes.Name = "TP_cartes"
        Me.TP_cartes.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_cartes.Size = New System.Drawing.Size(1058, 556)
        Me.TP_cartes.TabIndex = 1
        Me.TP_cartes.Text = "TabPage11"
        Me.TP_cartes.UseVisualStyleBackColor = True
        '
        'SkyImage
        '
        Me.SkyImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SkyImage.BackgroundImage = CType(resources.GetObject("SkyImage.BackgroundImage"), System.Drawing.Image)
        Me.SkyImage.ContextMenuStrip = Me.ContextMenu_météo_cartes
        Me.SkyImage.ErrorImage = Nothing
        Me.SkyImage.InitialImage = Nothing
        Me.SkyImage.Location = New System.Drawing.Point(824, 12)
        Me.SkyImage.Name = "SkyImage"
        Me.SkyImage.Size = New System.Drawing.Size(144, 50)
        Me.SkyImage.TabIndex = 190
        Me.SkyImage.TabStop = False
        '
        'ContextMenu_météo_cartes
        '
        Me.ContextMenu_météo_cartes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualiserLesInformationsMétéorologiquesToolStripMenuItem})
        Me.ContextMenu_météo_cartes.Name = "ContextMenu_météo_cartes"
        Me.ContextMenu_météo_cartes.Size = New System.Drawing.Size(317, 26)
        '
        'ActualiserLesInformationsMétéorologiquesToolStripMenuItem
        '
        Me.ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Image = CType(resources.GetObject("ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Name = "ActualiserLesInformationsMétéorologiquesToolStripMenuItem"
        Me.ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ActualiserLesInformationsMétéorologiquesToolStripMenuItem.Text = "Actualiser les informations météorologiques..."
        '
        'meteoconditions_cartes
        '
        Me.meteoconditions_cartes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meteoconditions_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meteoconditions_cartes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.meteoconditions_cartes.Image = CType(resources.GetObject("meteoconditions_cartes.Image"), System.Drawing.Image)
        Me.meteoconditions_cartes.Location = New System.Drawing.Point(970, 31)
        Me.meteoconditions_cartes.Name = "meteoconditions_cartes"
        Me.meteoconditions_cartes.Size = New System.Drawing.Size(74, 26)
        Me.meteoconditions_cartes.TabIndex = 192
        Me.meteoconditions_cartes.Text = "Généralement nuageux"
        Me.meteoconditions_cartes.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'meteoville_cartes
        '
        Me.meteoville_cartes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.meteoville_cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meteoville_cartes.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.meteoville_cartes.Image = CType(resources.GetObject("meteoville_cartes.Image"), System.Drawing.Image)
        Me.meteoville_cartes.Location = New System.Drawing.Point(943, 17)
        Me.meteoville_cartes.Name = "meteoville_cartes"
        Me.meteoville_cartes.Size = New System.Drawing.Size(99, 14)
        Me.meteoville_cartes.TabIndex = 191
        Me.meteoville_cartes.Text = "Bordeaux"
        Me.meteoville_cartes.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'heure_UTC
        '
        Me.heure_UTC.AutoSize = True
        Me.heure_UTC.BackColor = System.Drawing.SystemColors.Control
        Me.heure_UTC.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heure_UTC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.heure_UTC.Image = CType(resources.GetObject("heure_UTC.Image"), System.Drawing.Image)
        Me.heure_UTC.Location = New System.Drawing.Point(538, 8)
        Me.heure_UTC.Name = "heure_UTC"
        Me.heure_UTC.Size = New System.Drawing.Size(151, 26)
        Me.heure_UTC.TabIndex = 189
        Me.heure_UTC.Text = "10/10/10 15:10"
        '
        'heure_locale
        '
        Me.heure_locale.AutoSize = True
        Me.heure_locale.BackColor = System.Drawing.Color.Transparent
        Me.heure_locale.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heure_locale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.heure_locale.Image = CType(resources.GetObject("heure_locale.Image"), System.Drawing.Image)
        Me.heure_locale.Location = New System.Drawing.Point(538, 31)
        Me.heure_locale.Name = "heure_locale"
        Me.heure_locale.Size = New System.Drawing.Size(90, 26)
        Me.heure_locale.TabIndex = 188
        Me.heure_locale.Text = "15:15:15"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(411, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(144, 50)
        Me.PictureBox6.TabIndex = 129
        Me.PictureBox6.TabStop = False
        '
        'fond_carte
        '
        Me.fond_carte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fond_carte.Image = CType(resources.GetObject("fond_carte.Image"), System.Drawing.Image)
        Me.fond_carte.Location = New System.Drawing.Point(0, 0)
        Me.fond_carte.Name = "fond_carte"
        Me.fond_carte.Size = New System.Drawing.Size(1056, 565)
        Me.fond_carte.TabIndex = 127
        Me.fond_carte.TabStop = False
        '
        'bouton_passage_en_ligne
        '
        Me.bouton_passage_en_ligne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bouton_passage_en_ligne.Image = CType(resources.GetObject("bouton_passage_en_ligne.Image"), System.Drawing.Image)
        Me.bouton_passage_en_ligne.Location = New System.Drawing.Point(916, 26)
        Me.bouton_passage_en_ligne.Name = "bouton_passage_en_ligne"
        Me.bouton_passage_en_ligne.Size = New System.Drawing.Size(160, 23)
        Me.bouton_passage_en_ligne.TabIndex = 130
        Me.bouton_passage_en_ligne.Text = "Passer en mode ""en ligne"""
        Me.bouton_passage_en_ligne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bouton_passage_en_ligne.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bouton_passage_en_ligne.UseVisualStyleBackColor = True
        Me.bouton_passage_en_ligne.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Location = New System.Drawing.Point(99, 53)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(975, 23)
        Me.Panel4.TabIndex = 163
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(1, 53)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(11, 582)
        Me.Panel5.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(1, 628)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1077, 10)
        Me.Panel6.TabIndex = 164
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Location = New System.Drawing.Point(1067, 63)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 578)
        Me.Panel7.TabIndex = 1
        '
        'Aide_Show
        '
        Me.Aide_Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aide_Show.BackColor = System.Drawing.Color.Transparent
        Me.Aide_Show.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Aide_Show.Image = CType(resources.GetObject("Aide_Show.Image"), System.Drawing.Image)
        Me.Aide_Show.Location = New System.Drawing.Point(1058, 4)
        Me.Aide_Show.Name = "Aide_Show"
        Me.Aide_Show.Size = New System.Drawing.Size(16, 16)
        Me.Aide_Show.TabIndex = 167
        Me.Aide_Show.TabStop = False
        Me.Click_texte.SetToolTip(Me.Aide_Show, "Affiche l'aide de l'application")
        '
        'Testing_infos
        '
        Me.Testing_infos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Testing_infos.BackColor = System.Drawing.Color.Transparent
        Me.Testing_infos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Testing_infos.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Testing_infos.Location = New System.Drawing.Point(818, 4)
        Me.Testing_infos.Name = "Testing_infos"
        Me.Testing_infos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testing_infos.Size = New System.Drawing.Size(155, 16)
        Me.Testing_infos.TabIndex = 185
        Me.Testing_infos.Text = "For testing purposes only."
        Me.Testing_infos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Click_texte.SetToolTip(Me.Testing_infos, resources.GetString("Testing_infos.ToolTip"))
        Me.Testing_infos.Visible = False
        '
        'Explications_termes_météo
        '
        Me.Explications_termes_météo.AutoPopDelay = 15000
        Me.Explications_termes_météo.InitialDelay = 1000
        Me.Explications_termes_météo.ReshowDelay = 100
        '
        'PictureBox_testing
        '
        Me.PictureBox_testing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox_testing.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_testing.Image = CType(resources.GetObject("PictureBox_testing.Image"), System.Drawing.Image)
        Me.PictureBox_testing.Location = New System.Drawing.Point(803, 4)
        Me.PictureBox_testing.Name = "PictureBox_testing"
        Me.PictureBox_testing.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_testing.TabIndex = 187
        Me.PictureBox_testing.TabStop = False
        Me.PictureBox_testing.Visible = False
        '
        'Testing_infos2
        '
        Me.Testing_infos2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Testing_infos2.BackColor = System.Drawing.Color.Transparent
        Me.Testing_infos2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Testing_infos2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Testing_infos2.Location = New System.Drawing.Point(969, 4)
        Me.Testing_infos2.Name = "Testing_infos2"
        Me.Testing_infos2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Testing_infos2.Size = New System.Drawing.Size(89, 16)
        Me.Testing_infos2.TabIndex = 186
        Me.Testing_infos2.Text = "(Réservé à ZENRETIX)"
        Me.Testing_infos2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Testing_infos2.Visible = False
        '
        'Focus_mode
        '
        Me.Focus_mode.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.Focus_mode.AutoSize = True
        Me.Focus_mode.BackColor = System.Drawing.Color.White
        Me.Focus_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Focus_mode.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.Focus_mode.Location = New System.Drawing.Point(193, 33)
        Me.Focus_mode.Name = "Focus_mode"
        Me.Focus_mode.Size = New System.Drawing.Size(36, 13)
        Me.Focus_mode.TabIndex = 185
        Me.Focus_mode.TabStop = True
        Me.Focus_mode.Text = "Focus"
        Me.Focus_mode.Visible = False
        Me.Focus_mode.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'Ramasse_miettes
        '
        Me.Ramasse_miettes.Interval = 180000
        '
        'HeureUTCetlocale
        '
        Me.HeureUTCetlocale.Enabled = True
        '
        'Son_météo
        '
        Me.Son_météo.Enabled = True
        Me.Son_météo.Interval = 5000
        '
        'LireUnRapportMétéorologiqueToolStripMenuItem
        '
        Me.LireUnRapportMétéorologiqueToolStripMenuItem.Name = "LireUnRapportMétéorologiqueToolStripMenuItem"
        Me.LireUnRapportMétéorologiqueToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.LireUnRapportMétéorologiqueToolStripMenuItem.Text = "Lire un rapport météorologique"
        '
        'fenetre1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1079, 642)
        Me.Controls.Add(Me.Focus_mode)
        Me.Controls.Add(Me.Testing_infos2)
        Me.Controls.Add(Me.PictureBox_testing)
        Me.Controls.Add(Me.Testing_infos)
        Me.Controls.Add(Me.heure_picture)
        Me.Controls.Add(Me.heure)
        Me.Controls.Add(Me.Aide_Show)
        Me.Controls.Add(Me.bouton_passage_en_ligne)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Switch_cartes)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.miseajour_manuel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.texte_reactualisation_automatique)
        Me.Controls.Add(Me.miseajour_auto)
        Me.Controls.Add(Me.Switch_home)
        Me.Controls.Add(Me.texte_reactualisation_manuel)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Observations)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.previsions)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TC_Home)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fenetre1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX Surveillance météorologique 6.2 Professional"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ContextMenu_comparaison.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        CType(Me.Webbrowser_image_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        CType(Me.Webbrowser_image_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Webbrowser_image_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        Me.TabPage42.ResumeLayout(False)
        Me.TabPage42.PerformLayout()
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        Me.TabPage40.ResumeLayout(False)
        Me.TabPage40.PerformLayout()
        Me.TabPage39.ResumeLayout(False)
        Me.TabPage39.PerformLayout()
        Me.TabPage38.ResumeLayout(False)
        Me.TabPage38.PerformLayout()
        Me.TabPage36.ResumeLayout(False)
        Me.TabPage36.PerformLayout()
        Me.TabPage37.ResumeLayout(False)
        Me.TabPage37.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl13.ResumeLayout(False)
        Me.TabPage46.ResumeLayout(False)
        Me.TabPage47.ResumeLayout(False)
        Me.TabPage48.ResumeLayout(False)
        Me.TabControl12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage45.ResumeLayout(False)
        Me.TabPage49.ResumeLayout(False)
        Me.TabPage50.ResumeLayout(False)
        CType(Me.Aide2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aide1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Aide3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.Aide4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage51.ResumeLayout(False)
        Me.TabPage52.ResumeLayout(False)
        Me.TabPage53.ResumeLayout(False)
        Me.TabPage55.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        CType(Me.Aide5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_explication_relevé_au_sol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Aide7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Aide6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heure_picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miseajour_auto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miseajour_manuel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Voir_grand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch_home, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch_cartes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC_Home.ResumeLayout(False)
        Me.TP_accueil.ResumeLayout(False)
        Me.TP_accueil.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_meteo5jrs.ResumeLayout(False)
        CType(Me.skycode_f5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skycode_f4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skycode_f3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skycode_f2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skycode_f1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_sauvegarde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_facebookshare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cartes0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_alerte.ResumeLayout(False)
        CType(Me.Image_actualisation_ville_module_météo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pubs_accueil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_dern_alertes.ResumeLayout(False)
        CType(Me.direction_vent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_actus.ResumeLayout(False)
        Me.TabControl11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage33.ResumeLayout(False)
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage44.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.levée_couché, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Icone_météo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_météo.ResumeLayout(False)
        CType(Me.logo_pression, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Theme_accueil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_cartes.ResumeLayout(False)
        Me.TP_cartes.PerformLayout()
        CType(Me.SkyImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu_météo_cartes.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fond_carte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Aide_Show, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_testing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
