Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    Friend WithEvents VoirLaMétéoDeVotreVilleEnLigneMSNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerCetteAlerteParMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerLarticleParMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PartagerLaMétéoDeVotreVilleSurFacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Button_mail21 As System.Windows.Forms.Button
    Friend WithEvents Button_mail20 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents actualisation21 As System.Windows.Forms.Button
    Friend WithEvents actualisation20 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser21 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser20 As System.Windows.Forms.WebBrowser
    Friend WithEvents ContextMenu_comparaison As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Choix_carte2 As System.Windows.Forms.ComboBox
    Friend WithEvents Choix_carte1 As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenu_alerte As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebBrowser_pubflash As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_messages As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DepuisSkypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisOpenOfficeorgWriterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvecDocumentTypeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZENRETIXTotalCareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DésinscriptionAuProgrammeZENRETIXTotalCareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroductionTourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Testing_infos As System.Windows.Forms.Label
    Friend WithEvents PictureBox_testing As System.Windows.Forms.PictureBox
    Friend WithEvents Testing_infos2 As System.Windows.Forms.Label
    Friend WithEvents Focus_mode As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox_sauvegarde As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ZENRETIXReportReaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerLeBulletinMétéoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents voir_rapport2 As System.Windows.Forms.Button

End Class
