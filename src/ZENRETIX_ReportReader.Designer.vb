Partial Class ZENRETIX_ReportReader
    Inherits System.Windows.Forms.Form

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NouveauToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OuvrirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EnregistrerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImprimerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouperToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopierToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CollerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerSousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsérerDateEtHeureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffichageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FichierToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffichageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OuvrirToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents EnregistrerToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CouperToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopierToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CollerToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NouveauToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerSousToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsérerDateEtHeureToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CouperToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopierToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton24 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton25 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton26 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton27 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton28 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton29 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton30 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton31 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton32 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton33 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton34 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton35 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton36 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton37 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HeureClassiqueUTCformatHhmmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeurePréciseUTCformatHhmmssToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_prévisu As System.Windows.Forms.PictureBox
    Friend WithEvents Label_erreur_image As System.Windows.Forms.Label
    Friend WithEvents Label_start As System.Windows.Forms.Label
    Friend WithEvents TabPage_météo As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_chasse As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_image As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_relevé As System.Windows.Forms.TabPage

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerSousToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExporterEnFormatMicrosoftWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnvoyerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisMessagerieParDéfautToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.DepuisOfficeOutlookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepuisWindowsLiveMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerLeRapportÉcritToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuAvantImpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RétablirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsérerDateEtHeureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsérerLheureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeureClassiqueLocaleformatHhmmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeurePréciseformatHhmmssToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.HeureClassiqueUTCformatHhmmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeurePréciseUTCformatHhmmssToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffichageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoliceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsAvancéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposDeCeLogicielToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisiterNotreSiteWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerSousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsérerDateEtHeureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffichageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporterUnBugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÀProposDeCeLogicielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NouveauToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.OuvrirToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.EnregistrerToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CopierToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CollerToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton37 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton36 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton41 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton43 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.NouveauToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OuvrirToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ImprimerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopierToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CollerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage_météo = New System.Windows.Forms.TabPage()
        Me.Label_start = New System.Windows.Forms.Label()
        Me.nom_document = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_image = New System.Windows.Forms.TabPage()
        Me.Label_erreur_image = New System.Windows.Forms.Label()
        Me.PictureBox_prévisu = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage_relevé = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxPrint1 = New RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.TabPage_chasse = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox_chasse = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxPrint2 = New RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.RichTextBoxPrintCtrl2 = New RalviLio.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Sauvegarde_automatique = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage_météo.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_image.SuspendLayout()
        Me.TabPage_relevé.SuspendLayout()
        Me.TabPage_chasse.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_prévisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.EditionToolStripMenuItem1, Me.AffichageToolStripMenuItem1, Me.OutilsToolStripMenuItem, Me.ToolStripMenuItem2, Me.FichierToolStripMenuItem, Me.EditionToolStripMenuItem, Me.AffichageToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem1, Me.OuvrirToolStripMenuItem1, Me.ToolStripSeparator9, Me.EnregistrerToolStripMenuItem, Me.EnregistrerSousToolStripMenuItem1, Me.ToolStripSeparator15, Me.ExporterEnFormatMicrosoftWordToolStripMenuItem, Me.ToolStripSeparator19, Me.EnvoyerToolStripMenuItem, Me.ToolStripSeparator10, Me.ImprimerLeRapportÉcritToolStripMenuItem, Me.AperçuAvantImpressionToolStripMenuItem, Me.ToolStripSeparator12, Me.QuitterToolStripMenuItem1})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem1
        '
        Me.NouveauToolStripMenuItem1.Name = "NouveauToolStripMenuItem1"
        Me.NouveauToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem1.Text = "&Nouveau"
        Me.NouveauToolStripMenuItem1.Visible = False
        '
        'OuvrirToolStripMenuItem1
        '
        Me.OuvrirToolStripMenuItem1.Name = "OuvrirToolStripMenuItem1"
        Me.OuvrirToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OuvrirToolStripMenuItem1.Text = "&Ouvrir..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer le rapport météo"
        '
        'EnregistrerSousToolStripMenuItem1
        '
        Me.EnregistrerSousToolStripMenuItem1.Name = "EnregistrerSousToolStripMenuItem1"
        Me.EnregistrerSousToolStripMenuItem1.Text = "Enregistrer &sous..."
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        'ExporterEnFormatMicrosoftWordToolStripMenuItem
        '
        Me.ExporterEnFormatMicrosoftWordToolStripMenuItem.Name = "ExporterEnFormatMicrosoftWordToolStripMenuItem"
        Me.ExporterEnFormatMicrosoftWordToolStripMenuItem.Text = "Exporter en format Microsoft Word (*.rtf, *.doc)..."
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'EnvoyerToolStripMenuItem
        '
        Me.EnvoyerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepuisMessagerieParDéfautToolStripMenuItem, Me.ToolStripSeparator11, Me.DepuisOfficeOutlookToolStripMenuItem, Me.DepuisWindowsLiveMailToolStripMenuItem})
        Me.EnvoyerToolStripMenuItem.Name = "EnvoyerToolStripMenuItem"
        Me.EnvoyerToolStripMenuItem.Text = "En&voyer par e-mail"
        '
        'DepuisMessagerieParDéfautToolStripMenuItem
        '
        Me.DepuisMessagerieParDéfautToolStripMenuItem.Name = "DepuisMessagerieParDéfautToolStripMenuItem"
        Me.DepuisMessagerieParDéfautToolStripMenuItem.Text = "Depuis la messagerie par défaut"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'DepuisOfficeOutlookToolStripMenuItem
        '
        Me.DepuisOfficeOutlookToolStripMenuItem.Name = "DepuisOfficeOutlookToolStripMenuItem"
        Me.DepuisOfficeOutlookToolStripMenuItem.Text = "Depuis Office Outlook"
        '
        'DepuisWindowsLiveMailToolStripMenuItem
        '
        Me.DepuisWindowsLiveMailToolStripMenuItem.Name = "DepuisWindowsLiveMailToolStripMenuItem"
        Me.DepuisWindowsLiveMailToolStripMenuItem.Text = "Depuis Windows Live Mail"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ImprimerLeRapportÉcritToolStripMenuItem
        '
        Me.ImprimerLeRapportÉcritToolStripMenuItem.Name = "ImprimerLeRapportÉcritToolStripMenuItem"
        Me.ImprimerLeRapportÉcritToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerLeRapportÉcritToolStripMenuItem.Text = "&Imprimer le rapport écrit..."
        '
        'AperçuAvantImpressionToolStripMenuItem
        '
        Me.AperçuAvantImpressionToolStripMenuItem.Name = "AperçuAvantImpressionToolStripMenuItem"
        Me.AperçuAvantImpressionToolStripMenuItem.Text = "&Aperçu avant impression"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'QuitterToolStripMenuItem1
        '
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.Text = "&Quitter"
        '
        'EditionToolStripMenuItem1
        '
        Me.EditionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnnulerToolStripMenuItem, Me.RétablirToolStripMenuItem, Me.ToolStripSeparator17, Me.CouperToolStripMenuItem1, Me.CopierToolStripMenuItem1, Me.CollerToolStripMenuItem, Me.SupprimerToolStripMenuItem1, Me.ToolStripSeparator18, Me.InsérerDateEtHeureToolStripMenuItem1, Me.InsérerLheureToolStripMenuItem})
        Me.EditionToolStripMenuItem1.Name = "EditionToolStripMenuItem1"
        Me.EditionToolStripMenuItem1.Text = "&Edition"
        '
        'AnnulerToolStripMenuItem
        '
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.AnnulerToolStripMenuItem.Text = "&Annuler"
        '
        'RétablirToolStripMenuItem
        '
        Me.RétablirToolStripMenuItem.Name = "RétablirToolStripMenuItem"
        Me.RétablirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RétablirToolStripMenuItem.Text = "&Rétablir"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'CouperToolStripMenuItem1
        '
        Me.CouperToolStripMenuItem1.Name = "CouperToolStripMenuItem1"
        Me.CouperToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CouperToolStripMenuItem1.Text = "Co&uper"
        '
        'CopierToolStripMenuItem1
        '
        Me.CopierToolStripMenuItem1.Name = "CopierToolStripMenuItem1"
        Me.CopierToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopierToolStripMenuItem1.Text = "&Copier"
        '
        'CollerToolStripMenuItem
        '
        Me.CollerToolStripMenuItem.Name = "CollerToolStripMenuItem"
        Me.CollerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CollerToolStripMenuItem.Text = "C&oller"
        '
        'SupprimerToolStripMenuItem1
        '
        Me.SupprimerToolStripMenuItem1.Name = "SupprimerToolStripMenuItem1"
        Me.SupprimerToolStripMenuItem1.Text = "&Supprimer"
        Me.SupprimerToolStripMenuItem1.Visible = False
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'InsérerDateEtHeureToolStripMenuItem1
        '
        Me.InsérerDateEtHeureToolStripMenuItem1.Name = "InsérerDateEtHeureToolStripMenuItem1"
        Me.InsérerDateEtHeureToolStripMenuItem1.Text = "Insérer la &date et l'heure"
        '
        'InsérerLheureToolStripMenuItem
        '
        Me.InsérerLheureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeureClassiqueLocaleformatHhmmToolStripMenuItem, Me.HeurePréciseformatHhmmssToolStripMenuItem, Me.ToolStripSeparator20, Me.HeureClassiqueUTCformatHhmmToolStripMenuItem, Me.HeurePréciseUTCformatHhmmssToolStripMenuItem})
        Me.InsérerLheureToolStripMenuItem.Name = "InsérerLheureToolStripMenuItem"
        Me.InsérerLheureToolStripMenuItem.Text = "Insérer l'&heure"
        '
        'HeureClassiqueLocaleformatHhmmToolStripMenuItem
        '
        Me.HeureClassiqueLocaleformatHhmmToolStripMenuItem.Name = "HeureClassiqueLocaleformatHhmmToolStripMenuItem"
        Me.HeureClassiqueLocaleformatHhmmToolStripMenuItem.Text = "Heure classique locale (format hh:mm)"
        '
        'HeurePréciseformatHhmmssToolStripMenuItem
        '
        Me.HeurePréciseformatHhmmssToolStripMenuItem.Name = "HeurePréciseformatHhmmssToolStripMenuItem"
        Me.HeurePréciseformatHhmmssToolStripMenuItem.Text = "Heure précise locale (format hh:mm:ss)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'HeureClassiqueUTCformatHhmmToolStripMenuItem
        '
        Me.HeureClassiqueUTCformatHhmmToolStripMenuItem.Name = "HeureClassiqueUTCformatHhmmToolStripMenuItem"
        Me.HeureClassiqueUTCformatHhmmToolStripMenuItem.Text = "Heure classique UTC (format hh:mm)"
        '
        'HeurePréciseUTCformatHhmmssToolStripMenuItem
        '
        Me.HeurePréciseUTCformatHhmmssToolStripMenuItem.Name = "HeurePréciseUTCformatHhmmssToolStripMenuItem"
        Me.HeurePréciseUTCformatHhmmssToolStripMenuItem.Text = "Heure précise UTC (format hh:mm:ss)"
        '
        'AffichageToolStripMenuItem1
        '
        Me.AffichageToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoliceToolStripMenuItem})
        Me.AffichageToolStripMenuItem1.Name = "AffichageToolStripMenuItem1"
        Me.AffichageToolStripMenuItem1.Text = "&Affichage"
        '
        'PoliceToolStripMenuItem
        '
        Me.PoliceToolStripMenuItem.Name = "PoliceToolStripMenuItem"
        Me.PoliceToolStripMenuItem.Text = "&Police..."
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ToolStripSeparator13, Me.ToolStripMenuItem3})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsAvancéesToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'OptionsAvancéesToolStripMenuItem
        '
        Me.OptionsAvancéesToolStripMenuItem.Name = "OptionsAvancéesToolStripMenuItem"
        Me.OptionsAvancéesToolStripMenuItem.Text = "Options avancées de ZENRETIX ReportReader..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Text = "Reporter un &bug..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem, Me.ToolStripSeparator14, Me.ÀProposDeCeLogicielToolStripMenuItem1, Me.EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem, Me.VisiterNotreSiteWebToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "&?"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.AideToolStripMenuItem.Text = "Aide et support"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'ÀProposDeCeLogicielToolStripMenuItem1
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Name = "ÀProposDeCeLogicielToolStripMenuItem1"
        Me.ÀProposDeCeLogicielToolStripMenuItem1.Text = "À propos de ce logiciel..."
        '
        'EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem
        '
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem.Name = "EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem"
        Me.EnvoyerUnCommentaireÀProposDeZENRETIXSmartNavigatorToolStripMenuItem.Text = "Envoyer un commentaire à propos de ZENRETIX ReportReader"
        '
        'VisiterNotreSiteWebToolStripMenuItem
        '
        Me.VisiterNotreSiteWebToolStripMenuItem.Name = "VisiterNotreSiteWebToolStripMenuItem"
        Me.VisiterNotreSiteWebToolStripMenuItem.Text = "Visiter notre site web"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.ToolStripSeparator2, Me.EnregistrerSousToolStripMenuItem, Me.ToolStripSeparator4, Me.ImprimerToolStripMenuItem, Me.ToolStripSeparator3, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        Me.FichierToolStripMenuItem.Visible = False
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'EnregistrerSousToolStripMenuItem
        '
        Me.EnregistrerSousToolStripMenuItem.Name = "EnregistrerSousToolStripMenuItem"
        Me.EnregistrerSousToolStripMenuItem.Text = "Enregistrer &sous"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'EditionToolStripMenuItem
        '
        Me.EditionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsérerDateEtHeureToolStripMenuItem, Me.ToolStripSeparator5, Me.CouperToolStripMenuItem, Me.CopierToolStripMenuItem, Me.ColerToolStripMenuItem, Me.ToolStripSeparator6, Me.SupprimerToolStripMenuItem})
        Me.EditionToolStripMenuItem.Name = "EditionToolStripMenuItem"
        Me.EditionToolStripMenuItem.Text = "&Edition"
        Me.EditionToolStripMenuItem.Visible = False
        '
        'InsérerDateEtHeureToolStripMenuItem
        '
        Me.InsérerDateEtHeureToolStripMenuItem.Name = "InsérerDateEtHeureToolStripMenuItem"
        Me.InsérerDateEtHeureToolStripMenuItem.Text = "Insérer la date et l'heure"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'CouperToolStripMenuItem
        '
        Me.CouperToolStripMenuItem.Name = "CouperToolStripMenuItem"
        Me.CouperToolStripMenuItem.Text = "Co&uper"
        '
        'CopierToolStripMenuItem
        '
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.Text = "&Copier"
        '
        'ColerToolStripMenuItem
        '
        Me.ColerToolStripMenuItem.Name = "ColerToolStripMenuItem"
        Me.ColerToolStripMenuItem.Text = "C&oller"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Text = "&Supprimer"
        '
        'AffichageToolStripMenuItem
        '
        Me.AffichageToolStripMenuItem.Name = "AffichageToolStripMenuItem"
        Me.AffichageToolStripMenuItem.Text = "&Affichage"
        Me.AffichageToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReporterUnBugToolStripMenuItem, Me.ÀProposDeCeLogicielToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "&?"
        Me.ToolStripMenuItem1.Visible = False
        '
        'ReporterUnBugToolStripMenuItem
        '
        Me.ReporterUnBugToolStripMenuItem.Name = "ReporterUnBugToolStripMenuItem"
        Me.ReporterUnBugToolStripMenuItem.Text = "Reporter un bug"
        '
        'ÀProposDeCeLogicielToolStripMenuItem
        '
        Me.ÀProposDeCeLogicielToolStripMenuItem.Name = "ÀProposDeCeLogicielToolStripMenuItem"
        Me.ÀProposDeCeLogicielToolStripMenuItem.Text = "À propos de ce logiciel"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripButton1, Me.OuvrirToolStripButton1, Me.EnregistrerToolStripButton1, Me.toolStripSeparator7, Me.CouperToolStripButton1, Me.CopierToolStripButton1, Me.CollerToolStripButton1, Me.ToolStripSeparator16, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton3, Me.ToolStripButton9, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton8, Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripButton37, Me.ToolStripButton35, Me.ToolStripButton15, Me.ToolStripButton14, Me.ToolStripButton13, Me.ToolStripButton16, Me.ToolStripButton12, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton18, Me.ToolStripButton17, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton23, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton24, Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripButton28, Me.ToolStripButton27, Me.ToolStripButton36, Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton41, Me.ToolStripButton43, Me.ToolStripButton1, Me.ToolStripSeparator8, Me.ToolStripButton2, Me.NouveauToolStripButton, Me.OuvrirToolStripButton, Me.EnregistrerToolStripButton, Me.ImprimerToolStripButton, Me.toolStripSeparator, Me.CouperToolStripButton, Me.CopierToolStripButton, Me.CollerToolStripButton, Me.toolStripSeparator1, Me.ToolStripButton})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 75)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NouveauToolStripButton1
        '
        Me.NouveauToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NouveauToolStripButton1.Name = "NouveauToolStripButton1"
        Me.NouveauToolStripButton1.Text = "Nouveau"
        Me.NouveauToolStripButton1.Visible = False
        '
        'OuvrirToolStripButton1
        '
        Me.OuvrirToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OuvrirToolStripButton1.Name = "OuvrirToolStripButton1"
        Me.OuvrirToolStripButton1.Text = "Ouvrir"
        '
        'EnregistrerToolStripButton1
        '
        Me.EnregistrerToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EnregistrerToolStripButton1.Name = "EnregistrerToolStripButton1"
        Me.EnregistrerToolStripButton1.Text = "Enregistrer"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        '
        'CouperToolStripButton1
        '
        Me.CouperToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CouperToolStripButton1.Name = "CouperToolStripButton1"
        Me.CouperToolStripButton1.Text = "Couper"
        '
        'CopierToolStripButton1
        '
        Me.CopierToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CopierToolStripButton1.Name = "CopierToolStripButton1"
        Me.CopierToolStripButton1.Text = "Copier"
        '
        'CollerToolStripButton1
        '
        Me.CollerToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CollerToolStripButton1.Name = "CollerToolStripButton1"
        Me.CollerToolStripButton1.Text = "Coller"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Annuler"
        Me.ToolStripButton6.ToolTipText = "Annuler la dernière action (rapport météo)"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Rétablir"
        Me.ToolStripButton7.ToolTipText = "Rétablir la dernière action (rapport météo)"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Date et heure"
        Me.ToolStripButton3.ToolTipText = "Insérer la date et l'heure (rapport météo)"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Heure"
        Me.ToolStripButton9.ToolTipText = "Insérer l'heure (rapport météo)"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Imprimer"
        Me.ToolStripButton4.ToolTipText = "Imprimer le rapport météo"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Aperçu"
        Me.ToolStripButton5.ToolTipText = "Aperçu avant impression du rapport météo"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "Aide"
        Me.ToolStripButton8.ToolTipText = "Aide et support"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Text = "Ouvrir un rapport"
        Me.ToolStripButton31.ToolTipText = "Ouvrir un rapport météo (*.smmr) ou de chasse (*.smcr)"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Text = "Enregistrer"
        Me.ToolStripButton32.ToolTipText = "Enregistrer le rapport affiché"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Text = "Enregistrer sous"
        Me.ToolStripButton33.ToolTipText = "Enregistrer le rapport affiché sous un autre nom"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Text = "Exporter"
        Me.ToolStripButton34.ToolTipText = "Exporter le rapport météo au format RTF ou DOC"
        '
        'ToolStripButton37
        '
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.Text = "Convertir"
        Me.ToolStripButton37.ToolTipText = "Convertir un rapport d'une ancienne version de ZENRETIX ReportReader"
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Text = "SkyDrive"
        Me.ToolStripButton35.ToolTipText = "Ouvrir SkyDrive"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "G"
        Me.ToolStripButton15.ToolTipText = "Gras"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "I"
        Me.ToolStripButton14.ToolTipText = "Italique"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "S"
        Me.ToolStripButton13.ToolTipText = "Souligné"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Police"
        Me.ToolStripButton16.ToolTipText = "Choisir la police"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Couper"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "Copier"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "Coller"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "Annuler"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Rétablir"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "Effacer"
        Me.ToolStripButton19.ToolTipText = "Effacer le rapport affiché"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "hh:mm"
        Me.ToolStripButton20.ToolTipText = "Insérer l'heure locale (hh:mm)"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Text = "hh:mm:ss"
        Me.ToolStripButton23.ToolTipText = "Insérer l'heure locale précise (hh:mm:ss)"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "hh:mm UTC"
        Me.ToolStripButton21.ToolTipText = "Insérer l'heure UTC (hh:mm)"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Text = "hh:mm:ss UTC"
        Me.ToolStripButton22.ToolTipText = "Insérer l'heure UTC précise (hh:mm:ss)"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Text = "Date et heure"
        Me.ToolStripButton24.ToolTipText = "Insérer la date et l'heure"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Text = "Date et heure précises"
        Me.ToolStripButton25.ToolTipText = "Insérer la date courte et l'heure précise"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Text = "Imprimer..."
        Me.ToolStripButton26.ToolTipText = "Imprimer le rapport affiché"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Text = "Impression rapide"
        Me.ToolStripButton28.ToolTipText = "Imprimer le rapport affiché sans boîte de dialogue"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Text = "Aperçu"
        Me.ToolStripButton27.ToolTipText = "Aperçu avant impression du rapport affiché"
        '
        'ToolStripButton36
        '
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Text = "Aperçu avant impression"
        Me.ToolStripButton36.ToolTipText = "Aperçu avant impression du rapport affiché"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Text = "Reporter un bug"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "Commentaire"
        Me.ToolStripButton30.ToolTipText = "Envoyer un commentaire à propos de ZENRETIX ReportReader"
        '
        'ToolStripButton41
        '
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.Text = "Rapport de chasse en cours"
        '
        'ToolStripButton43
        '
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.Text = "Rapport de chasse enregistré"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "ZENRETIX Editeur de rapport ALPHA"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Envoyer un commentaire"
        Me.ToolStripButton2.ToolTipText = "Envoyer un commentaire à propos de ZENRETIX Editeur de rapport ALPHA"
        '
        'NouveauToolStripButton
        '
        Me.NouveauToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NouveauToolStripButton.Name = "NouveauToolStripButton"
        Me.NouveauToolStripButton.Text = "Nouveau"
        Me.NouveauToolStripButton.Visible = False
        '
        'OuvrirToolStripButton
        '
        Me.OuvrirToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OuvrirToolStripButton.Name = "OuvrirToolStripButton"
        Me.OuvrirToolStripButton.Text = "Ouvrir"
        Me.OuvrirToolStripButton.Visible = False
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Text = "Enregistrer"
        Me.EnregistrerToolStripButton.Visible = False
        '
        'ImprimerToolStripButton
        '
        Me.ImprimerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImprimerToolStripButton.Name = "ImprimerToolStripButton"
        Me.ImprimerToolStripButton.Text = "Imprimer"
        Me.ImprimerToolStripButton.Visible = False
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Visible = False
        '
        'CouperToolStripButton
        '
        Me.CouperToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CouperToolStripButton.Name = "CouperToolStripButton"
        Me.CouperToolStripButton.Text = "Couper"
        Me.CouperToolStripButton.Visible = False
        '
        'CopierToolStripButton
        '
        Me.CopierToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CopierToolStripButton.Name = "CopierToolStripButton"
        Me.CopierToolStripButton.Text = "Copier"
        Me.CopierToolStripButton.Visible = False
        '
        'CollerToolStripButton
        '
        Me.CollerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CollerToolStripButton.Name = "CollerToolStripButton"
        Me.CollerToolStripButton.Text = "Coller"
        Me.CollerToolStripButton.Visible = False
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Visible = False
        '
        'ToolStripButton
        '
        Me.ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton.Name = "ToolStripButton"
        Me.ToolStripButton.Text = "Aide"
        Me.ToolStripButton.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage_météo)
        Me.TabControl2.Controls.Add(Me.TabPage_chasse)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 99)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1000, 581)
        Me.TabControl2.TabIndex = 2
        '
        'TabPage_météo
        '
        Me.TabPage_météo.Controls.Add(Me.Label_start)
        Me.TabPage_météo.Controls.Add(Me.nom_document)
        Me.TabPage_météo.Controls.Add(Me.PictureBox6)
        Me.TabPage_météo.Controls.Add(Me.TabControl1)
        Me.TabPage_météo.Controls.Add(Me.RichTextBox1)
        Me.TabPage_météo.Controls.Add(Me.RichTextBoxPrint1)
        Me.TabPage_météo.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_météo.Name = "TabPage_météo"
        Me.TabPage_météo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_météo.Size = New System.Drawing.Size(992, 555)
        Me.TabPage_météo.TabIndex = 0
        Me.TabPage_météo.Text = "Rapport météorologique"
        Me.TabPage_météo.UseVisualStyleBackColor = True
        '
        'Label_start
        '
        Me.Label_start.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_start.BackColor = System.Drawing.Color.White
        Me.Label_start.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label_start.Location = New System.Drawing.Point(8, 32)
        Me.Label_start.Name = "Label_start"
        Me.Label_start.Size = New System.Drawing.Size(976, 515)
        Me.Label_start.TabIndex = 0
        Me.Label_start.Text = "Pour commencer, ouvrez un rapport météorologique (*.smmr) enregistré depuis ZENRETIX Surveillance météorologique, ou convertissez un rapport d'une ancienne version."
        Me.Label_start.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nom_document
        '
        Me.nom_document.AutoSize = True
        Me.nom_document.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.nom_document.Location = New System.Drawing.Point(8, 8)
        Me.nom_document.Name = "nom_document"
        Me.nom_document.Size = New System.Drawing.Size(10, 13)
        Me.nom_document.TabIndex = 1
        Me.nom_document.Text = "Rapport météorologique"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(962, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Aide sur ZENRETIX ReportReader")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_image)
        Me.TabControl1.Controls.Add(Me.TabPage_relevé)
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(470, 515)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage_image
        '
        Me.TabPage_image.Controls.Add(Me.Label_erreur_image)
        Me.TabPage_image.Controls.Add(Me.PictureBox_prévisu)
        Me.TabPage_image.Controls.Add(Me.PictureBox1)
        Me.TabPage_image.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_image.Name = "TabPage_image"
        Me.TabPage_image.Size = New System.Drawing.Size(462, 489)
        Me.TabPage_image.TabIndex = 0
        Me.TabPage_image.Text = "Image du bulletin"
        Me.TabPage_image.UseVisualStyleBackColor = True
        '
        'Label_erreur_image
        '
        Me.Label_erreur_image.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_erreur_image.Location = New System.Drawing.Point(6, 250)
        Me.Label_erreur_image.Name = "Label_erreur_image"
        Me.Label_erreur_image.Size = New System.Drawing.Size(450, 40)
        Me.Label_erreur_image.TabIndex = 0
        Me.Label_erreur_image.Text = "Aucune image n'est associée à ce rapport."
        Me.Label_erreur_image.Visible = False
        '
        'PictureBox_prévisu
        '
        Me.PictureBox_prévisu.Image = Global.RalviLio.My.Resources.Resources.dossier_non_spécifié
        Me.PictureBox_prévisu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_prévisu.Location = New System.Drawing.Point(215, 200)
        Me.PictureBox_prévisu.Name = "PictureBox_prévisu"
        Me.PictureBox_prévisu.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox_prévisu.TabIndex = 1
        Me.PictureBox_prévisu.TabStop = False
        Me.PictureBox_prévisu.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(462, 489)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'TabPage_relevé
        '
        Me.TabPage_relevé.Controls.Add(Me.RichTextBox2)
        Me.TabPage_relevé.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_relevé.Name = "TabPage_relevé"
        Me.TabPage_relevé.Size = New System.Drawing.Size(462, 489)
        Me.TabPage_relevé.TabIndex = 1
        Me.TabPage_relevé.Text = "Relevé météorologique"
        Me.TabPage_relevé.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(462, 489)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(486, 32)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(498, 515)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = "Ajouter des notes sur le rapport ici"
        '
        'RichTextBoxPrint1
        '
        Me.RichTextBoxPrint1.Location = New System.Drawing.Point(486, 32)
        Me.RichTextBoxPrint1.Name = "RichTextBoxPrint1"
        Me.RichTextBoxPrint1.Size = New System.Drawing.Size(100, 50)
        Me.RichTextBoxPrint1.TabIndex = 5
        Me.RichTextBoxPrint1.Visible = False
        '
        'TabPage_chasse
        '
        Me.TabPage_chasse.Controls.Add(Me.Label10)
        Me.TabPage_chasse.Controls.Add(Me.Label28)
        Me.TabPage_chasse.Controls.Add(Me.TextBox1)
        Me.TabPage_chasse.Controls.Add(Me.TextBox2)
        Me.TabPage_chasse.Controls.Add(Me.Label29)
        Me.TabPage_chasse.Controls.Add(Me.TextBox3)
        Me.TabPage_chasse.Controls.Add(Me.Label30)
        Me.TabPage_chasse.Controls.Add(Me.TextBox4)
        Me.TabPage_chasse.Controls.Add(Me.Label31)
        Me.TabPage_chasse.Controls.Add(Me.TextBox5)
        Me.TabPage_chasse.Controls.Add(Me.TextBox7)
        Me.TabPage_chasse.Controls.Add(Me.Label32)
        Me.TabPage_chasse.Controls.Add(Me.TextBox6)
        Me.TabPage_chasse.Controls.Add(Me.TextBox8)
        Me.TabPage_chasse.Controls.Add(Me.Label33)
        Me.TabPage_chasse.Controls.Add(Me.TextBox9)
        Me.TabPage_chasse.Controls.Add(Me.TextBox10)
        Me.TabPage_chasse.Controls.Add(Me.Label34)
        Me.TabPage_chasse.Controls.Add(Me.TextBox11)
        Me.TabPage_chasse.Controls.Add(Me.TextBox12)
        Me.TabPage_chasse.Controls.Add(Me.Label35)
        Me.TabPage_chasse.Controls.Add(Me.TextBox13)
        Me.TabPage_chasse.Controls.Add(Me.Label36)
        Me.TabPage_chasse.Controls.Add(Me.TextBox14)
        Me.TabPage_chasse.Controls.Add(Me.TextBox16)
        Me.TabPage_chasse.Controls.Add(Me.GroupBox4)
        Me.TabPage_chasse.Controls.Add(Me.Label37)
        Me.TabPage_chasse.Controls.Add(Me.CheckBox8)
        Me.TabPage_chasse.Controls.Add(Me.CheckBox9)
        Me.TabPage_chasse.Controls.Add(Me.CheckBox10)
        Me.TabPage_chasse.Controls.Add(Me.CheckBox11)
        Me.TabPage_chasse.Controls.Add(Me.PictureBox7)
        Me.TabPage_chasse.Controls.Add(Me.PictureBox8)
        Me.TabPage_chasse.Controls.Add(Me.PictureBox9)
        Me.TabPage_chasse.Controls.Add(Me.RichTextBox_chasse)
        Me.TabPage_chasse.Controls.Add(Me.RichTextBoxPrint2)
        Me.TabPage_chasse.Controls.Add(Me.RichTextBoxPrintCtrl2)
        Me.TabPage_chasse.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_chasse.Name = "TabPage_chasse"
        Me.TabPage_chasse.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_chasse.Size = New System.Drawing.Size(992, 555)
        Me.TabPage_chasse.TabIndex = 1
        Me.TabPage_chasse.Text = "Rapport de chasse"
        Me.TabPage_chasse.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Fiche signalétique"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 39)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Nom et prénom :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(215, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(135, 20)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(355, 36)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(135, 20)
        Me.TextBox2.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Lieu d'installation :"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(215, 63)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(275, 20)
        Me.TextBox3.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 93)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Précisions sur le lieu :"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(215, 90)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(275, 20)
        Me.TextBox4.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 13)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "Début (date et heure) :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(215, 117)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(135, 20)
        Me.TextBox5.TabIndex = 9
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(355, 117)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(135, 20)
        Me.TextBox7.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 147)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Fin (date et heure) :"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(215, 144)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(135, 20)
        Me.TextBox6.TabIndex = 12
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(355, 144)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(135, 20)
        Me.TextBox8.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 182)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Température / point de rosée :"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(215, 179)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(135, 20)
        Me.TextBox9.TabIndex = 15
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(355, 179)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(135, 20)
        Me.TextBox10.TabIndex = 16
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 209)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Vent (vitesse et direction) / pression :"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(215, 206)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(135, 20)
        Me.TextBox11.TabIndex = 18
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(355, 206)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(135, 20)
        Me.TextBox12.TabIndex = 19
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 236)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Humidité :"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(215, 233)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(275, 20)
        Me.TextBox13.TabIndex = 21
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 263)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "Distance de l'orage (km) / taille :"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(215, 260)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(135, 20)
        Me.TextBox14.TabIndex = 23
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(355, 260)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(135, 20)
        Me.TextBox16.TabIndex = 24
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.TextBox15)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.TextBox18)
        Me.GroupBox4.Controls.Add(Me.PictureBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 291)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(482, 150)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Description des phénomènes observés"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(36, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Vent"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(130, 22)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(340, 20)
        Me.TextBox15.TabIndex = 2
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(10, 50)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(36, 51)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Pluie"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(130, 50)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(340, 20)
        Me.TextBox17.TabIndex = 5
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(10, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(36, 79)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox3.TabIndex = 7
        Me.CheckBox3.Text = "Grêle"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(130, 78)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(340, 20)
        Me.TextBox18.TabIndex = 8
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(36, 110)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox4.TabIndex = 9
        Me.CheckBox4.Text = "Tuba"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(136, 110)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox5.TabIndex = 10
        Me.CheckBox5.Text = "Foudre"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(236, 110)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox6.TabIndex = 11
        Me.CheckBox6.Text = "Nuages"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(336, 110)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.Text = "Supercellules"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 452)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 13)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "Éléments joints au rapport :"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(165, 451)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox8.TabIndex = 27
        Me.CheckBox8.Text = "Photographies"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(275, 451)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox9.TabIndex = 28
        Me.CheckBox9.Text = "Vidéos"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(355, 451)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox10.TabIndex = 29
        Me.CheckBox10.Text = "Relevés"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(435, 451)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox11.TabIndex = 30
        Me.CheckBox11.Text = "Cartes"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(8, 479)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.TabIndex = 31
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(34, 479)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.TabIndex = 32
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(60, 479)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.TabIndex = 33
        Me.PictureBox9.TabStop = False
        '
        'RichTextBox_chasse
        '
        Me.RichTextBox_chasse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox_chasse.Location = New System.Drawing.Point(500, 8)
        Me.RichTextBox_chasse.Name = "RichTextBox_chasse"
        Me.RichTextBox_chasse.Size = New System.Drawing.Size(484, 539)
        Me.RichTextBox_chasse.TabIndex = 34
        Me.RichTextBox_chasse.Text = ""
        Me.ToolTip1.SetToolTip(Me.RichTextBox_chasse, "Commentaires sur la chasse")
        '
        'RichTextBoxPrint2
        '
        Me.RichTextBoxPrint2.Location = New System.Drawing.Point(500, 8)
        Me.RichTextBoxPrint2.Name = "RichTextBoxPrint2"
        Me.RichTextBoxPrint2.Size = New System.Drawing.Size(100, 50)
        Me.RichTextBoxPrint2.TabIndex = 35
        Me.RichTextBoxPrint2.Visible = False
        '
        'RichTextBoxPrintCtrl2
        '
        Me.RichTextBoxPrintCtrl2.Location = New System.Drawing.Point(500, 8)
        Me.RichTextBoxPrintCtrl2.Name = "RichTextBoxPrintCtrl2"
        Me.RichTextBoxPrintCtrl2.Size = New System.Drawing.Size(100, 50)
        Me.RichTextBoxPrintCtrl2.TabIndex = 36
        Me.RichTextBoxPrintCtrl2.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "smmr"
        Me.OpenFileDialog1.Filter = "Rapports ZENRETIX ReportReader (*.smmr, *.smcr)|*.smmr;*.smcr|Rapports météorologiques (*.smmr)|*.smmr|Rapports de chasse (*.smcr)|*.smcr"
        Me.OpenFileDialog1.Title = "Ouvrir un rapport"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "smcr"
        Me.SaveFileDialog1.Filter = "Rapports de chasse ZENRETIX ReportReader (*.smcr)|*.smcr"
        Me.SaveFileDialog1.Title = "Enregistrer le rapport de chasse"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Rapport météorologique"
        '
        'PrintDocument2
        '
        Me.PrintDocument2.DocumentName = "Rapport de chasse"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'Sauvegarde_automatique
        '
        Me.Sauvegarde_automatique.Interval = 900000
        '
        'ZENRETIX_ReportReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "ZENRETIX_ReportReader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX ReportReader 2.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage_météo.ResumeLayout(False)
        Me.TabPage_météo.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_image.ResumeLayout(False)
        Me.TabPage_relevé.ResumeLayout(False)
        Me.TabPage_chasse.ResumeLayout(False)
        Me.TabPage_chasse.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_prévisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
