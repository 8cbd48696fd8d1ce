Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas avec l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'WebBrowser112
        '
        WebBrowser112.MinimumSize = New System.Drawing.Size(20, 20)
        WebBrowser112.Name = "WebBrowser112"
        WebBrowser112.ScriptErrorsSuppressed = True
        WebBrowser112.Size = New System.Drawing.Size(679, 358)
        WebBrowser112.TabIndex = 33
        WebBrowser112.Url = New System.Uri("http://www.sat24.com/images.php?country=eu&sat=ir&type=large&rnd=", System.UriKind.Absolute)
        '
        'TabPage34
        '
        TabPage34.Controls.Add(Me.zoom4)
        TabPage34.Controls.Add(Me.WebBrowser113)
        TabPage34.Location = New System.Drawing.Point(4, 22)
        TabPage34.Name = "TabPage34"
        TabPage34.Padding = New System.Windows.Forms.Padding(3)
        TabPage34.Size = New System.Drawing.Size(685, 364)
        TabPage34.TabIndex = 3
        TabPage34.Text = "Image couleurs naturelles Eumetsat - HD Wide"
        TabPage34.UseVisualStyleBackColor = True
        '
        'zoom4
        '
        Me.zoom4.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom4.Image = CType(resources.GetObject("zoom4.Image"), System.Drawing.Image)
        Me.zoom4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom4.Location = New System.Drawing.Point(13, 18)
        Me.zoom4.Name = "zoom4"
        Me.zoom4.Size = New System.Drawing.Size(25, 23)
        Me.zoom4.TabIndex = 40
        Me.zoom4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom4, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom4.UseVisualStyleBackColor = True
        '
        'WebBrowser113
        '
        Me.WebBrowser113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser113.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser113.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser113.Name = "WebBrowser113"
        Me.WebBrowser113.ScriptErrorsSuppressed = True
        Me.WebBrowser113.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser113.TabIndex = 35
        Me.WebBrowser113.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-naturalcolor-west" & _
                "ernEurope.jpg", System.UriKind.Absolute)
        '
        'TabPage51
        '
        TabPage51.Controls.Add(Me.zoom5)
        TabPage51.Controls.Add(Me.WebBrowser114)
        TabPage51.Location = New System.Drawing.Point(4, 22)
        TabPage51.Name = "TabPage51"
        TabPage51.Padding = New System.Windows.Forms.Padding(3)
        TabPage51.Size = New System.Drawing.Size(685, 364)
        TabPage51.TabIndex = 4
        TabPage51.Text = "Image RGB masses d'air Eumetsat - HD Wide"
        TabPage51.UseVisualStyleBackColor = True
        '
        'zoom5
        '
        Me.zoom5.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom5.Image = CType(resources.GetObject("zoom5.Image"), System.Drawing.Image)
        Me.zoom5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom5.Location = New System.Drawing.Point(13, 18)
        Me.zoom5.Name = "zoom5"
        Me.zoom5.Size = New System.Drawing.Size(25, 23)
        Me.zoom5.TabIndex = 41
        Me.zoom5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.zoom5.UseVisualStyleBackColor = True
        '
        'WebBrowser114
        '
        Me.WebBrowser114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser114.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser114.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser114.Name = "WebBrowser114"
        Me.WebBrowser114.ScriptErrorsSuppressed = True
        Me.WebBrowser114.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser114.TabIndex = 36
        Me.WebBrowser114.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-airmass-westernEurope.jpg", System.UriKind.Absolute)
        '
        'TabPage52
        '
        TabPage52.Controls.Add(Me.zoom6)
        TabPage52.Controls.Add(Me.WebBrowser115)
        TabPage52.Location = New System.Drawing.Point(4, 22)
        TabPage52.Name = "TabPage52"
        TabPage52.Padding = New System.Windows.Forms.Padding(3)
        TabPage52.Size = New System.Drawing.Size(685, 364)
        TabPage52.TabIndex = 5
        TabPage52.Text = "Image day microphysics Eumetsat - HD Wide"
        TabPage52.UseVisualStyleBackColor = True
        '
        'zoom6
        '
        Me.zoom6.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom6.Image = CType(resources.GetObject("zoom6.Image"), System.Drawing.Image)
        Me.zoom6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom6.Location = New System.Drawing.Point(13, 18)
        Me.zoom6.Name = "zoom6"
        Me.zoom6.Size = New System.Drawing.Size(25, 23)
        Me.zoom6.TabIndex = 42
        Me.zoom6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom6, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom6.UseVisualStyleBackColor = True
        '
        'WebBrowser115
        '
        Me.WebBrowser115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser115.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser115.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser115.Name = "WebBrowser115"
        Me.WebBrowser115.ScriptErrorsSuppressed = True
        Me.WebBrowser115.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser115.TabIndex = 37
        Me.WebBrowser115.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-Microphysics-westernEur" & _
                "ope.jpg", System.UriKind.Absolute)
        '
        'TabPage53
        '
        TabPage53.Controls.Add(Me.zoom7)
        TabPage53.Controls.Add(Me.WebBrowser116)
        TabPage53.Location = New System.Drawing.Point(4, 22)
        TabPage53.Name = "TabPage53"
        TabPage53.Padding = New System.Windows.Forms.Padding(3)
        TabPage53.Size = New System.Drawing.Size(685, 364)
        TabPage53.TabIndex = 6
        TabPage53.Text = "Image brouillard Eumetsat - HD Wide"
        TabPage53.UseVisualStyleBackColor = True
        '
        'zoom7
        '
        Me.zoom7.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom7.Image = CType(resources.GetObject("zoom7.Image"), System.Drawing.Image)
        Me.zoom7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom7.Location = New System.Drawing.Point(13, 18)
        Me.zoom7.Name = "zoom7"
        Me.zoom7.Size = New System.Drawing.Size(25, 23)
        Me.zoom7.TabIndex = 43
        Me.zoom7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom7, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom7.UseVisualStyleBackColor = True
        '
        'WebBrowser116
        '
        Me.WebBrowser116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser116.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser116.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser116.Name = "WebBrowser116"
        Me.WebBrowser116.ScriptErrorsSuppressed = True
        Me.WebBrowser116.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser116.TabIndex = 38
        Me.WebBrowser116.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-fog-n-westernEurope.jp" & _
                "g", System.UriKind.Absolute)
        '
        'TabPage55
        '
        TabPage55.Controls.Add(Me.zoom8)
        TabPage55.Controls.Add(Me.WebBrowser118)
        TabPage55.Location = New System.Drawing.Point(4, 22)
        TabPage55.Name = "TabPage55"
        TabPage55.Padding = New System.Windows.Forms.Padding(3)
        TabPage55.Size = New System.Drawing.Size(685, 364)
        TabPage55.TabIndex = 8
        TabPage55.Text = "Image MPE (Multi-Sensor Precipitation Estimate) Eumetsat - HD Wide"
        TabPage55.UseVisualStyleBackColor = True
        '
        'zoom8
        '
        Me.zoom8.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom8.Image = CType(resources.GetObject("zoom8.Image"), System.Drawing.Image)
        Me.zoom8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom8.Location = New System.Drawing.Point(13, 18)
        Me.zoom8.Name = "zoom8"
        Me.zoom8.Size = New System.Drawing.Size(25, 23)
        Me.zoom8.TabIndex = 44
        Me.zoom8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom8, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom8.UseVisualStyleBackColor = True
        '
        'WebBrowser118
        '
        Me.WebBrowser118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser118.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser118.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser118.Name = "WebBrowser118"
        Me.WebBrowser118.ScriptErrorsSuppressed = True
        Me.WebBrowser118.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser118.TabIndex = 40
        Me.WebBrowser118.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_MPE-westernEurope.jpg", System.UriKind.Absolute)
        '
        'TabPage7
        '
        TabPage7.AutoScroll = True
        TabPage7.Controls.Add(Me.ProgressBar13)
        TabPage7.Controls.Add(Me.ProgressBar12)
        TabPage7.Controls.Add(Me.Control_animation3)
        TabPage7.Controls.Add(Me.Button_mail13)
        TabPage7.Controls.Add(Me.Button_mail12)
        TabPage7.Controls.Add(Me.webtexte13)
        TabPage7.Controls.Add(Me.webtexte12)
        TabPage7.Controls.Add(Me.actualisation13)
        TabPage7.Controls.Add(Me.actualisation12)
        TabPage7.Controls.Add(Me.TabControl8)
        TabPage7.Controls.Add(Me.TabControl10)
        TabPage7.Location = New System.Drawing.Point(4, 40)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1042, 443)
        TabPage7.TabIndex = 7
        TabPage7.Text = "Images satellites animées FR/EU"
        TabPage7.UseVisualStyleBackColor = True
        '
        'ProgressBar13
        '
        Me.ProgressBar13.Location = New System.Drawing.Point(707, 22)
        Me.ProgressBar13.Name = "ProgressBar13"
        Me.ProgressBar13.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar13.TabIndex = 21
        '
        'ProgressBar12
        '
        Me.ProgressBar12.Location = New System.Drawing.Point(13, 24)
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.ProgressBar12.Size = New System.Drawing.Size(622, 10)
        Me.ProgressBar12.TabIndex = 20
        '
        'Control_animation3
        '
        Me.Control_animation3.Location = New System.Drawing.Point(1198, 5)
        Me.Control_animation3.Name = "Control_animation3"
        Me.Control_animation3.Size = New System.Drawing.Size(132, 23)
        Me.Control_animation3.TabIndex = 30
        Me.Control_animation3.Text = "Animation infrarouge"
        Me.Control_animation3.UseVisualStyleBackColor = True
        Me.Control_animation3.Visible = False
        '
        'Button_mail13
        '
        Me.Button_mail13.Image = CType(resources.GetObject("Button_mail13.Image"), System.Drawing.Image)
        Me.Button_mail13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail13.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail13.Name = "Button_mail13"
        Me.Button_mail13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail13.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail13.TabIndex = 28
        Me.Button_mail13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail13.UseVisualStyleBackColor = True
        '
        'Button_mail12
        '
        Me.Button_mail12.Image = CType(resources.GetObject("Button_mail12.Image"), System.Drawing.Image)
        Me.Button_mail12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail12.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail12.Name = "Button_mail12"
        Me.Button_mail12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail12.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail12.TabIndex = 27
        Me.Button_mail12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail12.UseVisualStyleBackColor = True
        '
        'webtexte13
        '
        Me.webtexte13.AutoSize = True
        Me.webtexte13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte13.Location = New System.Drawing.Point(704, 10)
        Me.webtexte13.Name = "webtexte13"
        Me.webtexte13.Size = New System.Drawing.Size(397, 13)
        Me.webtexte13.TabIndex = 23
        Me.webtexte13.Text = "> Animations satellite de l'Europe au cours des 30 dernières minutes."
        '
        'webtexte12
        '
        Me.webtexte12.AutoSize = True
        Me.webtexte12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte12.Location = New System.Drawing.Point(10, 10)
        Me.webtexte12.Name = "webtexte12"
        Me.webtexte12.Size = New System.Drawing.Size(404, 13)
        Me.webtexte12.TabIndex = 22
        Me.webtexte12.Text = "> Animations satellite de la France au cours des 30 dernières minutes."
        '
        'actualisation13
        '
        Me.actualisation13.Image = CType(resources.GetObject("actualisation13.Image"), System.Drawing.Image)
        Me.actualisation13.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation13.Name = "actualisation13"
        Me.actualisation13.Size = New System.Drawing.Size(24, 23)
        Me.actualisation13.TabIndex = 19
        Me.actualisation13.UseVisualStyleBackColor = True
        '
        'actualisation12
        '
        Me.actualisation12.Image = CType(resources.GetObject("actualisation12.Image"), System.Drawing.Image)
        Me.actualisation12.Location = New System.Drawing.Point(671, 5)
        Me.actualisation12.Name = "actualisation12"
        Me.actualisation12.Size = New System.Drawing.Size(24, 23)
        Me.actualisation12.TabIndex = 17
        Me.actualisation12.UseVisualStyleBackColor = True
        '
        'TabControl8
        '
        Me.TabControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl8.Controls.Add(Me.TabPage23)
        Me.TabControl8.Controls.Add(Me.TabPage24)
        Me.TabControl8.Location = New System.Drawing.Point(697, 34)
        Me.TabControl8.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(693, 390)
        Me.TabControl8.TabIndex = 76
        '
        'TabPage23
        '
        TabPage23.Controls.Add(Me.WebBrowser13)
        TabPage23.Location = New System.Drawing.Point(4, 22)
        TabPage23.Name = "TabPage23"
        TabPage23.Padding = New System.Windows.Forms.Padding(3)
        TabPage23.Size = New System.Drawing.Size(685, 364)
        TabPage23.TabIndex = 0
        TabPage23.Text = "Animation visible"
        TabPage23.UseVisualStyleBackColor = True
        '
        'WebBrowser13
        '
        Me.WebBrowser13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser13.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser13.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser13.Name = "WebBrowser13"
        Me.WebBrowser13.ScriptErrorsSuppressed = True
        Me.WebBrowser13.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser13.TabIndex = 19
        Me.WebBrowser13.Url = New System.Uri("http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_v" & _
                "is.html", System.UriKind.Absolute)
        '
        'TabPage24
        '
        TabPage24.Controls.Add(Me.WebBrowser131)
        TabPage24.Location = New System.Drawing.Point(4, 22)
        TabPage24.Name = "TabPage24"
        TabPage24.Padding = New System.Windows.Forms.Padding(3)
        TabPage24.Size = New System.Drawing.Size(685, 364)
        TabPage24.TabIndex = 1
        TabPage24.Text = "Animation infrarouge"
        TabPage24.UseVisualStyleBackColor = True
        '
        'WebBrowser131
        '
        Me.WebBrowser131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser131.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser131.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser131.Name = "WebBrowser131"
        Me.WebBrowser131.ScriptErrorsSuppressed = True
        Me.WebBrowser131.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser131.TabIndex = 19
        Me.WebBrowser131.Url = New System.Uri("http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_eu_i" & _
                "r.html", System.UriKind.Absolute)
        '
        'TabControl10
        '
        Me.TabControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl10.Controls.Add(Me.TabPage29)
        Me.TabControl10.Controls.Add(Me.TabPage30)
        Me.TabControl10.Location = New System.Drawing.Point(3, 34)
        Me.TabControl10.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(693, 390)
        Me.TabControl10.TabIndex = 77
        '
        'TabPage29
        '
        TabPage29.AutoScroll = True
        TabPage29.Controls.Add(Me.WebBrowser12)
        TabPage29.Location = New System.Drawing.Point(4, 22)
        TabPage29.Name = "TabPage29"
        TabPage29.Padding = New System.Windows.Forms.Padding(3)
        TabPage29.Size = New System.Drawing.Size(685, 364)
        TabPage29.TabIndex = 0
        TabPage29.Text = "Animation visible"
        TabPage29.UseVisualStyleBackColor = True
        '
        'WebBrowser12
        '
        Me.WebBrowser12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser12.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser12.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser12.Name = "WebBrowser12"
        Me.WebBrowser12.ScriptErrorsSuppressed = True
        Me.WebBrowser12.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser12.TabIndex = 1
        Me.WebBrowser12.Url = New System.Uri("http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_v" & _
                "is.html", System.UriKind.Absolute)
        '
        'TabPage30
        '
        TabPage30.Controls.Add(Me.WebBrowser121)
        TabPage30.Location = New System.Drawing.Point(4, 22)
        TabPage30.Name = "TabPage30"
        TabPage30.Padding = New System.Windows.Forms.Padding(3)
        TabPage30.Size = New System.Drawing.Size(685, 364)
        TabPage30.TabIndex = 1
        TabPage30.Text = "Animation infrarouge"
        TabPage30.UseVisualStyleBackColor = True
        '
        'WebBrowser121
        '
        Me.WebBrowser121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser121.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser121.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser121.Name = "WebBrowser121"
        Me.WebBrowser121.ScriptErrorsSuppressed = True
        Me.WebBrowser121.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser121.TabIndex = 19
        Me.WebBrowser121.Url = New System.Uri("http://www.cartes-satellite.example/commons_allversions/cartes/animations_satellites/anim_sat_fr_i" & _
                "r.html", System.UriKind.Absolute)
        '
        'TabPage25
        '
        TabPage25.BackColor = System.Drawing.Color.White
        TabPage25.Controls.Add(Me.TabControl9)
        TabPage25.Controls.Add(Me.Label4)
        TabPage25.Location = New System.Drawing.Point(4, 40)
        TabPage25.Name = "TabPage25"
        TabPage25.Padding = New System.Windows.Forms.Padding(3)
        TabPage25.Size = New System.Drawing.Size(1042, 443)
        TabPage25.TabIndex = 9
        TabPage25.Text = "Cartes avancées"
        '
        'TabControl9
        '
        Me.TabControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl9.Controls.Add(TabPage32)
        Me.TabControl9.Controls.Add(TabPage26)
        Me.TabControl9.Controls.Add(TabPage27)
        Me.TabControl9.Controls.Add(TabPage28)
        Me.TabControl9.Location = New System.Drawing.Point(3, 34)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(1035, 405)
        Me.TabControl9.TabIndex = 74
        '
        'TabPage32
        '
        TabPage32.AutoScroll = True
        TabPage32.Controls.Add(Me.actualisation191)
        TabPage32.Controls.Add(Me.Button_mail181)
        TabPage32.Controls.Add(Me.Label9)
        TabPage32.Controls.Add(Me.WebBrowser191)
        TabPage32.Controls.Add(Me.Label1)
        TabPage32.Controls.Add(Me.actualisation19)
        TabPage32.Controls.Add(Me.Button_mail18)
        TabPage32.Controls.Add(Me.WebBrowser19)
        TabPage32.Location = New System.Drawing.Point(4, 22)
        TabPage32.Name = "TabPage32"
        TabPage32.Padding = New System.Windows.Forms.Padding(3)
        TabPage32.Size = New System.Drawing.Size(1027, 379)
        TabPage32.TabIndex = 3
        TabPage32.Text = "Radars fixe et animations radars de pluie"
        TabPage32.UseVisualStyleBackColor = True
        '
        'actualisation191
        '
        Me.actualisation191.Image = CType(resources.GetObject("actualisation191.Image"), System.Drawing.Image)
        Me.actualisation191.Location = New System.Drawing.Point(1366, 6)
        Me.actualisation191.Name = "actualisation191"
        Me.actualisation191.Size = New System.Drawing.Size(24, 23)
        Me.actualisation191.TabIndex = 37
        Me.actualisation191.UseVisualStyleBackColor = True
        '
        'Button_mail181
        '
        Me.Button_mail181.Image = CType(resources.GetObject("Button_mail181.Image"), System.Drawing.Image)
        Me.Button_mail181.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail181.Location = New System.Drawing.Point(1336, 6)
        Me.Button_mail181.Name = "Button_mail181"
        Me.Button_mail181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail181.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail181.TabIndex = 38
        Me.Button_mail181.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail181.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(704, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(245, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "> Animation radar de pluie pour la France."
        '
        'WebBrowser191
        '
        Me.WebBrowser191.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser191.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser191.MinimumSize = New System.Drawing.Size(20, 326)
        Me.WebBrowser191.Name = "WebBrowser191"
        Me.WebBrowser191.ScriptErrorsSuppressed = True
        Me.WebBrowser191.Size = New System.Drawing.Size(693, 326)
        Me.WebBrowser191.TabIndex = 35
        Me.WebBrowser191.Url = New System.Uri("http://www.meteox.fr/images.aspx?jaar=-3&voor=&soort=loop1uur", System.UriKind.Absolute)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(6, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "> Radar de pluie pour la France. En heure UTC."
        '
        'actualisation19
        '
        Me.actualisation19.Image = CType(resources.GetObject("actualisation19.Image"), System.Drawing.Image)
        Me.actualisation19.Location = New System.Drawing.Point(672, 6)
        Me.actualisation19.Name = "actualisation19"
        Me.actualisation19.Size = New System.Drawing.Size(24, 23)
        Me.actualisation19.TabIndex = 32
        Me.actualisation19.UseVisualStyleBackColor = True
        '
        'Button_mail18
        '
        Me.Button_mail18.Image = CType(resources.GetObject("Button_mail18.Image"), System.Drawing.Image)
        Me.Button_mail18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail18.Location = New System.Drawing.Point(642, 6)
        Me.Button_mail18.Name = "Button_mail18"
        Me.Button_mail18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail18.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail18.TabIndex = 33
        Me.Button_mail18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail18.UseVisualStyleBackColor = True
        '
        'WebBrowser19
        '
        Me.WebBrowser19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser19.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser19.MinimumSize = New System.Drawing.Size(20, 326)
        Me.WebBrowser19.Name = "WebBrowser19"
        Me.WebBrowser19.ScriptErrorsSuppressed = True
        Me.WebBrowser19.Size = New System.Drawing.Size(693, 326)
        Me.WebBrowser19.TabIndex = 5
        Me.WebBrowser19.Url = New System.Uri("http://www.meteorologic.net/map/radar/10_petit.gif", System.UriKind.Absolute)
        '
        'TabPage26
        '
        TabPage26.AutoScroll = True
        TabPage26.Controls.Add(Me.ProgressBar15)
        TabPage26.Controls.Add(Me.actualisation15)
        TabPage26.Controls.Add(Me.Button_mail14)
        TabPage26.Controls.Add(Me.Aide5)
        TabPage26.Controls.Add(Me.PictureBox_explication_relevé_au_sol)
        TabPage26.Controls.Add(Me.WebBrowser15)
        TabPage26.Location = New System.Drawing.Point(4, 22)
        TabPage26.Name = "TabPage26"
        TabPage26.Padding = New System.Windows.Forms.Padding(3)
        TabPage26.Size = New System.Drawing.Size(1027, 379)
        TabPage26.TabIndex = 0
        TabPage26.Text = "Relevés au sol"
        TabPage26.UseVisualStyleBackColor = True
        '
        'ProgressBar15
        '
        Me.ProgressBar15.Location = New System.Drawing.Point(3, 3)
        Me.ProgressBar15.Name = "ProgressBar15"
        Me.ProgressBar15.Size = New System.Drawing.Size(655, 10)
        Me.ProgressBar15.TabIndex = 32
        '
        'actualisation15
        '
        Me.actualisation15.Image = CType(resources.GetObject("actualisation15.Image"), System.Drawing.Image)
        Me.actualisation15.Location = New System.Drawing.Point(1349, 3)
        Me.actualisation15.Name = "actualisation15"
        Me.actualisation15.Size = New System.Drawing.Size(24, 23)
        Me.actualisation15.TabIndex = 30
        Me.actualisation15.UseVisualStyleBackColor = True
        '
        'Button_mail14
        '
        Me.Button_mail14.Image = CType(resources.GetObject("Button_mail14.Image"), System.Drawing.Image)
        Me.Button_mail14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail14.Location = New System.Drawing.Point(1319, 3)
        Me.Button_mail14.Name = "Button_mail14"
        Me.Button_mail14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail14.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail14.TabIndex = 31
        Me.Button_mail14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail14.UseVisualStyleBackColor = True
        '
        'Aide5
        '
        Me.Aide5.BackColor = System.Drawing.Color.White
        Me.Aide5.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide5.Image = CType(resources.GetObject("Aide5.Image"), System.Drawing.Image)
        Me.Aide5.Location = New System.Drawing.Point(1296, 6)
        Me.Aide5.Name = "Aide5"
        Me.Aide5.Size = New System.Drawing.Size(17, 17)
        Me.Aide5.TabIndex = 70
        Me.Aide5.TabStop = False
        '
        'PictureBox_explication_relevé_au_sol
        '
        Me.PictureBox_explication_relevé_au_sol.Image = CType(resources.GetObject("PictureBox_explication_relevé_au_sol.Image"), System.Drawing.Image)
        Me.PictureBox_explication_relevé_au_sol.Location = New System.Drawing.Point(682, -49)
        Me.PictureBox_explication_relevé_au_sol.Name = "PictureBox_explication_relevé_au_sol"
        Me.PictureBox_explication_relevé_au_sol.Size = New System.Drawing.Size(608, 705)
        Me.PictureBox_explication_relevé_au_sol.TabIndex = 71
        Me.PictureBox_explication_relevé_au_sol.TabStop = False
        '
        'WebBrowser15
        '
        Me.WebBrowser15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser15.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser15.MinimumSize = New System.Drawing.Size(20, 360)
        Me.WebBrowser15.Name = "WebBrowser15"
        Me.WebBrowser15.ScriptErrorsSuppressed = True
        Me.WebBrowser15.Size = New System.Drawing.Size(673, 1480)
        Me.WebBrowser15.TabIndex = 4
        Me.WebBrowser15.Url = New System.Uri("http://meteocentre.com/analyse/local/fr.gif?1235423366", System.UriKind.Absolute)
        '
        'TabPage27
        '
        TabPage27.AutoScroll = True
        TabPage27.Controls.Add(Me.ProgressBar16)
        TabPage27.Controls.Add(Me.ProgressBar17)
        TabPage27.Controls.Add(Me.WebBrowser17)
        TabPage27.Controls.Add(Me.Panel2)
        TabPage27.Controls.Add(Me.WebBrowser16)
        TabPage27.Location = New System.Drawing.Point(4, 22)
        TabPage27.Name = "TabPage27"
        TabPage27.Padding = New System.Windows.Forms.Padding(3)
        TabPage27.Size = New System.Drawing.Size(1027, 379)
        TabPage27.TabIndex = 1
        TabPage27.Text = "Radiosondages"
        TabPage27.UseVisualStyleBackColor = True
        '
        'ProgressBar16
        '
        Me.ProgressBar16.Location = New System.Drawing.Point(6, 35)
        Me.ProgressBar16.Name = "ProgressBar16"
        Me.ProgressBar16.Size = New System.Drawing.Size(535, 10)
        Me.ProgressBar16.TabIndex = 24
        '
        'ProgressBar17
        '
        Me.ProgressBar17.Location = New System.Drawing.Point(397, 35)
        Me.ProgressBar17.Name = "ProgressBar17"
        Me.ProgressBar17.Size = New System.Drawing.Size(68, 10)
        Me.ProgressBar17.TabIndex = 23
        Me.ProgressBar17.Visible = False
        '
        'WebBrowser17
        '
        Me.WebBrowser17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser17.Location = New System.Drawing.Point(930, 48)
        Me.WebBrowser17.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser17.Name = "WebBrowser17"
        Me.WebBrowser17.ScriptErrorsSuppressed = True
        Me.WebBrowser17.Size = New System.Drawing.Size(92, 184)
        Me.WebBrowser17.TabIndex = 9
        Me.WebBrowser17.Url = New System.Uri("http://www.wzkarten.de/pics/07761.gif", System.UriKind.Absolute)
        Me.WebBrowser17.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Aide7)
        Me.Panel2.Controls.Add(Me.Button_mail15)
        Me.Panel2.Controls.Add(Me.radiosondage_nom_ville)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Radiosondage_trappes)
        Me.Panel2.Controls.Add(Me.Radiosondage_ajaccio)
        Me.Panel2.Controls.Add(Me.Radiosondage_nimes)
        Me.Panel2.Controls.Add(Me.Radiosondage_nancy)
        Me.Panel2.Controls.Add(Me.Radiosondage_brest)
        Me.Panel2.Controls.Add(Me.actualisation16)
        Me.Panel2.Controls.Add(Me.Radiosondage_bordeaux)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1021, 29)
        Me.Panel2.TabIndex = 8
        '
        'Aide7
        '
        Me.Aide7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aide7.BackColor = System.Drawing.Color.White
        Me.Aide7.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide7.Image = CType(resources.GetObject("Aide7.Image"), System.Drawing.Image)
        Me.Aide7.Location = New System.Drawing.Point(604, 7)
        Me.Aide7.Name = "Aide7"
        Me.Aide7.Size = New System.Drawing.Size(17, 17)
        Me.Aide7.TabIndex = 71
        Me.Aide7.TabStop = False
        '
        'Button_mail15
        '
        Me.Button_mail15.Image = CType(resources.GetObject("Button_mail15.Image"), System.Drawing.Image)
        Me.Button_mail15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail15.Location = New System.Drawing.Point(971, 3)
        Me.Button_mail15.Name = "Button_mail15"
        Me.Button_mail15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail15.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail15.TabIndex = 29
        Me.Button_mail15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail15.UseVisualStyleBackColor = True
        Me.Button_mail15.Visible = False
        '
        'radiosondage_nom_ville
        '
        Me.radiosondage_nom_ville.AutoSize = True
        Me.radiosondage_nom_ville.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radiosondage_nom_ville.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.radiosondage_nom_ville.Location = New System.Drawing.Point(553, 8)
        Me.radiosondage_nom_ville.Name = "radiosondage_nom_ville"
        Me.radiosondage_nom_ville.Size = New System.Drawing.Size(49, 13)
        Me.radiosondage_nom_ville.TabIndex = 10
        Me.radiosondage_nom_ville.Text = "Ajaccio"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(512, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Ville de:"
        '
        'Radiosondage_trappes
        '
        Me.Radiosondage_trappes.Location = New System.Drawing.Point(408, 3)
        Me.Radiosondage_trappes.Name = "Radiosondage_trappes"
        Me.Radiosondage_trappes.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_trappes.TabIndex = 6
        Me.Radiosondage_trappes.Text = "Trappes"
        Me.Radiosondage_trappes.UseVisualStyleBackColor = True
        '
        'Radiosondage_ajaccio
        '
        Me.Radiosondage_ajaccio.Location = New System.Drawing.Point(3, 3)
        Me.Radiosondage_ajaccio.Name = "Radiosondage_ajaccio"
        Me.Radiosondage_ajaccio.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_ajaccio.TabIndex = 1
        Me.Radiosondage_ajaccio.Text = "Ajaccio"
        Me.Radiosondage_ajaccio.UseVisualStyleBackColor = True
        '
        'Radiosondage_nimes
        '
        Me.Radiosondage_nimes.Location = New System.Drawing.Point(327, 3)
        Me.Radiosondage_nimes.Name = "Radiosondage_nimes"
        Me.Radiosondage_nimes.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_nimes.TabIndex = 5
        Me.Radiosondage_nimes.Text = "Nimes"
        Me.Radiosondage_nimes.UseVisualStyleBackColor = True
        '
        'Radiosondage_nancy
        '
        Me.Radiosondage_nancy.Location = New System.Drawing.Point(246, 3)
        Me.Radiosondage_nancy.Name = "Radiosondage_nancy"
        Me.Radiosondage_nancy.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_nancy.TabIndex = 4
        Me.Radiosondage_nancy.Text = "Nancy"
        Me.Radiosondage_nancy.UseVisualStyleBackColor = True
        '
        'Radiosondage_brest
        '
        Me.Radiosondage_brest.Location = New System.Drawing.Point(165, 3)
        Me.Radiosondage_brest.Name = "Radiosondage_brest"
        Me.Radiosondage_brest.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_brest.TabIndex = 3
        Me.Radiosondage_brest.Text = "Brest"
        Me.Radiosondage_brest.UseVisualStyleBackColor = True
        '
        'actualisation16
        '
        Me.actualisation16.Image = CType(resources.GetObject("actualisation16.Image"), System.Drawing.Image)
        Me.actualisation16.Location = New System.Drawing.Point(1001, 3)
        Me.actualisation16.Name = "actualisation16"
        Me.actualisation16.Size = New System.Drawing.Size(24, 23)
        Me.actualisation16.TabIndex = 29
        Me.actualisation16.UseVisualStyleBackColor = True
        Me.actualisation16.Visible = False
        '
        'Radiosondage_bordeaux
        '
        Me.Radiosondage_bordeaux.Location = New System.Drawing.Point(84, 3)
        Me.Radiosondage_bordeaux.Name = "Radiosondage_bordeaux"
        Me.Radiosondage_bordeaux.Size = New System.Drawing.Size(75, 23)
        Me.Radiosondage_bordeaux.TabIndex = 2
        Me.Radiosondage_bordeaux.Text = "Bordeaux"
        Me.Radiosondage_bordeaux.UseVisualStyleBackColor = True
        '
        'WebBrowser16
        '
        Me.WebBrowser16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser16.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser16.MinimumSize = New System.Drawing.Size(20, 340)
        Me.WebBrowser16.Name = "WebBrowser16"
        Me.WebBrowser16.ScriptErrorsSuppressed = True
        Me.WebBrowser16.Size = New System.Drawing.Size(556, 340)
        Me.WebBrowser16.TabIndex = 2
        Me.WebBrowser16.Url = New System.Uri("http://meteocentre.com/upper/07761.gif", System.UriKind.Absolute)
        '
        'TabPage28
        '
        TabPage28.AutoScroll = True
        TabPage28.Controls.Add(Me.ProgressBar18)
        TabPage28.Controls.Add(Me.WebBrowser18)
        TabPage28.Controls.Add(Me.Panel3)
        TabPage28.Location = New System.Drawing.Point(4, 22)
        TabPage28.Name = "TabPage28"
        TabPage28.Padding = New System.Windows.Forms.Padding(3)
        TabPage28.Size = New System.Drawing.Size(1027, 379)
        TabPage28.TabIndex = 2
        TabPage28.Text = "Analyses d'altitude"
        TabPage28.UseVisualStyleBackColor = True
        '
        'ProgressBar18
        '
        Me.ProgressBar18.Location = New System.Drawing.Point(6, 32)
        Me.ProgressBar18.Name = "ProgressBar18"
        Me.ProgressBar18.Size = New System.Drawing.Size(1005, 10)
        Me.ProgressBar18.TabIndex = 21
        '
        'WebBrowser18
        '
        Me.WebBrowser18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser18.Location = New System.Drawing.Point(3, 32)
        Me.WebBrowser18.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser18.Name = "WebBrowser18"
        Me.WebBrowser18.ScriptErrorsSuppressed = True
        Me.WebBrowser18.Size = New System.Drawing.Size(1021, 344)
        Me.WebBrowser18.TabIndex = 10
        Me.WebBrowser18.Url = New System.Uri("http://meteocentre.com/analyse/local/eur_850_tpw.gif?1216044936", System.UriKind.Absolute)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.analyse_type)
        Me.Panel3.Controls.Add(Me.Analyse_altitude)
        Me.Panel3.Controls.Add(Me.Button_mail16)
        Me.Panel3.Controls.Add(Me.Analyse_250)
        Me.Panel3.Controls.Add(Me.Analyse_500)
        Me.Panel3.Controls.Add(Me.Analyse_850_2)
        Me.Panel3.Controls.Add(Me.Analyse_850_1)
        Me.Panel3.Controls.Add(Me.actualisation18)
        Me.Panel3.Controls.Add(Me.Aide6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1021, 29)
        Me.Panel3.TabIndex = 9
        '
        'analyse_type
        '
        Me.analyse_type.AutoSize = True
        Me.analyse_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.analyse_type.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.analyse_type.Location = New System.Drawing.Point(620, 8)
        Me.analyse_type.Name = "analyse_type"
        Me.analyse_type.Size = New System.Drawing.Size(103, 13)
        Me.analyse_type.TabIndex = 77
        Me.analyse_type.Text = "Thêta'w 850 hPa"
        '
        'Analyse_altitude
        '
        Me.Analyse_altitude.AutoSize = True
        Me.Analyse_altitude.Location = New System.Drawing.Point(488, 8)
        Me.Analyse_altitude.Name = "Analyse_altitude"
        Me.Analyse_altitude.Size = New System.Drawing.Size(135, 13)
        Me.Analyse_altitude.TabIndex = 11
        Me.Analyse_altitude.Text = "Analyses d'altitude de type:"
        '
        'Button_mail16
        '
        Me.Button_mail16.Image = CType(resources.GetObject("Button_mail16.Image"), System.Drawing.Image)
        Me.Button_mail16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail16.Location = New System.Drawing.Point(1319, 3)
        Me.Button_mail16.Name = "Button_mail16"
        Me.Button_mail16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail16.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail16.TabIndex = 29
        Me.Button_mail16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail16.UseVisualStyleBackColor = True
        '
        'Analyse_250
        '
        Me.Analyse_250.Location = New System.Drawing.Point(351, 3)
        Me.Analyse_250.Name = "Analyse_250"
        Me.Analyse_250.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_250.TabIndex = 76
        Me.Analyse_250.Text = "Vent 250 hPa"
        Me.Analyse_250.UseVisualStyleBackColor = True
        '
        'Analyse_500
        '
        Me.Analyse_500.Location = New System.Drawing.Point(235, 3)
        Me.Analyse_500.Name = "Analyse_500"
        Me.Analyse_500.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_500.TabIndex = 75
        Me.Analyse_500.Text = "T°C 500 hPa"
        Me.Analyse_500.UseVisualStyleBackColor = True
        '
        'Analyse_850_2
        '
        Me.Analyse_850_2.Location = New System.Drawing.Point(119, 3)
        Me.Analyse_850_2.Name = "Analyse_850_2"
        Me.Analyse_850_2.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_850_2.TabIndex = 74
        Me.Analyse_850_2.Text = "T°C 850 hPa"
        Me.Analyse_850_2.UseVisualStyleBackColor = True
        '
        'Analyse_850_1
        '
        Me.Analyse_850_1.Location = New System.Drawing.Point(3, 3)
        Me.Analyse_850_1.Name = "Analyse_850_1"
        Me.Analyse_850_1.Size = New System.Drawing.Size(110, 23)
        Me.Analyse_850_1.TabIndex = 73
        Me.Analyse_850_1.Text = "Thêta'w 850 hPa"
        Me.Analyse_850_1.UseVisualStyleBackColor = True
        '
        'actualisation18
        '
        Me.actualisation18.Image = CType(resources.GetObject("actualisation18.Image"), System.Drawing.Image)
        Me.actualisation18.Location = New System.Drawing.Point(1349, 3)
        Me.actualisation18.Name = "actualisation18"
        Me.actualisation18.Size = New System.Drawing.Size(24, 23)
        Me.actualisation18.TabIndex = 29
        Me.actualisation18.UseVisualStyleBackColor = True
        '
        'Aide6
        '
        Me.Aide6.BackColor = System.Drawing.Color.White
        Me.Aide6.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide6.Image = CType(resources.GetObject("Aide6.Image"), System.Drawing.Image)
        Me.Aide6.Location = New System.Drawing.Point(1296, 6)
        Me.Aide6.Name = "Aide6"
        Me.Aide6.Size = New System.Drawing.Size(17, 17)
        Me.Aide6.TabIndex = 69
        Me.Aide6.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(800, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "> Voici des cartes avancées, celles-ci vous permettrons d'améliorer vos prévision" & _
            "s concernant les phénomènes météorologiques dangereux."
        '
        'TabPage8
        '
        TabPage8.AutoScroll = True
        TabPage8.Controls.Add(Me.Choix_carte2)
        TabPage8.Controls.Add(Me.Choix_carte1)
        TabPage8.Controls.Add(Me.Button_mail21)
        TabPage8.Controls.Add(Me.Button_mail20)
        TabPage8.Controls.Add(Me.Label7)
        TabPage8.Controls.Add(Me.Label8)
        TabPage8.Controls.Add(Me.actualisation21)
        TabPage8.Controls.Add(Me.actualisation20)
        TabPage8.Controls.Add(Me.WebBrowser21)
        TabPage8.Controls.Add(Me.WebBrowser20)
        TabPage8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage8.Location = New System.Drawing.Point(4, 40)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(1042, 443)
        TabPage8.TabIndex = 10
        TabPage8.Text = "Comparaison de cartes"
        TabPage8.UseVisualStyleBackColor = True
        '
        'Choix_carte2
        '
        Me.Choix_carte2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Choix_carte2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Choix_carte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choix_carte2.FormattingEnabled = True

    End Sub
End Class
