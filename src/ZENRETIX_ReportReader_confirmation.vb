''' <summary>
''' Asks whether to save unsaved report changes before the editor closes, and leaves the answer in
''' autorisation_fermeture for ZENRETIX_ReportReader to read once this dialog has closed. Save runs
''' the editor's save routine for each file whose flag is "1", then grants closing only if neither
''' flag is still "1". Don't save always grants closing, and Cancel always refuses it.
''' </summary>
Public Class ZENRETIX_ReportReader_confirmation

    ' Lu par ZENRETIX_ReportReader à la fermeture : 0 annule la fermeture, 1 la laisse se faire.
    Public autorisation_fermeture As Integer = 0

    Private Sub ZENRETIX_ReportReader_confirmation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on each load, so an answer from an earlier showing of the same instance does not
        ' carry over.
        autorisation_fermeture = 0
        question.Text = "Voulez-vous enregistrer les modifications apportées à " & My.Settings.ZENRETIX_RR_Nombre_de_modification & " rapport(s) (" & ZENRETIX_ReportReader.nom_fichier & ") avant de fermer ?"
    End Sub

    Private Sub Enregistrer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enregistrer_Button.Click
        ' The weather and hunt flags are checked separately, so only the files that changed are
        ' saved.
        If ZENRETIX_ReportReader.modification_fichier_météo = "1" Then ZENRETIX_ReportReader.enregistrement_direct()
        If ZENRETIX_ReportReader.modification_fichier_chasse = "1" Then ZENRETIX_ReportReader.Enregistrement_chasse()
        ' Un enregistrement fait remet son indicateur à "0" : annulé, il laisse l'éditeur ouvert.
        If ZENRETIX_ReportReader.modification_fichier_météo = "1" OrElse ZENRETIX_ReportReader.modification_fichier_chasse = "1" Then
            autorisation_fermeture = 0
        Else
            autorisation_fermeture = 1
        End If
        Me.Close()
    End Sub

    Private Sub Ne_pas_enregistrer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ne_pas_enregistrer_Button.Click
        autorisation_fermeture = 1
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        autorisation_fermeture = 0
        Me.Close()
    End Sub

End Class
