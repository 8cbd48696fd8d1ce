Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Prévisions de phénomènes dangereux"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(707, 24)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar3.TabIndex = 16
        Me.ProgressBar3.UseWaitCursor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(13, 24)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(622, 10)
        Me.ProgressBar2.TabIndex = 29
        '
        'TabControl3
        '
        Me.TabControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Location = New System.Drawing.Point(703, 36)
        Me.TabControl3.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(680, 390)
        Me.TabControl3.TabIndex = 28
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.voir_rapport2)
        Me.TabPage14.Controls.Add(Me.Voir_rapport1)
        Me.TabPage14.Controls.Add(Me.actualisation32)
        Me.TabPage14.Controls.Add(Me.Button_mail32)
        Me.TabPage14.Controls.Add(Me.Webbrowser_image_1)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(672, 364)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Prévision des orages"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'voir_rapport2
        '
        Me.voir_rapport2.Image = CType(resources.GetObject("voir_rapport2.Image"), System.Drawing.Image)
        Me.voir_rapport2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.voir_rapport2.Location = New System.Drawing.Point(6, 37)
        Me.voir_rapport2.Name = "voir_rapport2"
        Me.voir_rapport2.Size = New System.Drawing.Size(174, 25)
        Me.voir_rapport2.TabIndex = 31
        Me.voir_rapport2.Text = "Voir le rapport moyen terme"
        Me.voir_rapport2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.voir_rapport2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.voir_rapport2.UseVisualStyleBackColor = True
        '
        'Voir_rapport1
        '
        Me.Voir_rapport1.Image = CType(resources.GetObject("Voir_rapport1.Image"), System.Drawing.Image)
        Me.Voir_rapport1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Voir_rapport1.Location = New System.Drawing.Point(6, 6)
        Me.Voir_rapport1.Name = "Voir_rapport1"
        Me.Voir_rapport1.Size = New System.Drawing.Size(140, 25)
        Me.Voir_rapport1.TabIndex = 30
        Me.Voir_rapport1.Text = "Voir le rapport du jour"
        Me.Voir_rapport1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Voir_rapport1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Voir_rapport1.UseVisualStyleBackColor = True
        '
        'actualisation32
        '
        Me.actualisation32.Image = CType(resources.GetObject("actualisation32.Image"), System.Drawing.Image)
        Me.actualisation32.Location = New System.Drawing.Point(642, 6)
        Me.actualisation32.Name = "actualisation32"
        Me.actualisation32.Size = New System.Drawing.Size(24, 23)
        Me.actualisation32.TabIndex = 29
        Me.actualisation32.UseVisualStyleBackColor = True
        '
        'Button_mail32
        '
        Me.Button_mail32.Image = CType(resources.GetObject("Button_mail32.Image"), System.Drawing.Image)
        Me.Button_mail32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail32.Location = New System.Drawing.Point(612, 6)
        Me.Button_mail32.Name = "Button_mail32"
        Me.Button_mail32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail32.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail32.TabIndex = 29
        Me.Button_mail32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail32.UseVisualStyleBackColor = True
        '
        'Webbrowser_image_1
        '
        Me.Webbrowser_image_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Webbrowser_image_1.ErrorImage = CType(resources.GetObject("Webbrowser_image_1.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_1.ImageLocation = "http://www.keraunos.org/prevision-orages-tornades-keraunos.png"
        Me.Webbrowser_image_1.InitialImage = CType(resources.GetObject("Webbrowser_image_1.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_1.Location = New System.Drawing.Point(3, 3)
        Me.Webbrowser_image_1.Name = "Webbrowser_image_1"
        Me.Webbrowser_image_1.Size = New System.Drawing.Size(666, 358)
        Me.Webbrowser_image_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_1.TabIndex = 17
        Me.Webbrowser_image_1.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.actualisation33)
        Me.TabPage15.Controls.Add(Me.Button_mail33)
        Me.TabPage15.Controls.Add(Me.Webbrowser_image_2)
        Me.TabPage15.Controls.Add(Me.Webbrowser_image_3)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(672, 364)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "Prévision du risque de tornade et de grêle"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'actualisation33
        '
        Me.actualisation33.Image = CType(resources.GetObject("actualisation33.Image"), System.Drawing.Image)
        Me.actualisation33.Location = New System.Drawing.Point(642, 6)
        Me.actualisation33.Name = "actualisation33"
        Me.actualisation33.Size = New System.Drawing.Size(24, 23)
        Me.actualisation33.TabIndex = 29
        Me.actualisation33.UseVisualStyleBackColor = True
        '
        'Button_mail33
        '
        Me.Button_mail33.Image = CType(resources.GetObject("Button_mail33.Image"), System.Drawing.Image)
        Me.Button_mail33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail33.Location = New System.Drawing.Point(612, 6)
        Me.Button_mail33.Name = "Button_mail33"
        Me.Button_mail33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail33.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail33.TabIndex = 29
        Me.Button_mail33.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail33.UseVisualStyleBackColor = True
        '
        'Webbrowser_image_2
        '
        Me.Webbrowser_image_2.ErrorImage = CType(resources.GetObject("Webbrowser_image_2.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_2.ImageLocation = "http://www.keraunos.org/prevision-tornade-risque-france-keraunos.png"
        Me.Webbrowser_image_2.InitialImage = CType(resources.GetObject("Webbrowser_image_2.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_2.Location = New System.Drawing.Point(59, 65)
        Me.Webbrowser_image_2.Name = "Webbrowser_image_2"
        Me.Webbrowser_image_2.Size = New System.Drawing.Size(244, 239)
        Me.Webbrowser_image_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_2.TabIndex = 18
        Me.Webbrowser_image_2.TabStop = False
        '
        'Webbrowser_image_3
        '
        Me.Webbrowser_image_3.ErrorImage = CType(resources.GetObject("Webbrowser_image_3.ErrorImage"), System.Drawing.Image)
        Me.Webbrowser_image_3.ImageLocation = "http://www.keraunos.org/prevision-grele-risque-france-keraunos.png"
        Me.Webbrowser_image_3.InitialImage = CType(resources.GetObject("Webbrowser_image_3.InitialImage"), System.Drawing.Image)
        Me.Webbrowser_image_3.Location = New System.Drawing.Point(374, 65)
        Me.Webbrowser_image_3.Name = "Webbrowser_image_3"
        Me.Webbrowser_image_3.Size = New System.Drawing.Size(244, 239)
        Me.Webbrowser_image_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Webbrowser_image_3.TabIndex = 19
        Me.Webbrowser_image_3.TabStop = False
        '
        'Button_mail3
        '
        Me.Button_mail3.Image = CType(resources.GetObject("Button_mail3.Image"), System.Drawing.Image)
        Me.Button_mail3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail3.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail3.Name = "Button_mail3"
        Me.Button_mail3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail3.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail3.TabIndex = 27
        Me.Button_mail3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail3.UseVisualStyleBackColor = True
        Me.Button_mail3.Visible = False
        '
        'Button_mail2
        '
        Me.Button_mail2.Image = CType(resources.GetObject("Button_mail2.Image"), System.Drawing.Image)
        Me.Button_mail2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail2.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail2.Name = "Button_mail2"
        Me.Button_mail2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail2.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail2.TabIndex = 26
        Me.Button_mail2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail2.UseVisualStyleBackColor = True
        '
        'texteweb2
        '
        Me.texteweb2.AutoSize = True
        Me.texteweb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb2.Location = New System.Drawing.Point(10, 10)
        Me.texteweb2.Name = "texteweb2"
        Me.texteweb2.Size = New System.Drawing.Size(375, 13)
        Me.texteweb2.TabIndex = 21
        Me.texteweb2.Text = "> Prévision générale de phénomènes atmosphériques dangereux."
        '
        'texteweb3
        '
        Me.texteweb3.AutoSize = True
        Me.texteweb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb3.Location = New System.Drawing.Point(704, 10)
        Me.texteweb3.Name = "texteweb3"
        Me.texteweb3.Size = New System.Drawing.Size(427, 13)
        Me.texteweb3.TabIndex = 20
        Me.texteweb3.Text = "> Cartes de prévisions du risque d'orage, de tornade et de chute de grêle."
        '
        'actualisation3
        '
        Me.actualisation3.Image = CType(resources.GetObject("actualisation3.Image"), System.Drawing.Image)
        Me.actualisation3.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation3.Name = "actualisation3"
        Me.actualisation3.Size = New System.Drawing.Size(24, 23)
        Me.actualisation3.TabIndex = 14
        Me.actualisation3.UseVisualStyleBackColor = True
        Me.actualisation3.Visible = False
        '
        'actualisation2
        '
        Me.actualisation2.Image = CType(resources.GetObject("actualisation2.Image"), System.Drawing.Image)
        Me.actualisation2.Location = New System.Drawing.Point(671, 5)
        Me.actualisation2.Name = "actualisation2"
        Me.actualisation2.Size = New System.Drawing.Size(24, 23)
        Me.actualisation2.TabIndex = 13
        Me.actualisation2.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 390)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(693, 390)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("http://meteoalerte.com/france/france.gif?1243239615", System.UriKind.Absolute)
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.TabControl2)
        Me.TabPage35.Controls.Add(Me.Label10)
        Me.TabPage35.Location = New System.Drawing.Point(4, 40)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage35.TabIndex = 11
        Me.TabPage35.Text = "Modéles météorologiques FR/EU"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage43)
        Me.TabControl2.Controls.Add(Me.TabPage42)
        Me.TabControl2.Controls.Add(Me.TabPage41)
        Me.TabControl2.Controls.Add(Me.TabPage40)
        Me.TabControl2.Controls.Add(Me.TabPage39)
        Me.TabControl2.Controls.Add(Me.TabPage38)
        Me.TabControl2.Controls.Add(Me.TabPage36)
        Me.TabControl2.Controls.Add(Me.TabPage37)
        Me.TabControl2.Location = New System.Drawing.Point(3, 34)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1035, 405)
        Me.TabControl2.TabIndex = 75
        '
        'TabPage43
        '
        Me.TabPage43.Controls.Add(Me.zoom9)
        Me.TabPage43.Controls.Add(Me.WebBrowser1001)
        Me.TabPage43.Controls.Add(Me.Label18)
        Me.TabPage43.Controls.Add(Me.actualisation1001)
        Me.TabPage43.Controls.Add(Me.Button_mail1001)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage43.TabIndex = 7
        Me.TabPage43.Text = "GFS-Init - Température"
        Me.TabPage43.UseVisualStyleBackColor = True
        '
        'zoom9
        '
        Me.zoom9.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom9.Image = CType(resources.GetObject("zoom9.Image"), System.Drawing.Image)
        Me.zoom9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom9.Location = New System.Drawing.Point(9, 33)
        Me.zoom9.Name = "zoom9"
        Me.zoom9.Size = New System.Drawing.Size(25, 23)
        Me.zoom9.TabIndex = 103
        Me.zoom9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom9, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom9.UseVisualStyleBackColor = True
        '
        'WebBrowser1001
        '
        Me.WebBrowser1001.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1001.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser1001.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1001.Name = "WebBrowser1001"
        Me.WebBrowser1001.ScriptErrorsSuppressed = True
        Me.WebBrowser1001.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser1001.TabIndex = 102
        Me.WebBrowser1001.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-temperature-2-m.htm", System.UriKind.Absolute)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(6, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(244, 13)
        Me.Label18.TabIndex = 101
        Me.Label18.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation1001
        '
        Me.actualisation1001.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation1001.Image = CType(resources.GetObject("actualisation1001.Image"), System.Drawing.Image)
        Me.actualisation1001.Location = New System.Drawing.Point(998, 6)
        Me.actualisation1001.Name = "actualisation1001"
        Me.actualisation1001.Size = New System.Drawing.Size(23, 23)
        Me.actualisation1001.TabIndex = 99
        Me.actualisation1001.UseVisualStyleBackColor = True
        '
        'Button_mail1001
        '
        Me.Button_mail1001.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail1001.Image = CType(resources.GetObject("Button_mail1001.Image"), System.Drawing.Image)
        Me.Button_mail1001.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail1001.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail1001.Name = "Button_mail1001"
        Me.Button_mail1001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail1001.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail1001.TabIndex = 100
        Me.Button_mail1001.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail1001.UseVisualStyleBackColor = True
        '
        'TabPage42
        '
        Me.TabPage42.Controls.Add(Me.zoom10)
        Me.TabPage42.Controls.Add(Me.WebBrowser901)
        Me.TabPage42.Controls.Add(Me.Label17)
        Me.TabPage42.Controls.Add(Me.actualisation901)
        Me.TabPage42.Controls.Add(Me.Button_mail901)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage42.TabIndex = 6
        Me.TabPage42.Text = "GFS-Init - Pression réduite mer (hPa)"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'zoom10
        '
        Me.zoom10.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom10.Image = CType(resources.GetObject("zoom10.Image"), System.Drawing.Image)
        Me.zoom10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom10.Location = New System.Drawing.Point(9, 33)
        Me.zoom10.Name = "zoom10"
        Me.zoom10.Size = New System.Drawing.Size(25, 23)
        Me.zoom10.TabIndex = 104
        Me.zoom10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom10, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom10.UseVisualStyleBackColor = True
        '
        'WebBrowser901
        '
        Me.WebBrowser901.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser901.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser901.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser901.Name = "WebBrowser901"
        Me.WebBrowser901.ScriptErrorsSuppressed = True
        Me.WebBrowser901.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser901.TabIndex = 98
        Me.WebBrowser901.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-pression-mer.htm", System.UriKind.Absolute)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label17.Location = New System.Drawing.Point(6, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(244, 13)
        Me.Label17.TabIndex = 97
        Me.Label17.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation901
        '
        Me.actualisation901.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation901.Image = CType(resources.GetObject("actualisation901.Image"), System.Drawing.Image)
        Me.actualisation901.Location = New System.Drawing.Point(998, 6)
        Me.actualisation901.Name = "actualisation901"
        Me.actualisation901.Size = New System.Drawing.Size(23, 23)
        Me.actualisation901.TabIndex = 95
        Me.actualisation901.UseVisualStyleBackColor = True
        '
        'Button_mail901
        '
        Me.Button_mail901.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail901.Image = CType(resources.GetObject("Button_mail901.Image"), System.Drawing.Image)
        Me.Button_mail901.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail901.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail901.Name = "Button_mail901"
        Me.Button_mail901.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail901.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail901.TabIndex = 96
        Me.Button_mail901.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail901.UseVisualStyleBackColor = True
        '
        'TabPage41
        '
        Me.TabPage41.Controls.Add(Me.zoom11)
        Me.TabPage41.Controls.Add(Me.WebBrowser801)
        Me.TabPage41.Controls.Add(Me.Label16)
        Me.TabPage41.Controls.Add(Me.actualisation801)
        Me.TabPage41.Controls.Add(Me.Button_mail801)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage41.TabIndex = 5
        Me.TabPage41.Text = "GFS-Init - Vent moyen"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'zoom11
        '
        Me.zoom11.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom11.Image = CType(resources.GetObject("zoom11.Image"), System.Drawing.Image)
        Me.zoom11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom11.Location = New System.Drawing.Point(9, 33)
        Me.zoom11.Name = "zoom11"
        Me.zoom11.Size = New System.Drawing.Size(25, 23)
        Me.zoom11.TabIndex = 104
        Me.zoom11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom11, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom11.UseVisualStyleBackColor = True
        '
        'WebBrowser801
        '
        Me.WebBrowser801.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser801.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser801.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser801.Name = "WebBrowser801"
        Me.WebBrowser801.ScriptErrorsSuppressed = True
        Me.WebBrowser801.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser801.TabIndex = 94
        Me.WebBrowser801.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-vent-10-m.htm", System.UriKind.Absolute)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label16.Location = New System.Drawing.Point(6, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(244, 13)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation801
        '
        Me.actualisation801.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation801.Image = CType(resources.GetObject("actualisation801.Image"), System.Drawing.Image)
        Me.actualisation801.Location = New System.Drawing.Point(998, 6)
        Me.actualisation801.Name = "actualisation801"
        Me.actualisation801.Size = New System.Drawing.Size(23, 23)
        Me.actualisation801.TabIndex = 91
        Me.actualisation801.UseVisualStyleBackColor = True
        '
        'Button_mail801
        '
        Me.Button_mail801.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail801.Image = CType(resources.GetObject("Button_mail801.Image"), System.Drawing.Image)
        Me.Button_mail801.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail801.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail801.Name = "Button_mail801"
        Me.Button_mail801.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail801.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail801.TabIndex = 92
        Me.Button_mail801.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail801.UseVisualStyleBackColor = True
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.zoom12)
        Me.TabPage40.Controls.Add(Me.WebBrowser701)
        Me.TabPage40.Controls.Add(Me.Label15)
        Me.TabPage40.Controls.Add(Me.actualisation701)
        Me.TabPage40.Controls.Add(Me.Button_mail701)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage40.TabIndex = 4
        Me.TabPage40.Text = "GFS-Init - Rafales"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'zoom12
        '
        Me.zoom12.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom12.Image = CType(resources.GetObject("zoom12.Image"), System.Drawing.Image)
        Me.zoom12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom12.Location = New System.Drawing.Point(9, 33)
        Me.zoom12.Name = "zoom12"
        Me.zoom12.Size = New System.Drawing.Size(25, 23)
        Me.zoom12.TabIndex = 104
        Me.zoom12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom12, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom12.UseVisualStyleBackColor = True
        '
        'WebBrowser701
        '
        Me.WebBrowser701.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser701.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser701.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser701.Name = "WebBrowser701"
        Me.WebBrowser701.ScriptErrorsSuppressed = True
        Me.WebBrowser701.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser701.TabIndex = 90
        Me.WebBrowser701.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-rafales.htm", System.UriKind.Absolute)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label15.Location = New System.Drawing.Point(6, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(244, 13)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation701
        '
        Me.actualisation701.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation701.Image = CType(resources.GetObject("actualisation701.Image"), System.Drawing.Image)
        Me.actualisation701.Location = New System.Drawing.Point(998, 6)
        Me.actualisation701.Name = "actualisation701"
        Me.actualisation701.Size = New System.Drawing.Size(23, 23)
        Me.actualisation701.TabIndex = 87
        Me.actualisation701.UseVisualStyleBackColor = True
        '
        'Button_mail701
        '
        Me.Button_mail701.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail701.Image = CType(resources.GetObject("Button_mail701.Image"), System.Drawing.Image)
        Me.Button_mail701.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail701.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail701.Name = "Button_mail701"
        Me.Button_mail701.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail701.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail701.TabIndex = 88
        Me.Button_mail701.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail701.UseVisualStyleBackColor = True
        '
        'TabPage39
        '
        Me.TabPage39.AutoScroll = True
        Me.TabPage39.Controls.Add(Me.zoom13)
        Me.TabPage39.Controls.Add(Me.WebBrowser601)
        Me.TabPage39.Controls.Add(Me.Label13)
        Me.TabPage39.Controls.Add(Me.actualisation601)
        Me.TabPage39.Controls.Add(Me.Button_mail601)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage39.TabIndex = 2
        Me.TabPage39.Text = "Modéle GFS-Init - Cisaillements"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'zoom13
        '
        Me.zoom13.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom13.Image = CType(resources.GetObject("zoom13.Image"), System.Drawing.Image)
        Me.zoom13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom13.Location = New System.Drawing.Point(9, 33)
        Me.zoom13.Name = "zoom13"
        Me.zoom13.Size = New System.Drawing.Size(25, 23)
        Me.zoom13.TabIndex = 104
        Me.zoom13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom13, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom13.UseVisualStyleBackColor = True
        '
        'WebBrowser601
        '
        Me.WebBrowser601.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser601.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser601.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser601.Name = "WebBrowser601"
        Me.WebBrowser601.ScriptErrorsSuppressed = True
        Me.WebBrowser601.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser601.TabIndex = 86
        Me.WebBrowser601.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-cisaillements-0-6-km.htm", System.UriKind.Absolute)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label13.Location = New System.Drawing.Point(6, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(244, 13)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation601
        '
        Me.actualisation601.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation601.Image = CType(resources.GetObject("actualisation601.Image"), System.Drawing.Image)
        Me.actualisation601.Location = New System.Drawing.Point(998, 6)
        Me.actualisation601.Name = "actualisation601"
        Me.actualisation601.Size = New System.Drawing.Size(23, 23)
        Me.actualisation601.TabIndex = 83
        Me.actualisation601.UseVisualStyleBackColor = True
        '
        'Button_mail601
        '
        Me.Button_mail601.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail601.Image = CType(resources.GetObject("Button_mail601.Image"), System.Drawing.Image)
        Me.Button_mail601.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail601.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail601.Name = "Button_mail601"
        Me.Button_mail601.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail601.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail601.TabIndex = 84
        Me.Button_mail601.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail601.UseVisualStyleBackColor = True
        '
        'TabPage38
        '
        Me.TabPage38.AutoScroll = True
        Me.TabPage38.Controls.Add(Me.zoom14)
        Me.TabPage38.Controls.Add(Me.WebBrowser501)
        Me.TabPage38.Controls.Add(Me.Label11)
        Me.TabPage38.Controls.Add(Me.actualisation501)
        Me.TabPage38.Controls.Add(Me.Button_mail501)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage38.TabIndex = 1
        Me.TabPage38.Text = "Modéle GFS-Init - Précipitations 3h"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'zoom14
        '
        Me.zoom14.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom14.Image = CType(resources.GetObject("zoom14.Image"), System.Drawing.Image)
        Me.zoom14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom14.Location = New System.Drawing.Point(9, 33)
        Me.zoom14.Name = "zoom14"
        Me.zoom14.Size = New System.Drawing.Size(25, 23)
        Me.zoom14.TabIndex = 104
        Me.zoom14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom14, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom14.UseVisualStyleBackColor = True
        '
        'WebBrowser501
        '
        Me.WebBrowser501.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser501.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser501.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser501.Name = "WebBrowser501"
        Me.WebBrowser501.ScriptErrorsSuppressed = True
        Me.WebBrowser501.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser501.TabIndex = 82
        Me.WebBrowser501.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-precipitations-3h.htm", System.UriKind.Absolute)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(6, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(244, 13)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation501
        '
        Me.actualisation501.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation501.Image = CType(resources.GetObject("actualisation501.Image"), System.Drawing.Image)
        Me.actualisation501.Location = New System.Drawing.Point(998, 6)
        Me.actualisation501.Name = "actualisation501"
        Me.actualisation501.Size = New System.Drawing.Size(23, 23)
        Me.actualisation501.TabIndex = 79
        Me.actualisation501.UseVisualStyleBackColor = True
        '
        'Button_mail501
        '
        Me.Button_mail501.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail501.Image = CType(resources.GetObject("Button_mail501.Image"), System.Drawing.Image)
        Me.Button_mail501.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail501.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail501.Name = "Button_mail501"
        Me.Button_mail501.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail501.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail501.TabIndex = 80
        Me.Button_mail501.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail501.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.AutoScroll = True
        Me.TabPage36.Controls.Add(Me.zoom15)
        Me.TabPage36.Controls.Add(Me.WebBrowser301)
        Me.TabPage36.Controls.Add(Me.Label12)
        Me.TabPage36.Controls.Add(Me.actualisation301)
        Me.TabPage36.Controls.Add(Me.Button_mail301)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage36.TabIndex = 3
        Me.TabPage36.Text = "Modéle Thompson - Instabilité"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'zoom15
        '
        Me.zoom15.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom15.Image = CType(resources.GetObject("zoom15.Image"), System.Drawing.Image)
        Me.zoom15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom15.Location = New System.Drawing.Point(9, 33)
        Me.zoom15.Name = "zoom15"
        Me.zoom15.Size = New System.Drawing.Size(25, 23)
        Me.zoom15.TabIndex = 104
        Me.zoom15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom15, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom15.UseVisualStyleBackColor = True
        '
        'WebBrowser301
        '
        Me.WebBrowser301.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser301.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser301.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser301.Name = "WebBrowser301"
        Me.WebBrowser301.ScriptErrorsSuppressed = True
        Me.WebBrowser301.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser301.TabIndex = 43
        Me.WebBrowser301.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-thompson-index.htm", System.UriKind.Absolute)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label12.Location = New System.Drawing.Point(6, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(244, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation301
        '
        Me.actualisation301.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation301.Image = CType(resources.GetObject("actualisation301.Image"), System.Drawing.Image)
        Me.actualisation301.Location = New System.Drawing.Point(998, 6)
        Me.actualisation301.Name = "actualisation301"
        Me.actualisation301.Size = New System.Drawing.Size(23, 23)
        Me.actualisation301.TabIndex = 32
        Me.actualisation301.UseVisualStyleBackColor = True
        '
        'Button_mail301
        '
        Me.Button_mail301.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail301.Image = CType(resources.GetObject("Button_mail301.Image"), System.Drawing.Image)
        Me.Button_mail301.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail301.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail301.Name = "Button_mail301"
        Me.Button_mail301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail301.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail301.TabIndex = 33
        Me.Button_mail301.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail301.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.AutoScroll = True
        Me.TabPage37.Controls.Add(Me.zoom16)
        Me.TabPage37.Controls.Add(Me.WebBrowser401)
        Me.TabPage37.Controls.Add(Me.Label14)
        Me.TabPage37.Controls.Add(Me.actualisation401)
        Me.TabPage37.Controls.Add(Me.Button_mail401)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(1027, 379)
        Me.TabPage37.TabIndex = 0
        Me.TabPage37.Text = "Modéle Mucarpe & Muli - Instabilité"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'zoom16
        '
        Me.zoom16.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom16.Image = CType(resources.GetObject("zoom16.Image"), System.Drawing.Image)
        Me.zoom16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom16.Location = New System.Drawing.Point(9, 33)
        Me.zoom16.Name = "zoom16"
        Me.zoom16.Size = New System.Drawing.Size(25, 23)
        Me.zoom16.TabIndex = 104
        Me.zoom16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom16, "Permet d'agrandir la carte interactive dans une autre fenêtre.")
        Me.zoom16.UseVisualStyleBackColor = True
        '
        'WebBrowser401
        '
        Me.WebBrowser401.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser401.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser401.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser401.Name = "WebBrowser401"
        Me.WebBrowser401.ScriptErrorsSuppressed = True
        Me.WebBrowser401.Size = New System.Drawing.Size(1021, 346)
        Me.WebBrowser401.TabIndex = 78
        Me.WebBrowser401.Url = New System.Uri("http://www.keraunos.org/animation-wrf-24-km-mucape-muli.htm", System.UriKind.Absolute)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label14.Location = New System.Drawing.Point(6, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(244, 13)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "> Animation pour l'Europe. En heure UTC."
        '
        'actualisation401
        '
        Me.actualisation401.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualisation401.Image = CType(resources.GetObject("actualisation401.Image"), System.Drawing.Image)
        Me.actualisation401.Location = New System.Drawing.Point(998, 6)
        Me.actualisation401.Name = "actualisation401"
        Me.actualisation401.Size = New System.Drawing.Size(23, 23)
        Me.actualisation401.TabIndex = 71
        Me.actualisation401.UseVisualStyleBackColor = True
        '
        'Button_mail401
        '
        Me.Button_mail401.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_mail401.Image = CType(resources.GetObject("Button_mail401.Image"), System.Drawing.Image)
        Me.Button_mail401.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail401.Location = New System.Drawing.Point(968, 6)
        Me.Button_mail401.Name = "Button_mail401"
        Me.Button_mail401.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail401.Size = New System.Drawing.Size(23, 23)
        Me.Button_mail401.TabIndex = 72
        Me.Button_mail401.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail401.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(10, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(745, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "> Ces modéles de prévisions météorologiques vous permettrons d'améliorer vos prév" & _
            "isions concernant les phénomènes dangereux."
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Button_mail5)
        Me.TabPage3.Controls.Add(Me.Button_mail4)
        Me.TabPage3.Controls.Add(Me.ProgressBar5)
        Me.TabPage3.Controls.Add(Me.ProgressBar4)
        Me.TabPage3.Controls.Add(Me.texteweb5)
        Me.TabPage3.Controls.Add(Me.texteweb4)
        Me.TabPage3.Controls.Add(Me.actualisation5)
        Me.TabPage3.Controls.Add(Me.actualisation4)
        Me.TabPage3.Controls.Add(Me.WebBrowser5)
        Me.TabPage3.Controls.Add(Me.WebBrowser4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Détection des foyers orageux FR/EU"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button_mail5
        '
        Me.Button_mail5.Image = CType(resources.GetObject("Button_mail5.Image"), System.Drawing.Image)
        Me.Button_mail5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail5.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail5.Name = "Button_mail5"
        Me.Button_mail5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail5.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail5.TabIndex = 28
        Me.Button_mail5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail5.UseVisualStyleBackColor = True
        '
        'Button_mail4
        '
        Me.Button_mail4.Image = CType(resources.GetObject("Button_mail4.Image"), System.Drawing.Image)
        Me.Button_mail4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail4.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail4.Name = "Button_mail4"
        Me.Button_mail4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail4.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail4.TabIndex = 27
        Me.Button_mail4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail4.UseVisualStyleBackColor = True
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(707, 24)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar5.TabIndex = 19
        Me.ProgressBar5.UseWaitCursor = True
    End Sub

End Class
