Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RéactualiserLesDonnéesTéléchargéesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlerterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvoyerUnMailToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditerUnRapportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NousInformerDeLaFormationDunPhénomèneDangereuxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisLaMessagerieParDéfautToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DepuisHotmailInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisOfficeOutlookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepuisWindowsLiveMailToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffichageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarreDoutilsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorlogeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InformationsDaffichageTemporaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechercherDesMisesÀJourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReporterUnBugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsAvancéesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÀProposDeCeLogicielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisiterNotreSiteWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_Réactualiserlesdonnéestéléchargées As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_Alerterparmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Dernièrecarteconsultée As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AucuneCarteConsultéeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vérification_arrêt_incorrect As System.Windows.Forms.Timer
    Friend WithEvents resultat_verification_maj As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LesApplicationsCachéesParLesDéveloppeursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Revenir_carte_vigilance As System.Windows.Forms.Button
    Friend WithEvents ZENRETIXSmartNavigatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FaitesUnDonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
