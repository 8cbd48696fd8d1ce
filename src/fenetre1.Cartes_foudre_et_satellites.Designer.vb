Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fenetre1))
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(13, 24)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(622, 10)
        Me.ProgressBar4.TabIndex = 18
        Me.ProgressBar4.UseWaitCursor = True
        '
        'texteweb5
        '
        Me.texteweb5.AutoSize = True
        Me.texteweb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb5.Location = New System.Drawing.Point(704, 10)
        Me.texteweb5.Name = "texteweb5"
        Me.texteweb5.Size = New System.Drawing.Size(622, 13)
        Me.texteweb5.TabIndex = 17
        Me.texteweb5.Text = "> Animation de localisation des foyers orageux en Europe au cours des 15 dernièr" & _
            "es minutes. En heure UTC."
        '
        'texteweb4
        '
        Me.texteweb4.AutoSize = True
        Me.texteweb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb4.Location = New System.Drawing.Point(10, 10)
        Me.texteweb4.Name = "texteweb4"
        Me.texteweb4.Size = New System.Drawing.Size(350, 13)
        Me.texteweb4.TabIndex = 16
        Me.texteweb4.Text = "> Localisation des foyers orageux en France. En heure UTC."
        '
        'actualisation5
        '
        Me.actualisation5.Image = CType(resources.GetObject("actualisation5.Image"), System.Drawing.Image)
        Me.actualisation5.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation5.Name = "actualisation5"
        Me.actualisation5.Size = New System.Drawing.Size(24, 23)
        Me.actualisation5.TabIndex = 15
        Me.actualisation5.UseVisualStyleBackColor = True
        '
        'actualisation4
        '
        Me.actualisation4.Image = CType(resources.GetObject("actualisation4.Image"), System.Drawing.Image)
        Me.actualisation4.Location = New System.Drawing.Point(671, 5)
        Me.actualisation4.Name = "actualisation4"
        Me.actualisation4.Size = New System.Drawing.Size(24, 23)
        Me.actualisation4.TabIndex = 14
        Me.actualisation4.UseVisualStyleBackColor = True
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser5.Location = New System.Drawing.Point(697, 34)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 390)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScriptErrorsSuppressed = True
        Me.WebBrowser5.Size = New System.Drawing.Size(693, 390)
        Me.WebBrowser5.TabIndex = 3
        Me.WebBrowser5.Url = New System.Uri("http://www.meteorage.fr/euclid/euclid_last_lightnings.gif", System.UriKind.Absolute)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser4.Location = New System.Drawing.Point(3, 34)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 390)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.Size = New System.Drawing.Size(693, 390)
        Me.WebBrowser4.TabIndex = 2
        Me.WebBrowser4.Url = New System.Uri("http://www.meteorologic.net/map/radar/10orage_petit.gif", System.UriKind.Absolute)
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.TabControl13)
        Me.TabPage4.Controls.Add(Me.TabControl12)
        Me.TabPage4.Controls.Add(Me.Aide2)
        Me.TabPage4.Controls.Add(Me.Aide1)
        Me.TabPage4.Controls.Add(Me.Button_mail7)
        Me.TabPage4.Controls.Add(Me.Button_mail6)
        Me.TabPage4.Controls.Add(Me.ProgressBar7)
        Me.TabPage4.Controls.Add(Me.ProgressBar6)
        Me.TabPage4.Controls.Add(Me.texteweb7)
        Me.TabPage4.Controls.Add(Me.texteweb6)
        Me.TabPage4.Controls.Add(Me.actualisation7)
        Me.TabPage4.Controls.Add(Me.actualisation6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Radar impacts de foudre"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl13
        '
        Me.TabControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl13.Controls.Add(Me.TabPage46)
        Me.TabControl13.Controls.Add(Me.TabPage47)
        Me.TabControl13.Controls.Add(Me.TabPage48)
        Me.TabControl13.Location = New System.Drawing.Point(697, 34)
        Me.TabControl13.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(693, 390)
        Me.TabControl13.TabIndex = 75
        '
        'TabPage46
        '
        Me.TabPage46.Controls.Add(Me.WebBrowser7)
        Me.TabPage46.Location = New System.Drawing.Point(4, 22)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(685, 364)
        Me.TabPage46.TabIndex = 0
        Me.TabPage46.Text = "Carte d'intensité des impacts"
        Me.TabPage46.UseVisualStyleBackColor = True
        '
        'WebBrowser7
        '
        Me.WebBrowser7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser7.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.ScriptErrorsSuppressed = True
        Me.WebBrowser7.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser7.TabIndex = 5
        Me.WebBrowser7.Url = New System.Uri("http://meteocentre.com/lightning/eurfr_freq_zeus.gif", System.UriKind.Absolute)
        '
        'TabPage47
        '
        Me.TabPage47.Controls.Add(Me.WebBrowser71)
        Me.TabPage47.Location = New System.Drawing.Point(4, 22)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(685, 364)
        Me.TabPage47.TabIndex = 1
        Me.TabPage47.Text = "Tableau d'intensités des impacts"
        Me.TabPage47.UseVisualStyleBackColor = True
        '
        'WebBrowser71
        '
        Me.WebBrowser71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser71.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser71.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser71.Name = "WebBrowser71"
        Me.WebBrowser71.ScriptErrorsSuppressed = True
        Me.WebBrowser71.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser71.TabIndex = 5
        Me.WebBrowser71.Url = New System.Uri("http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/tableau_impacts_fr.html", System.UriKind.Absolute)
        '
        'TabPage48
        '
        Me.TabPage48.Controls.Add(Me.WebBrowser72)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(685, 364)
        Me.TabPage48.TabIndex = 2
        Me.TabPage48.Text = "Spectrumscoope des impacts en fonction de l'angle"
        Me.TabPage48.UseVisualStyleBackColor = True
        '
        'WebBrowser72
        '
        Me.WebBrowser72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser72.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser72.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser72.Name = "WebBrowser72"
        Me.WebBrowser72.ScriptErrorsSuppressed = True
        Me.WebBrowser72.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser72.TabIndex = 0
        Me.WebBrowser72.Url = New System.Uri("http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/spectrumscope_impacts_fr.html", System.UriKind.Absolute)
        '
        'TabControl12
        '
        Me.TabControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl12.Controls.Add(Me.TabPage13)
        Me.TabControl12.Controls.Add(Me.TabPage45)
        Me.TabControl12.Controls.Add(Me.TabPage49)
        Me.TabControl12.Controls.Add(Me.TabPage50)
        Me.TabControl12.Location = New System.Drawing.Point(3, 34)
        Me.TabControl12.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(693, 390)
        Me.TabControl12.TabIndex = 74
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.WebBrowser6)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(685, 364)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Impacts en France"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser6.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScriptErrorsSuppressed = True
        Me.WebBrowser6.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser6.TabIndex = 4
        Me.WebBrowser6.Url = New System.Uri("http://meteocentre.com/lightning/foudrefr_zeus.gif", System.UriKind.Absolute)
        '
        'TabPage45
        '
        Me.TabPage45.Controls.Add(Me.WebBrowser61)
        Me.TabPage45.Location = New System.Drawing.Point(4, 22)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(685, 364)
        Me.TabPage45.TabIndex = 1
        Me.TabPage45.Text = "Impacts en Europe"
        Me.TabPage45.UseVisualStyleBackColor = True
        '
        'WebBrowser61
        '
        Me.WebBrowser61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser61.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser61.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser61.Name = "WebBrowser61"
        Me.WebBrowser61.ScriptErrorsSuppressed = True
        Me.WebBrowser61.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser61.TabIndex = 5
        Me.WebBrowser61.Url = New System.Uri("http://www.cartes-meteo.example/commons_allversions/cartes/fixes/foudre/fixe_impacts_eu.html", System.UriKind.Absolute)
        '
        'TabPage49
        '
        Me.TabPage49.Controls.Add(Me.WebBrowser62)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(685, 364)
        Me.TabPage49.TabIndex = 2
        Me.TabPage49.Text = "Impacts en Europe (Blitzortung)"
        Me.TabPage49.UseVisualStyleBackColor = True
        '
        'WebBrowser62
        '
        Me.WebBrowser62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser62.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser62.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser62.Name = "WebBrowser62"
        Me.WebBrowser62.ScriptErrorsSuppressed = True
        Me.WebBrowser62.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser62.TabIndex = 6
        Me.WebBrowser62.Url = New System.Uri("http://www.cartes-meteo.example//commons_allversions/cartes/fixes/foudre/fixe_impacts_eu_blitz.html", System.UriKind.Absolute)
        '
        'TabPage50
        '
        Me.TabPage50.Controls.Add(Me.WebBrowser63)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage50.Size = New System.Drawing.Size(685, 364)
        Me.TabPage50.TabIndex = 3
        Me.TabPage50.Text = "Impacts en Europe (Observatoire d'Athènes)"
        Me.TabPage50.UseVisualStyleBackColor = True
        '
        'WebBrowser63
        '
        Me.WebBrowser63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser63.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser63.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser63.Name = "WebBrowser63"
        Me.WebBrowser63.ScriptErrorsSuppressed = True
        Me.WebBrowser63.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser63.TabIndex = 6
        Me.WebBrowser63.Url = New System.Uri("http://cirrus.meteo.noa.gr/forecast/lightning.gif", System.UriKind.Absolute)
        '
        'Aide2
        '
        Me.Aide2.BackColor = System.Drawing.Color.White
        Me.Aide2.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide2.Image = CType(resources.GetObject("Aide2.Image"), System.Drawing.Image)
        Me.Aide2.Location = New System.Drawing.Point(1340, 34)
        Me.Aide2.Name = "Aide2"
        Me.Aide2.Size = New System.Drawing.Size(17, 17)
        Me.Aide2.TabIndex = 71
        Me.Aide2.TabStop = False
        '
        'Aide1
        '
        Me.Aide1.BackColor = System.Drawing.Color.White
        Me.Aide1.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide1.Image = CType(resources.GetObject("Aide1.Image"), System.Drawing.Image)
        Me.Aide1.Location = New System.Drawing.Point(644, 34)
        Me.Aide1.Name = "Aide1"
        Me.Aide1.Size = New System.Drawing.Size(17, 17)
        Me.Aide1.TabIndex = 70
        Me.Aide1.TabStop = False
        '
        'Button_mail7
        '
        Me.Button_mail7.Image = CType(resources.GetObject("Button_mail7.Image"), System.Drawing.Image)
        Me.Button_mail7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail7.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail7.Name = "Button_mail7"
        Me.Button_mail7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail7.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail7.TabIndex = 28
        Me.Button_mail7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail7.UseVisualStyleBackColor = True
        '
        'Button_mail6
        '
        Me.Button_mail6.Image = CType(resources.GetObject("Button_mail6.Image"), System.Drawing.Image)
        Me.Button_mail6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail6.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail6.Name = "Button_mail6"
        Me.Button_mail6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail6.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail6.TabIndex = 27
        Me.Button_mail6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail6.UseVisualStyleBackColor = True
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(707, 24)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar7.TabIndex = 20
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(13, 24)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(622, 10)
        Me.ProgressBar6.TabIndex = 19
        '
        'texteweb7
        '
        Me.texteweb7.AutoSize = True
        Me.texteweb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb7.Location = New System.Drawing.Point(704, 10)
        Me.texteweb7.Name = "texteweb7"
        Me.texteweb7.Size = New System.Drawing.Size(602, 13)
        Me.texteweb7.TabIndex = 18
        Me.texteweb7.Text = "> Images fixes et tableau des densités d'impacts de foudre en France au cours des" & _
            " 15 dernières minutes."
        '
        'texteweb6
        '
        Me.texteweb6.AutoSize = True
        Me.texteweb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb6.Location = New System.Drawing.Point(10, 10)
        Me.texteweb6.Name = "texteweb6"
        Me.texteweb6.Size = New System.Drawing.Size(557, 13)
        Me.texteweb6.TabIndex = 17
        Me.texteweb6.Text = "> Images fixes des impacts de foudre en France et en Europe au cours des 15 derniè" & _
            "res minutes."
        '
        'actualisation7
        '
        Me.actualisation7.Image = CType(resources.GetObject("actualisation7.Image"), System.Drawing.Image)
        Me.actualisation7.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation7.Name = "actualisation7"
        Me.actualisation7.Size = New System.Drawing.Size(24, 23)
        Me.actualisation7.TabIndex = 16
        Me.actualisation7.UseVisualStyleBackColor = True
        '
        'actualisation6
        '
        Me.actualisation6.Image = CType(resources.GetObject("actualisation6.Image"), System.Drawing.Image)
        Me.actualisation6.Location = New System.Drawing.Point(671, 5)
        Me.actualisation6.Name = "actualisation6"
        Me.actualisation6.Size = New System.Drawing.Size(24, 23)
        Me.actualisation6.TabIndex = 15
        Me.actualisation6.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.ProgressBar9)
        Me.TabPage5.Controls.Add(Me.ProgressBar8)
        Me.TabPage5.Controls.Add(Me.Aide3)
        Me.TabPage5.Controls.Add(Me.TabControl4)
        Me.TabPage5.Controls.Add(Me.Aide4)
        Me.TabPage5.Controls.Add(Me.Control_animation2)
        Me.TabPage5.Controls.Add(Me.Control_animation1)
        Me.TabPage5.Controls.Add(Me.Button_mail9)
        Me.TabPage5.Controls.Add(Me.Button_mail8)
        Me.TabPage5.Controls.Add(Me.texteweb9)
        Me.TabPage5.Controls.Add(Me.texteweb8)
        Me.TabPage5.Controls.Add(Me.actualisation9)
        Me.TabPage5.Controls.Add(Me.actualisation8)
        Me.TabPage5.Controls.Add(Me.TabControl5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Animations radar impacts de foudre FR/EU"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(707, 24)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar9.TabIndex = 21
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(13, 24)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(622, 10)
        Me.ProgressBar8.TabIndex = 20
        '
        'Aide3
        '
        Me.Aide3.BackColor = System.Drawing.Color.White
        Me.Aide3.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide3.Image = CType(resources.GetObject("Aide3.Image"), System.Drawing.Image)
        Me.Aide3.Location = New System.Drawing.Point(644, 34)
        Me.Aide3.Name = "Aide3"
        Me.Aide3.Size = New System.Drawing.Size(17, 17)
        Me.Aide3.TabIndex = 71
        Me.Aide3.TabStop = False
        '
        'TabControl4
        '
        Me.TabControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl4.Controls.Add(Me.TabPage9)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Location = New System.Drawing.Point(3, 34)
        Me.TabControl4.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(693, 390)
        Me.TabControl4.TabIndex = 73
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.WebBrowser8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(685, 364)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Animation automatique"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'WebBrowser8
        '
        Me.WebBrowser8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser8.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.ScriptErrorsSuppressed = True
        Me.WebBrowser8.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser8.TabIndex = 4
        Me.WebBrowser8.Url = New System.Uri("http://meteocentre.com/lightning/eurfr_zeus_anim.gif", System.UriKind.Absolute)
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.WebBrowser81)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(685, 364)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Animation controlée"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'WebBrowser81
        '
        Me.WebBrowser81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser81.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser81.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser81.Name = "WebBrowser81"
        Me.WebBrowser81.ScriptErrorsSuppressed = True
        Me.WebBrowser81.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser81.TabIndex = 5
        Me.WebBrowser81.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/fr_anim/&satname=f" & _
                "oudrefr_zeus&satext=gif&num=48&src=48&title=", System.UriKind.Absolute)
        '
        'Aide4
        '
        Me.Aide4.BackColor = System.Drawing.Color.White
        Me.Aide4.Cursor = System.Windows.Forms.Cursors.Help
        Me.Aide4.Image = CType(resources.GetObject("Aide4.Image"), System.Drawing.Image)
        Me.Aide4.Location = New System.Drawing.Point(1340, 34)
        Me.Aide4.Name = "Aide4"
        Me.Aide4.Size = New System.Drawing.Size(17, 17)
        Me.Aide4.TabIndex = 72
        Me.Aide4.TabStop = False
        '
        'Control_animation2
        '
        Me.Control_animation2.Image = CType(resources.GetObject("Control_animation2.Image"), System.Drawing.Image)
        Me.Control_animation2.Location = New System.Drawing.Point(1175, 5)
        Me.Control_animation2.Name = "Control_animation2"
        Me.Control_animation2.Size = New System.Drawing.Size(155, 23)
        Me.Control_animation2.TabIndex = 30
        Me.Control_animation2.Text = " Animation controlée"
        Me.Control_animation2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Control_animation2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Control_animation2.UseVisualStyleBackColor = True
        Me.Control_animation2.Visible = False
        '
        'Control_animation1
        '
        Me.Control_animation1.Image = CType(resources.GetObject("Control_animation1.Image"), System.Drawing.Image)
        Me.Control_animation1.Location = New System.Drawing.Point(480, 5)
        Me.Control_animation1.Name = "Control_animation1"
        Me.Control_animation1.Size = New System.Drawing.Size(155, 23)
        Me.Control_animation1.TabIndex = 29
        Me.Control_animation1.Text = " Animation controlée"
        Me.Control_animation1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Control_animation1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Control_animation1.UseVisualStyleBackColor = True
        Me.Control_animation1.Visible = False
        '
        'Button_mail9
        '
        Me.Button_mail9.Image = CType(resources.GetObject("Button_mail9.Image"), System.Drawing.Image)
        Me.Button_mail9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail9.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail9.Name = "Button_mail9"
        Me.Button_mail9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail9.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail9.TabIndex = 28
        Me.Button_mail9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail9.UseVisualStyleBackColor = True
        '
        'Button_mail8
        '
        Me.Button_mail8.Image = CType(resources.GetObject("Button_mail8.Image"), System.Drawing.Image)
        Me.Button_mail8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail8.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail8.Name = "Button_mail8"
        Me.Button_mail8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail8.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail8.TabIndex = 27
        Me.Button_mail8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail8.UseVisualStyleBackColor = True
        '
        'texteweb9
        '
        Me.texteweb9.AutoSize = True
        Me.texteweb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb9.Location = New System.Drawing.Point(704, 10)
        Me.texteweb9.Name = "texteweb9"
        Me.texteweb9.Size = New System.Drawing.Size(458, 13)
        Me.texteweb9.TabIndex = 19
        Me.texteweb9.Text = "> Animations d'impacts de foudre en Europe au cours des 15 dernières minutes."
        '
        'texteweb8
        '
        Me.texteweb8.AutoSize = True
        Me.texteweb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteweb8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.texteweb8.Location = New System.Drawing.Point(10, 10)
        Me.texteweb8.Name = "texteweb8"
        Me.texteweb8.Size = New System.Drawing.Size(471, 13)
        Me.texteweb8.TabIndex = 18
        Me.texteweb8.Text = "> Animations des impacts de foudre en France au cours des 15 dernières minutes."
        '
        'actualisation9
        '
        Me.actualisation9.Image = CType(resources.GetObject("actualisation9.Image"), System.Drawing.Image)
        Me.actualisation9.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation9.Name = "actualisation9"
        Me.actualisation9.Size = New System.Drawing.Size(24, 23)
        Me.actualisation9.TabIndex = 17
        Me.actualisation9.UseVisualStyleBackColor = True
        '
        'actualisation8
        '
        Me.actualisation8.Image = CType(resources.GetObject("actualisation8.Image"), System.Drawing.Image)
        Me.actualisation8.Location = New System.Drawing.Point(671, 5)
        Me.actualisation8.Name = "actualisation8"
        Me.actualisation8.Size = New System.Drawing.Size(24, 23)
        Me.actualisation8.TabIndex = 16
        Me.actualisation8.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl5.Controls.Add(Me.TabPage17)
        Me.TabControl5.Controls.Add(Me.TabPage18)
        Me.TabControl5.Location = New System.Drawing.Point(697, 34)
        Me.TabControl5.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(693, 390)
        Me.TabControl5.TabIndex = 74
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.WebBrowser9)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(685, 364)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Animation automatique"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'WebBrowser9
        '
        Me.WebBrowser9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser9.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser9.Name = "WebBrowser9"
        Me.WebBrowser9.ScriptErrorsSuppressed = True
        Me.WebBrowser9.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser9.TabIndex = 6
        Me.WebBrowser9.Url = New System.Uri("http://meteocentre.com/lightning/eur_zeus_anim.gif", System.UriKind.Absolute)
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.WebBrowser91)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(685, 364)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Animation controlée"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'WebBrowser91
        '
        Me.WebBrowser91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser91.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser91.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser91.Name = "WebBrowser91"
        Me.WebBrowser91.ScriptErrorsSuppressed = True
        Me.WebBrowser91.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser91.TabIndex = 7
        Me.WebBrowser91.Url = New System.Uri("http://meteocentre.com/animate.php?lang=fr&zero=1&satdir=/lightning/eur_anim/&satname=eur_" & _
                "zeus&satext=gif&num=48&src=48&title=", System.UriKind.Absolute)
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.ProgressBar11)
        Me.TabPage6.Controls.Add(Me.ProgressBar10)
        Me.TabPage6.Controls.Add(Me.TabControl6)
        Me.TabPage6.Controls.Add(Me.Control_fixe2)
        Me.TabPage6.Controls.Add(Me.Control_fixe1)
        Me.TabPage6.Controls.Add(Me.Button_mail11)
        Me.TabPage6.Controls.Add(Me.Button_mail10)
        Me.TabPage6.Controls.Add(Me.webtexte11)
        Me.TabPage6.Controls.Add(Me.webtexte10)
        Me.TabPage6.Controls.Add(Me.actualisation11)
        Me.TabPage6.Controls.Add(Me.actualisation10)
        Me.TabPage6.Controls.Add(Me.TabControl7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1042, 443)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Images satellites fixes FR/EU"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ProgressBar11
        '
        Me.ProgressBar11.Location = New System.Drawing.Point(707, 24)
        Me.ProgressBar11.Name = "ProgressBar11"
        Me.ProgressBar11.Size = New System.Drawing.Size(623, 10)
        Me.ProgressBar11.TabIndex = 36
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Location = New System.Drawing.Point(10, 24)
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(625, 10)
        Me.ProgressBar10.TabIndex = 76
        '
        'TabControl6
        '
        Me.TabControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl6.Controls.Add(Me.TabPage19)
        Me.TabControl6.Controls.Add(Me.TabPage20)
        Me.TabControl6.Controls.Add(Me.TabPage10)
        Me.TabControl6.Controls.Add(Me.TabPage11)
        Me.TabControl6.Location = New System.Drawing.Point(3, 34)
        Me.TabControl6.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(693, 390)
        Me.TabControl6.TabIndex = 74
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.WebBrowser10)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(685, 364)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Image visible"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'WebBrowser10
        '
        Me.WebBrowser10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser10.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser10.Name = "WebBrowser10"
        Me.WebBrowser10.ScriptErrorsSuppressed = True
        Me.WebBrowser10.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser10.TabIndex = 34
        Me.WebBrowser10.Url = New System.Uri("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=vis", System.UriKind.Absolute)
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.WebBrowser101)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(685, 364)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Image infrarouge"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'WebBrowser101
        '
        Me.WebBrowser101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser101.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser101.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser101.Name = "WebBrowser101"
        Me.WebBrowser101.ScriptErrorsSuppressed = True
        Me.WebBrowser101.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser101.TabIndex = 35
        Me.WebBrowser101.Url = New System.Uri("http://www.sat24.com/image.ashx?country=fr&type=last&time=&sat=ir", System.UriKind.Absolute)
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.zoom1)
        Me.TabPage10.Controls.Add(Me.WebBrowser102)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(685, 364)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Image visible NOAA - HD Large"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'zoom1
        '
        Me.zoom1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom1.Image = CType(resources.GetObject("zoom1.Image"), System.Drawing.Image)
        Me.zoom1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom1.Location = New System.Drawing.Point(13, 18)
        Me.zoom1.Name = "zoom1"
        Me.zoom1.Size = New System.Drawing.Size(25, 23)
        Me.zoom1.TabIndex = 37
        Me.zoom1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom1, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom1.UseVisualStyleBackColor = True
        '
        'WebBrowser102
        '
        Me.WebBrowser102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser102.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser102.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser102.Name = "WebBrowser102"
        Me.WebBrowser102.ScriptErrorsSuppressed = True
        Me.WebBrowser102.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser102.TabIndex = 36
        Me.WebBrowser102.Url = New System.Uri("http://www.dfd.dlr.de/ftp/put/wetterbilder/France/image1.jpg", System.UriKind.Absolute)
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.zoom2)
        Me.TabPage11.Controls.Add(Me.WebBrowser103)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(685, 364)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "Image RGB Eumetsat - HD Wide"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'zoom2
        '
        Me.zoom2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom2.Image = CType(resources.GetObject("zoom2.Image"), System.Drawing.Image)
        Me.zoom2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom2.Location = New System.Drawing.Point(13, 18)
        Me.zoom2.Name = "zoom2"
        Me.zoom2.Size = New System.Drawing.Size(25, 23)
        Me.zoom2.TabIndex = 38
        Me.zoom2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom2, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom2.UseVisualStyleBackColor = True
        '
        'WebBrowser103
        '
        Me.WebBrowser103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser103.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser103.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser103.Name = "WebBrowser103"
        Me.WebBrowser103.ScriptErrorsSuppressed = True
        Me.WebBrowser103.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser103.TabIndex = 36
        Me.WebBrowser103.Url = New System.Uri("http://oiswww.eumetsat.org/IPPS/html/latestImages/EUMETSAT_MSG_RGB-12-12-9i-segment6.jpg", System.UriKind.Absolute)
        '
        'Control_fixe2
        '
        Me.Control_fixe2.Location = New System.Drawing.Point(1198, 5)
        Me.Control_fixe2.Name = "Control_fixe2"
        Me.Control_fixe2.Size = New System.Drawing.Size(132, 23)
        Me.Control_fixe2.TabIndex = 43
        Me.Control_fixe2.Text = "Image infrarouge"
        Me.Control_fixe2.UseVisualStyleBackColor = True
        Me.Control_fixe2.Visible = False
        '
        'Control_fixe1
        '
        Me.Control_fixe1.Location = New System.Drawing.Point(503, 5)
        Me.Control_fixe1.Name = "Control_fixe1"
        Me.Control_fixe1.Size = New System.Drawing.Size(132, 23)
        Me.Control_fixe1.TabIndex = 42
        Me.Control_fixe1.Text = "Image infrarouge"
        Me.Control_fixe1.UseVisualStyleBackColor = True
        Me.Control_fixe1.Visible = False
        '
        'Button_mail11
        '
        Me.Button_mail11.Image = CType(resources.GetObject("Button_mail11.Image"), System.Drawing.Image)
        Me.Button_mail11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail11.Location = New System.Drawing.Point(1336, 5)
        Me.Button_mail11.Name = "Button_mail11"
        Me.Button_mail11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail11.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail11.TabIndex = 40
        Me.Button_mail11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail11.UseVisualStyleBackColor = True
        '
        'Button_mail10
        '
        Me.Button_mail10.Image = CType(resources.GetObject("Button_mail10.Image"), System.Drawing.Image)
        Me.Button_mail10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_mail10.Location = New System.Drawing.Point(641, 5)
        Me.Button_mail10.Name = "Button_mail10"
        Me.Button_mail10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_mail10.Size = New System.Drawing.Size(24, 23)
        Me.Button_mail10.TabIndex = 39
        Me.Button_mail10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_mail10.UseVisualStyleBackColor = True
        '
        'webtexte11
        '
        Me.webtexte11.AutoSize = True
        Me.webtexte11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte11.Location = New System.Drawing.Point(704, 10)
        Me.webtexte11.Name = "webtexte11"
        Me.webtexte11.Size = New System.Drawing.Size(412, 13)
        Me.webtexte11.TabIndex = 38
        Me.webtexte11.Text = "> Images satellites fixes de l'Europe au cours des 30 dernières minutes."
        '
        'webtexte10
        '
        Me.webtexte10.AutoSize = True
        Me.webtexte10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.webtexte10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.webtexte10.Location = New System.Drawing.Point(10, 10)
        Me.webtexte10.Name = "webtexte10"
        Me.webtexte10.Size = New System.Drawing.Size(419, 13)
        Me.webtexte10.TabIndex = 37
        Me.webtexte10.Text = "> Images satellites fixes de la France au cours des 30 dernières minutes."
        '
        'actualisation11
        '
        Me.actualisation11.Image = CType(resources.GetObject("actualisation11.Image"), System.Drawing.Image)
        Me.actualisation11.Location = New System.Drawing.Point(1366, 5)
        Me.actualisation11.Name = "actualisation11"
        Me.actualisation11.Size = New System.Drawing.Size(24, 23)
        Me.actualisation11.TabIndex = 34
        Me.actualisation11.UseVisualStyleBackColor = True
        '
        'actualisation10
        '
        Me.actualisation10.Image = CType(resources.GetObject("actualisation10.Image"), System.Drawing.Image)
        Me.actualisation10.Location = New System.Drawing.Point(671, 5)
        Me.actualisation10.Name = "actualisation10"
        Me.actualisation10.Size = New System.Drawing.Size(24, 23)
        Me.actualisation10.TabIndex = 32
        Me.actualisation10.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl7.Controls.Add(Me.TabPage21)
        Me.TabControl7.Controls.Add(Me.TabPage22)
        Me.TabControl7.Controls.Add(Me.TabPage31)
        Me.TabControl7.Controls.Add(Me.TabPage34)
        Me.TabControl7.Controls.Add(Me.TabPage51)
        Me.TabControl7.Controls.Add(Me.TabPage52)
        Me.TabControl7.Controls.Add(Me.TabPage53)
        Me.TabControl7.Controls.Add(Me.TabPage55)
        Me.TabControl7.Location = New System.Drawing.Point(697, 34)
        Me.TabControl7.MinimumSize = New System.Drawing.Size(0, 390)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(693, 390)
        Me.TabControl7.TabIndex = 75
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.WebBrowser11)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(685, 364)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Image visible"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'WebBrowser11
        '
        Me.WebBrowser11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser11.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser11.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser11.Name = "WebBrowser11"
        Me.WebBrowser11.ScriptErrorsSuppressed = True
        Me.WebBrowser11.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser11.TabIndex = 32
        Me.WebBrowser11.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=vis", System.UriKind.Absolute)
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.WebBrowser111)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(685, 364)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "Image infrarouge"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'WebBrowser111
        '
        Me.WebBrowser111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser111.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser111.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser111.Name = "WebBrowser111"
        Me.WebBrowser111.ScriptErrorsSuppressed = True
        Me.WebBrowser111.Size = New System.Drawing.Size(679, 358)
        Me.WebBrowser111.TabIndex = 35
        Me.WebBrowser111.Url = New System.Uri("http://www.sat24.com/image.ashx?country=eu&type=last&time=&sat=ir", System.UriKind.Absolute)
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.zoom3)
        Me.TabPage31.Controls.Add(Me.WebBrowser112)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(685, 364)
        Me.TabPage31.TabIndex = 2
        Me.TabPage31.Text = "Image infrarouge - HD Wide"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'zoom3
        '
        Me.zoom3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.zoom3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.zoom3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.PowderBlue
        Me.zoom3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom3.Image = CType(resources.GetObject("zoom3.Image"), System.Drawing.Image)
        Me.zoom3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom3.Location = New System.Drawing.Point(13, 18)
        Me.zoom3.Name = "zoom3"
        Me.zoom3.Size = New System.Drawing.Size(25, 23)
        Me.zoom3.TabIndex = 39
        Me.zoom3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Click_texte.SetToolTip(Me.zoom3, "Permet d'agrandir la carte dans une autre fenêtre.")
        Me.zoom3.UseVisualStyleBackColor = True
        '
        'WebBrowser112
        '
        Me.WebBrowser112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser112.Location = New System.Drawing.Point(3, 3)
    End Sub
End Class
