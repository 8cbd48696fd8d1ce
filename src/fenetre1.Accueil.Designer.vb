Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.jour_f4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jour_f4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.jour_f4.Location = New System.Drawing.Point(272, 51)
        Me.jour_f4.Name = "jour_f4"
        Me.jour_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jour_f4.Size = New System.Drawing.Size(54, 13)
        Me.jour_f4.TabIndex = 215
        Me.jour_f4.Tag = "TXT_WIND"
        Me.jour_f4.Text = "ND"
        Me.jour_f4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'precip_f3
        '
        Me.precip_f3.BackColor = System.Drawing.Color.White
        Me.precip_f3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precip_f3.Location = New System.Drawing.Point(176, 109)
        Me.precip_f3.Name = "precip_f3"
        Me.precip_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.precip_f3.Size = New System.Drawing.Size(76, 13)
        Me.precip_f3.TabIndex = 214
        Me.precip_f3.Tag = "TXT_WIND"
        Me.precip_f3.Text = "ND"
        Me.precip_f3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_f3
        '
        Me.temp_f3.BackColor = System.Drawing.Color.White
        Me.temp_f3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.temp_f3.Location = New System.Drawing.Point(176, 95)
        Me.temp_f3.Name = "temp_f3"
        Me.temp_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temp_f3.Size = New System.Drawing.Size(76, 13)
        Me.temp_f3.TabIndex = 213
        Me.temp_f3.Tag = "TXT_WIND"
        Me.temp_f3.Text = "ND / ND"
        Me.temp_f3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'texte_f3
        '
        Me.texte_f3.BackColor = System.Drawing.Color.White
        Me.texte_f3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.texte_f3.Location = New System.Drawing.Point(176, 67)
        Me.texte_f3.Name = "texte_f3"
        Me.texte_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_f3.Size = New System.Drawing.Size(76, 27)
        Me.texte_f3.TabIndex = 212
        Me.texte_f3.Tag = "TXT_WIND"
        Me.texte_f3.Text = "ND"
        Me.texte_f3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jour_f3
        '
        Me.jour_f3.BackColor = System.Drawing.Color.White
        Me.jour_f3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jour_f3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.jour_f3.Location = New System.Drawing.Point(187, 51)
        Me.jour_f3.Name = "jour_f3"
        Me.jour_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jour_f3.Size = New System.Drawing.Size(54, 13)
        Me.jour_f3.TabIndex = 211
        Me.jour_f3.Tag = "TXT_WIND"
        Me.jour_f3.Text = "ND"
        Me.jour_f3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'precip_f2
        '
        Me.precip_f2.BackColor = System.Drawing.Color.White
        Me.precip_f2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precip_f2.Location = New System.Drawing.Point(89, 109)
        Me.precip_f2.Name = "precip_f2"
        Me.precip_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.precip_f2.Size = New System.Drawing.Size(76, 13)
        Me.precip_f2.TabIndex = 210
        Me.precip_f2.Tag = "TXT_WIND"
        Me.precip_f2.Text = "ND"
        Me.precip_f2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_f2
        '
        Me.temp_f2.BackColor = System.Drawing.Color.White
        Me.temp_f2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.temp_f2.Location = New System.Drawing.Point(89, 95)
        Me.temp_f2.Name = "temp_f2"
        Me.temp_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temp_f2.Size = New System.Drawing.Size(76, 13)
        Me.temp_f2.TabIndex = 209
        Me.temp_f2.Tag = "TXT_WIND"
        Me.temp_f2.Text = "ND / ND"
        Me.temp_f2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'texte_f2
        '
        Me.texte_f2.BackColor = System.Drawing.Color.White
        Me.texte_f2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.texte_f2.Location = New System.Drawing.Point(89, 67)
        Me.texte_f2.Name = "texte_f2"
        Me.texte_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_f2.Size = New System.Drawing.Size(76, 27)
        Me.texte_f2.TabIndex = 208
        Me.texte_f2.Tag = "TXT_WIND"
        Me.texte_f2.Text = "ND"
        Me.texte_f2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jour_f2
        '
        Me.jour_f2.BackColor = System.Drawing.Color.White
        Me.jour_f2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jour_f2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.jour_f2.Location = New System.Drawing.Point(100, 51)
        Me.jour_f2.Name = "jour_f2"
        Me.jour_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jour_f2.Size = New System.Drawing.Size(54, 13)
        Me.jour_f2.TabIndex = 207
        Me.jour_f2.Tag = "TXT_WIND"
        Me.jour_f2.Text = "ND"
        Me.jour_f2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'precip_f1
        '
        Me.precip_f1.BackColor = System.Drawing.Color.White
        Me.precip_f1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precip_f1.Location = New System.Drawing.Point(3, 109)
        Me.precip_f1.Name = "precip_f1"
        Me.precip_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.precip_f1.Size = New System.Drawing.Size(76, 13)
        Me.precip_f1.TabIndex = 206
        Me.precip_f1.Tag = "TXT_WIND"
        Me.precip_f1.Text = "ND"
        Me.precip_f1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'temp_f1
        '
        Me.temp_f1.BackColor = System.Drawing.Color.White
        Me.temp_f1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.temp_f1.Location = New System.Drawing.Point(3, 95)
        Me.temp_f1.Name = "temp_f1"
        Me.temp_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temp_f1.Size = New System.Drawing.Size(76, 13)
        Me.temp_f1.TabIndex = 205
        Me.temp_f1.Tag = "TXT_WIND"
        Me.temp_f1.Text = "ND / ND"
        Me.temp_f1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'texte_f1
        '
        Me.texte_f1.BackColor = System.Drawing.Color.White
        Me.texte_f1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.texte_f1.Location = New System.Drawing.Point(3, 67)
        Me.texte_f1.Name = "texte_f1"
        Me.texte_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_f1.Size = New System.Drawing.Size(76, 27)
        Me.texte_f1.TabIndex = 204
        Me.texte_f1.Tag = "TXT_WIND"
        Me.texte_f1.Text = "ND"
        Me.texte_f1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'jour_f1
        '
        Me.jour_f1.BackColor = System.Drawing.Color.White
        Me.jour_f1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jour_f1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.jour_f1.Location = New System.Drawing.Point(14, 51)
        Me.jour_f1.Name = "jour_f1"
        Me.jour_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jour_f1.Size = New System.Drawing.Size(54, 13)
        Me.jour_f1.TabIndex = 199
        Me.jour_f1.Tag = "TXT_WIND"
        Me.jour_f1.Text = "ND"
        Me.jour_f1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'skycode_f5
        '
        Me.skycode_f5.BackColor = System.Drawing.Color.Transparent
        Me.skycode_f5.Image = CType(resources.GetObject("skycode_f5.Image"), System.Drawing.Image)
        Me.skycode_f5.Location = New System.Drawing.Point(360, 3)
        Me.skycode_f5.Name = "skycode_f5"
        Me.skycode_f5.Size = New System.Drawing.Size(45, 45)
        Me.skycode_f5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.skycode_f5.TabIndex = 203
        Me.skycode_f5.TabStop = False
        Me.skycode_f5.Tag = "PBX_PR"
        '
        'skycode_f4
        '
        Me.skycode_f4.BackColor = System.Drawing.Color.Transparent
        Me.skycode_f4.Image = CType(resources.GetObject("skycode_f4.Image"), System.Drawing.Image)
        Me.skycode_f4.Location = New System.Drawing.Point(275, 3)
        Me.skycode_f4.Name = "skycode_f4"
        Me.skycode_f4.Size = New System.Drawing.Size(45, 45)
        Me.skycode_f4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.skycode_f4.TabIndex = 202
        Me.skycode_f4.TabStop = False
        Me.skycode_f4.Tag = "PBX_PR"
        '
        'skycode_f3
        '
        Me.skycode_f3.BackColor = System.Drawing.Color.Transparent
        Me.skycode_f3.Image = CType(resources.GetObject("skycode_f3.Image"), System.Drawing.Image)
        Me.skycode_f3.Location = New System.Drawing.Point(190, 3)
        Me.skycode_f3.Name = "skycode_f3"
        Me.skycode_f3.Size = New System.Drawing.Size(45, 45)
        Me.skycode_f3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.skycode_f3.TabIndex = 201
        Me.skycode_f3.TabStop = False
        Me.skycode_f3.Tag = "PBX_PR"
        '
        'skycode_f2
        '
        Me.skycode_f2.BackColor = System.Drawing.Color.Transparent
        Me.skycode_f2.Image = CType(resources.GetObject("skycode_f2.Image"), System.Drawing.Image)
        Me.skycode_f2.Location = New System.Drawing.Point(104, 3)
        Me.skycode_f2.Name = "skycode_f2"
        Me.skycode_f2.Size = New System.Drawing.Size(45, 45)
        Me.skycode_f2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.skycode_f2.TabIndex = 200
        Me.skycode_f2.TabStop = False
        Me.skycode_f2.Tag = "PBX_PR"
        '
        'skycode_f1
        '
        Me.skycode_f1.BackColor = System.Drawing.Color.Transparent
        Me.skycode_f1.Image = CType(resources.GetObject("skycode_f1.Image"), System.Drawing.Image)
        Me.skycode_f1.Location = New System.Drawing.Point(18, 3)
        Me.skycode_f1.Name = "skycode_f1"
        Me.skycode_f1.Size = New System.Drawing.Size(45, 45)
        Me.skycode_f1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.skycode_f1.TabIndex = 199
        Me.skycode_f1.TabStop = False
        Me.skycode_f1.Tag = "PBX_PR"
        '
        'Location_texte
        '
        Me.Location_texte.AutoSize = True
        Me.Location_texte.BackColor = System.Drawing.Color.White
        Me.Location_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location_texte.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Location_texte.Location = New System.Drawing.Point(264, 95)
        Me.Location_texte.MaximumSize = New System.Drawing.Size(396, 25)
        Me.Location_texte.Name = "Location_texte"
        Me.Location_texte.Size = New System.Drawing.Size(169, 25)
        Me.Location_texte.TabIndex = 131
        Me.Location_texte.Tag = "LBL_LOCATION"
        Me.Location_texte.Text = "Non disponible"
        '
        'Changer_ville
        '
        Me.Changer_ville.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Changer_ville.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Changer_ville.FormattingEnabled = True
        Me.Changer_ville.Items.AddRange(New Object() {"Agen", "Aix-En-Provence", "Ajaccio", "Amiens", "Angers", "Aurillac", "Bastia", "Besançon", "Biarritz", "Bordeaux", "Bourges", "Brest", "Caen", "Châlons en Champagne", "Charleville Mézières", "Cherbourg", "Clermont Ferrand", "Dijon", "Grenoble", "La Rochelle", "Le Havre", "Lille", "Limoges", "Lyon", "Marseille", "Metz", "Montélimar", "Montpellier", "Mulhouse", "Nantes", "Nice", "Orléans", "Paris", "Perpignan", "Poitiers", "Rennes", "Rouen", "Strasbourg", "Toulouse", "Tours", "Troyes"})
        Me.Changer_ville.Location = New System.Drawing.Point(269, 98)
        Me.Changer_ville.MaximumSize = New System.Drawing.Size(430, 0)
        Me.Changer_ville.Name = "Changer_ville"
        Me.Changer_ville.Size = New System.Drawing.Size(198, 21)
        Me.Changer_ville.Sorted = True
        Me.Changer_ville.TabIndex = 153
        Me.Changer_ville.TabStop = False
        Me.Click_texte.SetToolTip(Me.Changer_ville, "Choisissez une autre ville et afficher sa météo.")
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(473, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 19)
        Me.Panel1.TabIndex = 197
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(369, 339)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(171, 1)
        Me.PictureBox10.TabIndex = 196
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(410, 164)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(248, 1)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 195
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(36, 361)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(171, 1)
        Me.PictureBox8.TabIndex = 194
        Me.PictureBox8.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(619, 93)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(41, 16)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 182
        Me.PictureBox5.TabStop = False
        '
        'température_basse
        '
        Me.température_basse.BackColor = System.Drawing.Color.White
        Me.température_basse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.température_basse.ForeColor = System.Drawing.Color.CadetBlue
        Me.température_basse.Location = New System.Drawing.Point(595, 192)
        Me.température_basse.Name = "température_basse"
        Me.température_basse.Size = New System.Drawing.Size(60, 13)
        Me.température_basse.TabIndex = 193
        Me.température_basse.Tag = "LBL_CHILL"
        Me.température_basse.Text = "ND"
        Me.température_basse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'température_haute
        '
        Me.température_haute.BackColor = System.Drawing.Color.White
        Me.température_haute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.température_haute.ForeColor = System.Drawing.Color.DarkOrange
        Me.température_haute.Location = New System.Drawing.Point(600, 178)
        Me.température_haute.Name = "température_haute"
        Me.température_haute.Size = New System.Drawing.Size(55, 13)
        Me.température_haute.TabIndex = 192
        Me.température_haute.Tag = "LBL_CHILL"
        Me.température_haute.Text = "ND"
        Me.température_haute.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label21.Location = New System.Drawing.Point(568, 192)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 191
        Me.Label21.Tag = "TXT_CHILL"
        Me.Label21.Text = "Bas :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label20.Location = New System.Drawing.Point(568, 178)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 13)
        Me.Label20.TabIndex = 190
        Me.Label20.Tag = "TXT_CHILL"
        Me.Label20.Text = "Haut :" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'précipitation_dernière_heure
        '
        Me.précipitation_dernière_heure.BackColor = System.Drawing.Color.White
        Me.précipitation_dernière_heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.précipitation_dernière_heure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.précipitation_dernière_heure.Location = New System.Drawing.Point(607, 268)
        Me.précipitation_dernière_heure.Name = "précipitation_dernière_heure"
        Me.précipitation_dernière_heure.Size = New System.Drawing.Size(48, 13)
        Me.précipitation_dernière_heure.TabIndex = 189
        Me.précipitation_dernière_heure.Tag = "LBL_DEW_POINT"
        Me.précipitation_dernière_heure.Text = "ND"
        Me.précipitation_dernière_heure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label19.Location = New System.Drawing.Point(530, 268)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 13)
        Me.Label19.TabIndex = 188
        Me.Label19.Tag = "TXT_HUMIDITY"
        Me.Label19.Text = "Précip. dern. h:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Link_alerte
        '
        Me.Link_alerte.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.Link_alerte.AutoSize = True
        Me.Link_alerte.Image = CType(resources.GetObject("Link_alerte.Image"), System.Drawing.Image)
        Me.Link_alerte.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.Link_alerte.Location = New System.Drawing.Point(561, 43)
        Me.Link_alerte.Name = "Link_alerte"
        Me.Link_alerte.Size = New System.Drawing.Size(94, 13)
        Me.Link_alerte.TabIndex = 187
        Me.Link_alerte.TabStop = True
        Me.Link_alerte.Text = "● Plus en détails..."
        Me.Link_alerte.Visible = False
        Me.Link_alerte.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'cartes8
        '
        Me.cartes8.BackgroundImage = CType(resources.GetObject("cartes8.BackgroundImage"), System.Drawing.Image)
        Me.cartes8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes8.Image = CType(resources.GetObject("cartes8.Image"), System.Drawing.Image)
        Me.cartes8.Location = New System.Drawing.Point(345, 482)
        Me.cartes8.Name = "cartes8"
        Me.cartes8.Size = New System.Drawing.Size(52, 52)
        Me.cartes8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes8.TabIndex = 186
        Me.cartes8.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes8, "Modéles météorologiques")
        '
        'PictureBox_sauvegarde
        '
        Me.PictureBox_sauvegarde.BackColor = System.Drawing.Color.White
        Me.PictureBox_sauvegarde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_sauvegarde.Image = CType(resources.GetObject("PictureBox_sauvegarde.Image"), System.Drawing.Image)
        Me.PictureBox_sauvegarde.Location = New System.Drawing.Point(643, 141)
        Me.PictureBox_sauvegarde.Name = "PictureBox_sauvegarde"
        Me.PictureBox_sauvegarde.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_sauvegarde.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_sauvegarde.TabIndex = 185
        Me.PictureBox_sauvegarde.TabStop = False
        Me.Click_texte.SetToolTip(Me.PictureBox_sauvegarde, "Permet d'enregistrer sous forme de rapport, le bulletin météo actuel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "en fo" & _
        "rmat .smmr et la carte de prévision pour aujourd'hui." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pour lire vos" & _
        " rapports, utilisez ZENRETIX ReportReader dans Outils.")
        '
        'WebBrowser_pubflash
        '
        Me.WebBrowser_pubflash.AllowWebBrowserDrop = False
        Me.WebBrowser_pubflash.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser_pubflash.Location = New System.Drawing.Point(250, 379)
        Me.WebBrowser_pubflash.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_pubflash.Name = "WebBrowser_pubflash"
        Me.WebBrowser_pubflash.ScriptErrorsSuppressed = True
        Me.WebBrowser_pubflash.ScrollBarsEnabled = False
        Me.WebBrowser_pubflash.Size = New System.Drawing.Size(410, 71)
        Me.WebBrowser_pubflash.TabIndex = 184
        Me.WebBrowser_pubflash.Url = New System.Uri("http://www.editeur-meteo.example/synchronisation_versions6/pub.swf", System.UriKind.Absolute)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(593, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 183
        Me.Label6.Text = "avec"
        '
        'image_facebookshare
        '
        Me.image_facebookshare.BackColor = System.Drawing.Color.White
        Me.image_facebookshare.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_facebookshare.Image = CType(resources.GetObject("image_facebookshare.Image"), System.Drawing.Image)
        Me.image_facebookshare.Location = New System.Drawing.Point(643, 142)
        Me.image_facebookshare.Name = "image_facebookshare"
        Me.image_facebookshare.Size = New System.Drawing.Size(16, 16)
        Me.image_facebookshare.TabIndex = 181
        Me.image_facebookshare.TabStop = False
        Me.Click_texte.SetToolTip(Me.image_facebookshare, "Permet de partager la météo de votre ville sur Facebook.")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(872, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(177, 49)
        Me.PictureBox2.TabIndex = 180
        Me.PictureBox2.TabStop = False
        '
        'cartes7
        '
        Me.cartes7.BackgroundImage = CType(resources.GetObject("cartes7.BackgroundImage"), System.Drawing.Image)
        Me.cartes7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes7.Image = CType(resources.GetObject("cartes7.Image"), System.Drawing.Image)
        Me.cartes7.Location = New System.Drawing.Point(814, 482)
        Me.cartes7.Name = "cartes7"
        Me.cartes7.Size = New System.Drawing.Size(52, 52)
        Me.cartes7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes7.TabIndex = 179
        Me.cartes7.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes7, "Cartes avancées")
        '
        'cartes6
        '
        Me.cartes6.BackgroundImage = CType(resources.GetObject("cartes6.BackgroundImage"), System.Drawing.Image)
        Me.cartes6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes6.Image = CType(resources.GetObject("cartes6.Image"), System.Drawing.Image)
        Me.cartes6.Location = New System.Drawing.Point(736, 482)
        Me.cartes6.Name = "cartes6"
        Me.cartes6.Size = New System.Drawing.Size(52, 52)
        Me.cartes6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes6.TabIndex = 178
        Me.cartes6.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes6, "Images satellites animées FRANCE/EUROPE")
        '
        'cartes5
        '
        Me.cartes5.BackgroundImage = CType(resources.GetObject("cartes5.BackgroundImage"), System.Drawing.Image)
        Me.cartes5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes5.Image = CType(resources.GetObject("cartes5.Image"), System.Drawing.Image)
        Me.cartes5.Location = New System.Drawing.Point(658, 482)
        Me.cartes5.Name = "cartes5"
        Me.cartes5.Size = New System.Drawing.Size(52, 52)
        Me.cartes5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes5.TabIndex = 177
        Me.cartes5.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes5, "Images satellites fixes FRANCE/EUROPE")
        '
        'cartes4
        '
        Me.cartes4.BackgroundImage = CType(resources.GetObject("cartes4.BackgroundImage"), System.Drawing.Image)
        Me.cartes4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes4.Image = CType(resources.GetObject("cartes4.Image"), System.Drawing.Image)
        Me.cartes4.Location = New System.Drawing.Point(580, 482)
        Me.cartes4.Name = "cartes4"
        Me.cartes4.Size = New System.Drawing.Size(52, 52)
        Me.cartes4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes4.TabIndex = 176
        Me.cartes4.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes4, "Animations radar impacts de foudre")
        '
        'cartes3
        '
        Me.cartes3.BackgroundImage = CType(resources.GetObject("cartes3.BackgroundImage"), System.Drawing.Image)
        Me.cartes3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes3.Image = CType(resources.GetObject("cartes3.Image"), System.Drawing.Image)
        Me.cartes3.Location = New System.Drawing.Point(502, 482)
        Me.cartes3.Name = "cartes3"
        Me.cartes3.Size = New System.Drawing.Size(52, 52)
        Me.cartes3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes3.TabIndex = 175
        Me.cartes3.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes3, "Radar impacts de foudre")
        '
        'cartes2
        '
        Me.cartes2.BackgroundImage = CType(resources.GetObject("cartes2.BackgroundImage"), System.Drawing.Image)
        Me.cartes2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes2.Image = CType(resources.GetObject("cartes2.Image"), System.Drawing.Image)
        Me.cartes2.Location = New System.Drawing.Point(424, 482)
        Me.cartes2.Name = "cartes2"
        Me.cartes2.Size = New System.Drawing.Size(52, 52)
        Me.cartes2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes2.TabIndex = 174
        Me.cartes2.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes2, "Détection de cellules orageuses")
        '
        'cartes1
        '
        Me.cartes1.BackgroundImage = CType(resources.GetObject("cartes1.BackgroundImage"), System.Drawing.Image)
        Me.cartes1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes1.Image = CType(resources.GetObject("cartes1.Image"), System.Drawing.Image)
        Me.cartes1.Location = New System.Drawing.Point(266, 482)
        Me.cartes1.Name = "cartes1"
        Me.cartes1.Size = New System.Drawing.Size(52, 52)
        Me.cartes1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes1.TabIndex = 173
        Me.cartes1.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes1, "Prévisions de phénomènes dangereux")
        '
        'cartes0
        '
        Me.cartes0.BackgroundImage = CType(resources.GetObject("cartes0.BackgroundImage"), System.Drawing.Image)
        Me.cartes0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cartes0.Image = CType(resources.GetObject("cartes0.Image"), System.Drawing.Image)
        Me.cartes0.Location = New System.Drawing.Point(188, 482)
        Me.cartes0.Name = "cartes0"
        Me.cartes0.Size = New System.Drawing.Size(52, 52)
        Me.cartes0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.cartes0.TabIndex = 172
        Me.cartes0.TabStop = False
        Me.Click_texte.SetToolTip(Me.cartes0, "Bulletin de vigilance")
        '
        'text_alerte_en_cours
        '
        Me.text_alerte_en_cours.BackColor = System.Drawing.Color.White
        Me.text_alerte_en_cours.ContextMenuStrip = Me.ContextMenu_alerte
        Me.text_alerte_en_cours.Cursor = System.Windows.Forms.Cursors.Default
        Me.text_alerte_en_cours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_alerte_en_cours.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.text_alerte_en_cours.Image = CType(resources.GetObject("text_alerte_en_cours.Image"), System.Drawing.Image)
        Me.text_alerte_en_cours.Location = New System.Drawing.Point(323, 16)
        Me.text_alerte_en_cours.Name = "text_alerte_en_cours"
        Me.text_alerte_en_cours.Size = New System.Drawing.Size(336, 41)
        Me.text_alerte_en_cours.TabIndex = 171
        Me.text_alerte_en_cours.Text = "Texte alerte en cours..."
        Me.Click_texte.SetToolTip(Me.text_alerte_en_cours, "Alerte en cours..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "?> Clique droit pour plus d'options.")
        Me.text_alerte_en_cours.Visible = False
        '
        'ContextMenu_alerte
        '
        Me.ContextMenu_alerte.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem, Me.ToolStripSeparator37, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13})
        Me.ContextMenu_alerte.Name = "ContextMenu_alertes"
        Me.ContextMenu_alerte.Size = New System.Drawing.Size(349, 76)
        '
        'EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem
        '
        Me.EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Image = CType(resources.GetObject("EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Name = "EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem"
        Me.EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Size = New System.Drawing.Size(348, 22)
        Me.EnSavoirPlusSurLalerteMétéorologiqueEnCoursToolStripMenuItem.Text = "En savoir plus sur l'alerte météorologique en cours..."
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(345, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(348, 22)
        Me.ToolStripMenuItem12.Text = "Partager cette alerte sur Facebook..."
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(348, 22)
        Me.ToolStripMenuItem13.Text = "Envoyer cette alerte par mail..."
        '
        'Image_actualisation_ville_module_météo
        '
        Me.Image_actualisation_ville_module_météo.BackColor = System.Drawing.Color.White
        Me.Image_actualisation_ville_module_météo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image_actualisation_ville_module_météo.Image = CType(resources.GetObject("Image_actualisation_ville_module_météo.Image"), System.Drawing.Image)
        Me.Image_actualisation_ville_module_météo.Location = New System.Drawing.Point(250, 99)
        Me.Image_actualisation_ville_module_météo.Name = "Image_actualisation_ville_module_météo"
        Me.Image_actualisation_ville_module_météo.Size = New System.Drawing.Size(16, 16)
        Me.Image_actualisation_ville_module_météo.TabIndex = 170
        Me.Image_actualisation_ville_module_météo.TabStop = False
        Me.Click_texte.SetToolTip(Me.Image_actualisation_ville_module_météo, "Permet d'actualiser les données météo de la ville choisie.")
        '
        'texte_nouveau1
        '
        Me.texte_nouveau1.AutoSize = True
        Me.texte_nouveau1.BackColor = System.Drawing.Color.Transparent
        Me.texte_nouveau1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte_nouveau1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texte_nouveau1.Location = New System.Drawing.Point(136, 73)
        Me.texte_nouveau1.Name = "texte_nouveau1"
        Me.texte_nouveau1.Size = New System.Drawing.Size(90, 13)
        Me.texte_nouveau1.TabIndex = 169
        Me.texte_nouveau1.Text = "Nouvel article!"
        Me.texte_nouveau1.Visible = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.White
        Me.LinkLabel4.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel4.Location = New System.Drawing.Point(34, 418)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(150, 13)
        Me.LinkLabel4.TabIndex = 168
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Rechercher des mises à jour..."
        Me.LinkLabel4.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.White
        Me.LinkLabel3.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel3.Location = New System.Drawing.Point(34, 403)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(168, 13)
        Me.LinkLabel3.TabIndex = 167
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Donner son avis sur l'application..."
        Me.LinkLabel3.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.White
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel2.Location = New System.Drawing.Point(34, 388)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel2.TabIndex = 166
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "S'inscrire à ZENRETIX Total Care..."
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.White
        Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.LinkLabel1.Location = New System.Drawing.Point(33, 437)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(119, 13)
        Me.LinkLabel1.TabIndex = 165
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Visiter notre site internet"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.SlateGray
        '
        'pubs_accueil
        '
        Me.pubs_accueil.BackColor = System.Drawing.Color.White
        Me.pubs_accueil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pubs_accueil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pubs_accueil.ErrorImage = CType(resources.GetObject("pubs_accueil.ErrorImage"), System.Drawing.Image)
        Me.pubs_accueil.ImageLocation = ""
        Me.pubs_accueil.InitialImage = CType(resources.GetObject("pubs_accueil.InitialImage"), System.Drawing.Image)
        Me.pubs_accueil.Location = New System.Drawing.Point(248, 379)
        Me.pubs_accueil.Name = "pubs_accueil"
        Me.pubs_accueil.Size = New System.Drawing.Size(411, 71)
        Me.pubs_accueil.TabIndex = 164
        Me.pubs_accueil.TabStop = False
        '
        'dernier_avis_alerte
        '
        Me.dernier_avis_alerte.BackColor = System.Drawing.Color.White
        Me.dernier_avis_alerte.ContextMenuStrip = Me.ContextMenu_dern_alertes
        Me.dernier_avis_alerte.Cursor = System.Windows.Forms.Cursors.Help
        Me.dernier_avis_alerte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.dernier_avis_alerte.Location = New System.Drawing.Point(24, 203)
        Me.dernier_avis_alerte.Name = "dernier_avis_alerte"
        Me.dernier_avis_alerte.Size = New System.Drawing.Size(202, 55)
        Me.dernier_avis_alerte.TabIndex = 163
        Me.dernier_avis_alerte.Text = "Texte alerte"
        Me.Click_texte.SetToolTip(Me.dernier_avis_alerte, "La couleur du texte change en fonction de l'importance de l'avis d'alerte." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Jaune/Orange" & _
        "/Rouge)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "?> Clique droit pour plus d'options.")
        '
        'ContextMenu_dern_alertes
        '
        Me.ContextMenu_dern_alertes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PartagerCetteAlerteSurFacebookToolStripMenuItem, Me.EnvoyerCetteAlerteParMailToolStripMenuItem})
        Me.ContextMenu_dern_alertes.Name = "ContextMenu_alertes"
        Me.ContextMenu_dern_alertes.Size = New System.Drawing.Size(262, 48)
        '
        'PartagerCetteAlerteSurFacebookToolStripMenuItem
        '
        Me.PartagerCetteAlerteSurFacebookToolStripMenuItem.Image = CType(resources.GetObject("PartagerCetteAlerteSurFacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PartagerCetteAlerteSurFacebookToolStripMenuItem.Name = "PartagerCetteAlerteSurFacebookToolStripMenuItem"
        Me.PartagerCetteAlerteSurFacebookToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.PartagerCetteAlerteSurFacebookToolStripMenuItem.Text = "Partager cette alerte sur Facebook..."
        '
        'EnvoyerCetteAlerteParMailToolStripMenuItem
        '
        Me.EnvoyerCetteAlerteParMailToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerCetteAlerteParMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerCetteAlerteParMailToolStripMenuItem.Name = "EnvoyerCetteAlerteParMailToolStripMenuItem"
        Me.EnvoyerCetteAlerteParMailToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.EnvoyerCetteAlerteParMailToolStripMenuItem.Text = "Envoyer cette alerte par mail..."
        Me.EnvoyerCetteAlerteParMailToolStripMenuItem.Visible = False
        '
        'Conditions_actuelles
        '
        Me.Conditions_actuelles.BackColor = System.Drawing.Color.White
        Me.Conditions_actuelles.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conditions_actuelles.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Conditions_actuelles.Location = New System.Drawing.Point(406, 137)
        Me.Conditions_actuelles.Name = "Conditions_actuelles"
        Me.Conditions_actuelles.Size = New System.Drawing.Size(249, 24)
        Me.Conditions_actuelles.TabIndex = 162
        Me.Conditions_actuelles.Tag = "LBL_CONDITIONS"
        Me.Conditions_actuelles.Text = "Non disponible"
        Me.Conditions_actuelles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rosée_resultat
        '
        Me.rosée_resultat.BackColor = System.Drawing.Color.White
        Me.rosée_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rosée_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.rosée_resultat.Location = New System.Drawing.Point(607, 252)
        Me.rosée_resultat.Name = "rosée_resultat"
        Me.rosée_resultat.Size = New System.Drawing.Size(48, 13)
        Me.rosée_resultat.TabIndex = 144
        Me.rosée_resultat.Tag = "LBL_DEW_POINT"
        Me.rosée_resultat.Text = "ND"
        Me.rosée_resultat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'direction_vent
        '
        Me.direction_vent.BackColor = System.Drawing.Color.White
        Me.direction_vent.Image = CType(resources.GetObject("direction_vent.Image"), System.Drawing.Image)
        Me.direction_vent.Location = New System.Drawing.Point(533, 234)
        Me.direction_vent.Name = "direction_vent"
        Me.direction_vent.Size = New System.Drawing.Size(15, 15)
        Me.direction_vent.TabIndex = 161
        Me.direction_vent.TabStop = False
        Me.direction_vent.Tag = "PBX_PR"
        '
        'saviez_vous
        '
        Me.saviez_vous.BackColor = System.Drawing.Color.White
        Me.saviez_vous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saviez_vous.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.saviez_vous.Location = New System.Drawing.Point(24, 294)
        Me.saviez_vous.Name = "saviez_vous"
        Me.saviez_vous.Size = New System.Drawing.Size(202, 64)
        Me.saviez_vous.TabIndex = 129
        Me.saviez_vous.Text = "Texte le saviez-vous"
        Me.Click_texte.SetToolTip(Me.saviez_vous, "Cliquez ici et découvrez cette fonction...")
        '
        'indiceUV_resultat
        '
        Me.indiceUV_resultat.BackColor = System.Drawing.Color.White
        Me.indiceUV_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indiceUV_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.indiceUV_resultat.Location = New System.Drawing.Point(460, 300)
        Me.indiceUV_resultat.Name = "indiceUV_resultat"
        Me.indiceUV_resultat.Size = New System.Drawing.Size(195, 13)
        Me.indiceUV_resultat.TabIndex = 159
        Me.indiceUV_resultat.Tag = "LBL_HUMIDITY"
        Me.indiceUV_resultat.Text = "ND"
        '
        'Actualites
        '
        Me.Actualites.BackColor = System.Drawing.Color.White
        Me.Actualites.ContextMenuStrip = Me.ContextMenu_actus
        Me.Actualites.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Actualites.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Actualites.Location = New System.Drawing.Point(24, 112)
        Me.Actualites.Name = "Actualites"
        Me.Actualites.Size = New System.Drawing.Size(202, 67)
        Me.Actualites.TabIndex = 128
        Me.Actualites.Text = "Texte d'actualité"
        Me.Click_texte.SetToolTip(Me.Actualites, "Cliquez ici pour lire la suite..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "?> Clique droit pour plus d'options.")
        '
        'ContextMenu_actus
        '
        Me.ContextMenu_actus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.actu_enligne, Me.ToolStripSeparator18, Me.ToolStripMenuItem5, Me.EnvoyerLarticleParMailToolStripMenuItem})
        Me.ContextMenu_actus.Name = "ContextMenu_actus"
        Me.ContextMenu_actus.Size = New System.Drawing.Size(257, 76)
        '
        'actu_enligne
        '
        Me.actu_enligne.Image = CType(resources.GetObject("actu_enligne.Image"), System.Drawing.Image)
        Me.actu_enligne.Name = "actu_enligne"
        Me.actu_enligne.Size = New System.Drawing.Size(256, 22)
        Me.actu_enligne.Text = "Lire la totalité de l'article en ligne..."
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(253, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem5.Text = "Partager l'article sur Facebook..."
        '
        'EnvoyerLarticleParMailToolStripMenuItem
        '
        Me.EnvoyerLarticleParMailToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerLarticleParMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerLarticleParMailToolStripMenuItem.Name = "EnvoyerLarticleParMailToolStripMenuItem"
        Me.EnvoyerLarticleParMailToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.EnvoyerLarticleParMailToolStripMenuItem.Text = "Envoyer l'article par mail..."
        '
        'precipitation_resultat
        '
        Me.precipitation_resultat.BackColor = System.Drawing.Color.White
        Me.precipitation_resultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.precipitation_resultat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.precipitation_resultat.Location = New System.Drawing.Point(618, 284)
        Me.precipitation_resultat.Name = "precipitation_resultat"
        Me.precipitation_resultat.Size = New System.Drawing.Size(51, 13)
        Me.precipitation_resultat.TabIndex = 160
        Me.precipitation_resultat.Tag = "LBL_PRESS_TEND"
        Me.precipitation_resultat.Text = "ND"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(530, 284)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 157
        Me.Label2.Tag = "TXT_HUMIDITY"
        Me.Label2.Text = "Précip. dern. 24h:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(407, 300)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 158
        Me.Label3.Tag = "TXT_HUMIDITY"
        Me.Label3.Text = "Indice UV:" & Global.Microsoft.VisualBasic.ChrW(160)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl11
        '
        Me.TabControl11.CausesValidation = False
        Me.TabControl11.Controls.Add(Me.TabPage12)
        Me.TabControl11.Controls.Add(Me.TabPage33)
        Me.TabControl11.Controls.Add(Me.TabPage44)
        Me.TabControl11.Location = New System.Drawing.Point(695, 100)
        Me.TabControl11.Name = "TabControl11"
        Me.TabControl11.SelectedIndex = 0
        Me.TabControl11.Size = New System.Drawing.Size(331, 350)
        Me.TabControl11.TabIndex = 127
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.CausesValidation = False
        Me.TabPage12.Controls.Add(Me.PictureBox26)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(323, 324)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Prévisions pour aujourd'hui"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.ErrorImage = CType(resources.GetObject("PictureBox26.ErrorImage"), System.Drawing.Image)
        Me.PictureBox26.ImageLocation = "http://meteodirect.meteoconsult.fr/carte/md_france24h.gif.php"
        Me.PictureBox26.InitialImage = CType(resources.GetObject("PictureBox26.InitialImage"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(321, 321)
        Me.PictureBox26.TabIndex = 0
        Me.PictureBox26.TabStop = False
        '
        'TabPage33
        '
        Me.TabPage33.AutoScroll = True
        Me.TabPage33.BackColor = System.Drawing.Color.White
        Me.TabPage33.CausesValidation = False
        Me.TabPage33.Controls.Add(Me.PictureBox27)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(323, 324)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = "Prévisions pour demain"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.ErrorImage = CType(resources.GetObject("PictureBox27.ErrorImage"), System.Drawing.Image)
        Me.PictureBox27.ImageLocation = "http://www.meteoconsult.fr/image/meteodirect/md_france48h.gif"
        Me.PictureBox27.InitialImage = CType(resources.GetObject("PictureBox27.InitialImage"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(321, 321)
        Me.PictureBox27.TabIndex = 1
        Me.PictureBox27.TabStop = False
        '
        'TabPage44
        '
        Me.TabPage44.Controls.Add(Me.PictureBox7)
        Me.TabPage44.Location = New System.Drawing.Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(323, 324)
        Me.TabPage44.TabIndex = 2
        Me.TabPage44.Text = "Alertes du jour"
        Me.TabPage44.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.ErrorImage = CType(resources.GetObject("PictureBox7.ErrorImage"), System.Drawing.Image)
        Me.PictureBox7.ImageLocation = "http://meteoalerte.com/france/france.gif"
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(321, 321)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'observation_heure
        '
        Me.observation_heure.AutoSize = True
        Me.observation_heure.BackColor = System.Drawing.Color.White
        Me.observation_heure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.observation_heure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.observation_heure.Location = New System.Drawing.Point(353, 121)
        Me.observation_heure.Name = "observation_heure"
        Me.observation_heure.Size = New System.Drawing.Size(25, 13)
        Me.observation_heure.TabIndex = 132
        Me.observation_heure.Tag = "LBL_TIME_OBS"
        Me.observation_heure.Text = "ND"
        '
        'visibilité_resultat
        '
        Me.visibilité_resultat.AutoSize = True
        Me.visibilité_resultat.BackColor = System.Drawing.Color.White
    End Sub

End Class
