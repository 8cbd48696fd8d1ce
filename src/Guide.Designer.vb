<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Guide
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Guide))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporterUnBugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitezNotreSiteInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Image_Problemeinternet = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_Problemeinternet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OutilsToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(939, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReporterUnBugToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "Outils"
        '
        'ReporterUnBugToolStripMenuItem
        '
        Me.ReporterUnBugToolStripMenuItem.Image = CType(resources.GetObject("ReporterUnBugToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReporterUnBugToolStripMenuItem.Name = "ReporterUnBugToolStripMenuItem"
        Me.ReporterUnBugToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ReporterUnBugToolStripMenuItem.Text = "Reporter un bug..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem, Me.ToolStripSeparator1, Me.ÀProposDeToolStripMenuItem, Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem, Me.VisitezNotreSiteInternetToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Image = CType(resources.GetObject("AideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(442, 22)
        Me.AideToolStripMenuItem.Text = "Aide et support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(439, 6)
        '
        'ÀProposDeToolStripMenuItem
        '
        Me.ÀProposDeToolStripMenuItem.Image = CType(resources.GetObject("ÀProposDeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÀProposDeToolStripMenuItem.Name = "ÀProposDeToolStripMenuItem"
        Me.ÀProposDeToolStripMenuItem.Size = New System.Drawing.Size(442, 22)
        Me.ÀProposDeToolStripMenuItem.Text = "À propos de..."
        '
        'EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem
        '
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Image = CType(resources.GetObject("EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Name = "EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem"
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Size = New System.Drawing.Size(442, 22)
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Text = "Envoyer un commentaire à propos du guide conséquences et conseils"
        '
        'VisitezNotreSiteInternetToolStripMenuItem
        '
        Me.VisitezNotreSiteInternetToolStripMenuItem.Name = "VisitezNotreSiteInternetToolStripMenuItem"
        Me.VisitezNotreSiteInternetToolStripMenuItem.Size = New System.Drawing.Size(442, 22)
        Me.VisitezNotreSiteInternetToolStripMenuItem.Text = "Visitez notre site web"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(939, 124)
        Me.PictureBox1.TabIndex = 69
        Me.PictureBox1.TabStop = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 147)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(939, 414)
        Me.WebBrowser1.TabIndex = 70
        Me.WebBrowser1.Url = New System.Uri("http://www.weatherguide.example/commons_allversions/guide_meteo/home.html", System.UriKind.Absolute)
        '
        'Image_Problemeinternet
        '
        Me.Image_Problemeinternet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image_Problemeinternet.Image = CType(resources.GetObject("Image_Problemeinternet.Image"), System.Drawing.Image)
        Me.Image_Problemeinternet.Location = New System.Drawing.Point(0, 147)
        Me.Image_Problemeinternet.Name = "Image_Problemeinternet"
        Me.Image_Problemeinternet.Size = New System.Drawing.Size(1015, 479)
        Me.Image_Problemeinternet.TabIndex = 71
        Me.Image_Problemeinternet.TabStop = False
        Me.Image_Problemeinternet.Visible = False
        '
        'Guide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(939, 562)
        Me.Controls.Add(Me.Image_Problemeinternet)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Guide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guide conséquences et conseils"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_Problemeinternet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀProposDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitezNotreSiteInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Image_Problemeinternet As System.Windows.Forms.PictureBox
End Class
