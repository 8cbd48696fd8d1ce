<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updateform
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherLesMisesÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporterUnBugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeCeLogicielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisiterNotreSiteWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherDesMisesÀJourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporterUnBugToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeZENRETIXUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitezNotreSiteInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.logo_maj = New System.Windows.Forms.PictureBox()
        Me.Titre_maj = New System.Windows.Forms.Label()
        Me.Infos_maj = New System.Windows.Forms.Label()
        Me.mise_a_jour = New System.Windows.Forms.GroupBox()
        Me.logo_resultat = New System.Windows.Forms.PictureBox()
        Me.Résultat = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Logo_type_maj = New System.Windows.Forms.PictureBox()
        Me.Résultat_type_maj = New System.Windows.Forms.Label()
        Me.Liste_maj = New System.Windows.Forms.Label()
        Me.Bann_avanttelechargement = New System.Windows.Forms.PictureBox()
        Me.Bann_telechargement = New System.Windows.Forms.PictureBox()
        Me.mode_emploi = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.step1 = New System.Windows.Forms.Label()
        Me.enregistrer = New System.Windows.Forms.TextBox()
        Me.Téléchargement = New System.Windows.Forms.Button()
        Me.progression_téléchargement = New System.Windows.Forms.ProgressBar()
        Me.logo_historique = New System.Windows.Forms.PictureBox()
        Me.historique = New System.Windows.Forms.Label()
        Me.infos_derniere_recherche = New System.Windows.Forms.Label()
        Me.check = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.resultat_verification_maj = New System.Windows.Forms.Label()
        Me.resultat_maj = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Recherche = New System.Windows.Forms.Timer(Me.components)
        Me.Téléchargement_en_cours = New System.Windows.Forms.Timer(Me.components)
        Me.Minimizebox_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Recherche_maj_avertissement = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_maj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mise_a_jour.SuspendLayout()
        CType(Me.logo_resultat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logo_type_maj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bann_avanttelechargement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bann_telechargement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_historique, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.FichierToolStripMenuItem1, Me.OutilsToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(560, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechercherLesMisesÀJourToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        Me.FichierToolStripMenuItem.Visible = False
        '
        'RechercherLesMisesÀJourToolStripMenuItem
        '
        Me.RechercherLesMisesÀJourToolStripMenuItem.Name = "RechercherLesMisesÀJourToolStripMenuItem"
        Me.RechercherLesMisesÀJourToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RechercherLesMisesÀJourToolStripMenuItem.Text = "Rechercher les mises à jour"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReporterUnBugToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripMenuItem1.Text = "Outils"
        Me.ToolStripMenuItem1.Visible = False
        '
        'ReporterUnBugToolStripMenuItem
        '
        Me.ReporterUnBugToolStripMenuItem.Name = "ReporterUnBugToolStripMenuItem"
        Me.ReporterUnBugToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReporterUnBugToolStripMenuItem.Text = "Reporter un bug..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem, Me.ToolStripSeparator1, Me.ÀProposDeCeLogicielToolStripMenuItem, Me.ToolStripSeparator2, Me.VisiterNotreSiteWebToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        Me.ToolStripMenuItem2.Visible = False
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AideToolStripMenuItem.Text = "Aide et support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'ÀProposDeCeLogicielToolStripMenuItem
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem.Name = "ÀProposDeCeLogicielToolStripMenuItem"
        Me.ÀProposDeCeLogicielToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ÀProposDeCeLogicielToolStripMenuItem.Text = "À propos de ce logiciel..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(197, 6)
        '
        'VisiterNotreSiteWebToolStripMenuItem
        '
        Me.VisiterNotreSiteWebToolStripMenuItem.Name = "VisiterNotreSiteWebToolStripMenuItem"
        Me.VisiterNotreSiteWebToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.VisiterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RechercherDesMisesÀJourToolStripMenuItem, Me.ToolStripSeparator3, Me.QuitterToolStripMenuItem1})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem1.Text = "Fichier"
        '
        'RechercherDesMisesÀJourToolStripMenuItem
        '
        Me.RechercherDesMisesÀJourToolStripMenuItem.Name = "RechercherDesMisesÀJourToolStripMenuItem"
        Me.RechercherDesMisesÀJourToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.RechercherDesMisesÀJourToolStripMenuItem.Text = "Rechercher des mises à jour"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(247, 6)
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.QuitterToolStripMenuItem1.Text = "Quitter"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReporterUnBugToolStripMenuItem1})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "Outils"
        '
        'ReporterUnBugToolStripMenuItem1
        '
        Me.ReporterUnBugToolStripMenuItem1.Name = "ReporterUnBugToolStripMenuItem1"
        Me.ReporterUnBugToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ReporterUnBugToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ReporterUnBugToolStripMenuItem1.Text = "Reporter un bug..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem1, Me.ToolStripSeparator4, Me.ÀProposDeZENRETIXUpdateToolStripMenuItem, Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem, Me.VisitezNotreSiteInternetToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem3.Text = "?"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(380, 22)
        Me.AideToolStripMenuItem1.Text = "Aide et support"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(377, 6)
        '
        'ÀProposDeZENRETIXUpdateToolStripMenuItem
        '
        Me.ÀProposDeZENRETIXUpdateToolStripMenuItem.Name = "ÀProposDeZENRETIXUpdateToolStripMenuItem"
        Me.ÀProposDeZENRETIXUpdateToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.ÀProposDeZENRETIXUpdateToolStripMenuItem.Text = "À propos de ZENRETIX Update..."
        '
        'EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem
        '
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Name = "EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem"
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem.Text = "Envoyer un commentaire à propos de ZENRETIX Update"
        '
        'VisitezNotreSiteInternetToolStripMenuItem
        '
        Me.VisitezNotreSiteInternetToolStripMenuItem.Name = "VisitezNotreSiteInternetToolStripMenuItem"
        Me.VisitezNotreSiteInternetToolStripMenuItem.Size = New System.Drawing.Size(380, 22)
        Me.VisitezNotreSiteInternetToolStripMenuItem.Text = "Visitez notre site internet"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.RalviLio.My.Resources.Resources.Bann1_2
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(560, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'logo_maj
        '
        Me.logo_maj.Image = Global.RalviLio.My.Resources.Resources.Recherche
        Me.logo_maj.Location = New System.Drawing.Point(12, 84)
        Me.logo_maj.Name = "logo_maj"
        Me.logo_maj.Size = New System.Drawing.Size(48, 48)
        Me.logo_maj.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.logo_maj.TabIndex = 2
        Me.logo_maj.TabStop = False
        '
        'Titre_maj
        '
        Me.Titre_maj.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titre_maj.Location = New System.Drawing.Point(70, 84)
        Me.Titre_maj.Name = "Titre_maj"
        Me.Titre_maj.Size = New System.Drawing.Size(478, 20)
        Me.Titre_maj.TabIndex = 3
        Me.Titre_maj.Text = "Rechercher des mises à jour"
        '
        'Infos_maj
        '
        Me.Infos_maj.Location = New System.Drawing.Point(70, 106)
        Me.Infos_maj.Name = "Infos_maj"
        Me.Infos_maj.Size = New System.Drawing.Size(478, 40)
        Me.Infos_maj.TabIndex = 4
        Me.Infos_maj.Text = "ZENRETIX Update recherche les mises à jour de ZENRETIX Surveillance météorologique" & _
            " sur le serveur de Studio Nordvent. Cliquez sur « Rechercher des mises à jour »."
        '
        'mise_a_jour
        '
        Me.mise_a_jour.Controls.Add(Me.logo_resultat)
        Me.mise_a_jour.Controls.Add(Me.Résultat)
        Me.mise_a_jour.Controls.Add(Me.ProgressBar2)
        Me.mise_a_jour.Controls.Add(Me.Logo_type_maj)
        Me.mise_a_jour.Controls.Add(Me.Résultat_type_maj)
        Me.mise_a_jour.Controls.Add(Me.Liste_maj)
        Me.mise_a_jour.Controls.Add(Me.Bann_avanttelechargement)
        Me.mise_a_jour.Controls.Add(Me.Bann_telechargement)
        Me.mise_a_jour.Controls.Add(Me.mode_emploi)
        Me.mise_a_jour.Controls.Add(Me.Label3)
        Me.mise_a_jour.Controls.Add(Me.PictureBox2)
        Me.mise_a_jour.Controls.Add(Me.step1)
        Me.mise_a_jour.Controls.Add(Me.enregistrer)
        Me.mise_a_jour.Controls.Add(Me.Téléchargement)
        Me.mise_a_jour.Controls.Add(Me.progression_téléchargement)
        Me.mise_a_jour.Location = New System.Drawing.Point(12, 152)
        Me.mise_a_jour.Name = "mise_a_jour"
        Me.mise_a_jour.Size = New System.Drawing.Size(536, 208)
        Me.mise_a_jour.TabIndex = 5
        Me.mise_a_jour.TabStop = False
        Me.mise_a_jour.Text = "Mise à jour"
        '
        'logo_resultat
        '
        Me.logo_resultat.Location = New System.Drawing.Point(12, 22)
        Me.logo_resultat.Name = "logo_resultat"
        Me.logo_resultat.Size = New System.Drawing.Size(16, 16)
        Me.logo_resultat.TabIndex = 0
        Me.logo_resultat.TabStop = False
        '
        'Résultat
        '
        Me.Résultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Résultat.Location = New System.Drawing.Point(34, 22)
        Me.Résultat.Name = "Résultat"
        Me.Résultat.Size = New System.Drawing.Size(300, 16)
        Me.Résultat.TabIndex = 1
        Me.Résultat.Text = "Aucune recherche effectuée."
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(340, 22)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(184, 14)
        Me.ProgressBar2.Step = 20
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 2
        '
        'Logo_type_maj
        '
        Me.Logo_type_maj.Location = New System.Drawing.Point(12, 44)
        Me.Logo_type_maj.Name = "Logo_type_maj"
        Me.Logo_type_maj.Size = New System.Drawing.Size(16, 16)
        Me.Logo_type_maj.TabIndex = 3
        Me.Logo_type_maj.TabStop = False
        '
        'Résultat_type_maj
        '
        Me.Résultat_type_maj.Location = New System.Drawing.Point(34, 44)
        Me.Résultat_type_maj.Name = "Résultat_type_maj"
        Me.Résultat_type_maj.Size = New System.Drawing.Size(490, 16)
        Me.Résultat_type_maj.TabIndex = 4
        '
        'Liste_maj
        '
        Me.Liste_maj.Location = New System.Drawing.Point(34, 64)
        Me.Liste_maj.Name = "Liste_maj"
        Me.Liste_maj.Size = New System.Drawing.Size(490, 16)
        Me.Liste_maj.TabIndex = 5
        '
        'Bann_avanttelechargement
        '
        Me.Bann_avanttelechargement.Image = Global.RalviLio.My.Resources.Resources.verification
        Me.Bann_avanttelechargement.Location = New System.Drawing.Point(12, 88)
        Me.Bann_avanttelechargement.Name = "Bann_avanttelechargement"
        Me.Bann_avanttelechargement.Size = New System.Drawing.Size(16, 16)
        Me.Bann_avanttelechargement.TabIndex = 6
        Me.Bann_avanttelechargement.TabStop = False
        '
        'Bann_telechargement
        '
        Me.Bann_telechargement.Image = Global.RalviLio.My.Resources.Resources.maj_encours
        Me.Bann_telechargement.Location = New System.Drawing.Point(12, 88)
        Me.Bann_telechargement.Name = "Bann_telechargement"
        Me.Bann_telechargement.Size = New System.Drawing.Size(16, 16)
        Me.Bann_telechargement.TabIndex = 7
        Me.Bann_telechargement.TabStop = False
        Me.Bann_telechargement.Visible = False
        '
        'mode_emploi
        '
        Me.mode_emploi.Location = New System.Drawing.Point(34, 88)
        Me.mode_emploi.Name = "mode_emploi"
        Me.mode_emploi.Size = New System.Drawing.Size(490, 30)
        Me.mode_emploi.TabIndex = 8
        Me.mode_emploi.Text = "Lorsqu'une mise à jour est disponible, choisissez où l'enregistrer puis cliquez s" & _
            "ur « Télécharger »."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(34, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(490, 30)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Le téléchargement n'a pas encore commencé"
        Me.Label3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.RalviLio.My.Resources.Resources.dossier_non_spécifié
        Me.PictureBox2.Location = New System.Drawing.Point(12, 128)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'step1
        '
        Me.step1.AutoSize = True
        Me.step1.Location = New System.Drawing.Point(34, 130)
        Me.step1.Name = "step1"
        Me.step1.Size = New System.Drawing.Size(100, 13)
        Me.step1.TabIndex = 11
        Me.step1.Text = "Enregistrer sous:"
        '
        'enregistrer
        '
        Me.enregistrer.Location = New System.Drawing.Point(130, 127)
        Me.enregistrer.Name = "enregistrer"
        Me.enregistrer.Size = New System.Drawing.Size(280, 20)
        Me.enregistrer.TabIndex = 12
        '
        'Téléchargement
        '
        Me.Téléchargement.Enabled = False
        Me.Téléchargement.Location = New System.Drawing.Point(416, 125)
        Me.Téléchargement.Name = "Téléchargement"
        Me.Téléchargement.Size = New System.Drawing.Size(108, 23)
        Me.Téléchargement.TabIndex = 13
        Me.Téléchargement.Text = "Télécharger"
        Me.ToolTip1.SetToolTip(Me.Téléchargement, "Télécharge la mise à jour à l'emplacement choisi.")
        Me.Téléchargement.UseVisualStyleBackColor = True
        '
        'progression_téléchargement
        '
        Me.progression_téléchargement.Location = New System.Drawing.Point(12, 164)
        Me.progression_téléchargement.Name = "progression_téléchargement"
        Me.progression_téléchargement.Size = New System.Drawing.Size(512, 23)
        Me.progression_téléchargement.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.progression_téléchargement.TabIndex = 14
        '
        'logo_historique
        '
        Me.logo_historique.Image = Global.RalviLio.My.Resources.Resources.effectuée
        Me.logo_historique.Location = New System.Drawing.Point(12, 370)
        Me.logo_historique.Name = "logo_historique"
        Me.logo_historique.Size = New System.Drawing.Size(16, 16)
        Me.logo_historique.TabIndex = 6
        Me.logo_historique.TabStop = False
        '
        'historique
        '
        Me.historique.AutoSize = True
        Me.historique.Location = New System.Drawing.Point(34, 372)
        Me.historique.Name = "historique"
        Me.historique.Size = New System.Drawing.Size(180, 13)
        Me.historique.TabIndex = 7
        Me.historique.Text = "Dernière recherche de mises à jour:"
        '
        'infos_derniere_recherche
        '
        Me.infos_derniere_recherche.AutoSize = True
        Me.infos_derniere_recherche.Location = New System.Drawing.Point(220, 372)
        Me.infos_derniere_recherche.Name = "infos_derniere_recherche"
        Me.infos_derniere_recherche.Size = New System.Drawing.Size(140, 13)
        Me.infos_derniere_recherche.TabIndex = 8
        Me.infos_derniere_recherche.Text = "Aucune recherche effectuée."
        '
        'check
        '
        Me.check.Location = New System.Drawing.Point(12, 400)
        Me.check.Name = "check"
        Me.check.Size = New System.Drawing.Size(200, 23)
        Me.check.TabIndex = 9
        Me.check.Text = "Rechercher des mises à jour"
        Me.Recherche_maj_avertissement.SetToolTip(Me.check, "Une connexion internet est nécessaire pour rechercher des mises à jour.")
        Me.check.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(460, 397)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(88, 29)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel_Button.Location = New System.Drawing.Point(3, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(82, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "Annuler"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(76, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Annuler"
        '
        'resultat_verification_maj
        '
        Me.resultat_verification_maj.AutoSize = True
        Me.resultat_verification_maj.Location = New System.Drawing.Point(300, 400)
        Me.resultat_verification_maj.Name = "resultat_verification_maj"
        Me.resultat_verification_maj.Size = New System.Drawing.Size(0, 13)
        Me.resultat_verification_maj.TabIndex = 11
        Me.resultat_verification_maj.Visible = False
        '
        'resultat_maj
        '
        Me.resultat_maj.AutoSize = True
        Me.resultat_maj.Location = New System.Drawing.Point(300, 414)
        Me.resultat_maj.Name = "resultat_maj"
        Me.resultat_maj.Size = New System.Drawing.Size(0, 13)
        Me.resultat_maj.TabIndex = 12
        Me.resultat_maj.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "mise_a_jour.exe"
        Me.SaveFileDialog1.Filter = "Fichiers exécutables|*.exe"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Recherche
        '
        Me.Recherche.Interval = 400
        '
        'Téléchargement_en_cours
        '
        Me.Téléchargement_en_cours.Interval = 500
        '
        'Minimizebox_timer
        '
        Me.Minimizebox_timer.Interval = 3000
        '
        'Updateform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(560, 438)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.logo_maj)
        Me.Controls.Add(Me.Titre_maj)
        Me.Controls.Add(Me.Infos_maj)
        Me.Controls.Add(Me.mise_a_jour)
        Me.Controls.Add(Me.logo_historique)
        Me.Controls.Add(Me.historique)
        Me.Controls.Add(Me.infos_derniere_recherche)
        Me.Controls.Add(Me.check)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.resultat_verification_maj)
        Me.Controls.Add(Me.resultat_maj)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Updateform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX Update"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_maj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mise_a_jour.ResumeLayout(False)
        Me.mise_a_jour.PerformLayout()
        CType(Me.logo_resultat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logo_type_maj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bann_avanttelechargement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bann_telechargement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_historique, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents step1 As System.Windows.Forms.Label
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents enregistrer As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Recherche As System.Windows.Forms.Timer
    Friend WithEvents Recherche_maj_avertissement As System.Windows.Forms.ToolTip
    Friend WithEvents resultat_verification_maj As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherLesMisesÀJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReporterUnBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VisiterNotreSiteWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents resultat_maj As System.Windows.Forms.Label
    Friend WithEvents Infos_maj As System.Windows.Forms.Label
    Friend WithEvents progression_téléchargement As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Téléchargement As System.Windows.Forms.Button
    Friend WithEvents Titre_maj As System.Windows.Forms.Label
    Friend WithEvents logo_resultat As System.Windows.Forms.PictureBox
    Friend WithEvents Résultat As System.Windows.Forms.Label
    Friend WithEvents logo_maj As System.Windows.Forms.PictureBox
    Friend WithEvents infos_derniere_recherche As System.Windows.Forms.Label
    Friend WithEvents historique As System.Windows.Forms.Label
    Friend WithEvents Bann_avanttelechargement As System.Windows.Forms.PictureBox
    Friend WithEvents check As System.Windows.Forms.Button
    Friend WithEvents logo_historique As System.Windows.Forms.PictureBox
    Friend WithEvents Bann_telechargement As System.Windows.Forms.PictureBox
    Friend WithEvents mode_emploi As System.Windows.Forms.Label
    Friend WithEvents mise_a_jour As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Minimizebox_timer As System.Windows.Forms.Timer
    Friend WithEvents FichierToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherDesMisesÀJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀProposDeZENRETIXUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitezNotreSiteInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Téléchargement_en_cours As System.Windows.Forms.Timer
    Friend WithEvents Liste_maj As System.Windows.Forms.Label
    Friend WithEvents Logo_type_maj As System.Windows.Forms.PictureBox
    Friend WithEvents Résultat_type_maj As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents EnvoyerUnCommentaireÀProposDeZENRETIXUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
