Imports System.Net
Public Class Pocket_pc

    Private Sub Parcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parcourir.Click

        'Permet de parcourir pour chercher le dossier de téléchargement
        SaveFileDialog1.FileName = "ZENRETIX_Surveillance_météo_pocket_pc.cab"
        Dim ownerWin As New OpenFileDialog
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            enregistrer.Text = SaveFileDialog1.FileName

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Si pas de dossier de destination saisi, message d'erreure
        If enregistrer.Text = "" Then

            MsgBox("Aucun dossier de destination n'a été spécifié pour le téléchargement du fichier d'installation." & vbCrLf & _
                               "Le processus de téléchargement va s'interrompre.", MsgBoxStyle.Critical, "Erreur lors de l'initialisation du téléchargement")
            enregistrer.BackColor = Color.FromArgb(255, 102, 102)

        Else
            'Si on annule si on en est déjà au stade du téléchargement, il va y a voir annulation
            If Client.IsBusy = True Then

                Label3.Text = "Annulation en cours..."
                Client.CancelAsync()

            Else
                'Sinon si le téléchargement n'est pas en cours, il y aura téléchargement comme voulu par l'utilisateur
                MsgBox("Vous êtes sur le point de télécharger ZENRETIX Surveillance météorologique pour Pocket PC" & vbCrLf & _
                                   "L'Active'Sync 4.5 de Windows XP ou le gestionnaire d'appareil mobile de Windows Vista seront nécessaires pour envoyer le programme sur votre Pocket PC. L'installation de ZENRETIX Surveillance météorologique mobile ne pourra être exécutée depuis le PC.", MsgBoxStyle.Information, "Avertissement avant le téléchargement")
                ProgressBar1.Value = 0
                Label3.Text = "Démarrage du téléchargement..."

                Client.DownloadFileAsync(New Uri("http://downloads.example/telechargements/Pocket_pc.cab"), enregistrer.Text)

            End If
        End If



    End Sub

    Private WithEvents Client As New WebClient
    Private fermerApresAnnulation As Boolean = False

    Private Sub Client_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles Client.DownloadFileCompleted
        'Affichage dans la label perso du résultat du téléchargement (terminé/annulé/erreure) 
        ProgressBar1.Value = 100
        Label3.Text = If(e.Cancelled, _
                         "Téléchargement annulé!", _
                         "Téléchargement terminé!" & vbCrLf & _
                            If(e.Error Is Nothing, _
                               "Vous pouvez à présent fermer la boîte de dialogue.", _
                               "Le téléchargement n'a pu se faire à cause d'erreures." & e.Error.GetType().ToString() & " was thrown.  " & e.Error.Message))

        If e.Error Is Nothing Then

            'L'utilisateur sera averti du succes du téléchargement et la boîte de dialogue sera fermée à validation de l'utilisateur
            MsgBox("Téléchargement terminé!" & vbCrLf & _
                   "RAPPEL: L'Active'Sync 4.5 de Windows XP ou le gestionnaire d'appareil mobile de Windows Vista seront nécessaires pour envoyer le programme sur votre Pocket PC. L'installation de ZENRETIX Surveillance météorologique mobile ne pourra être exécutée depuis le PC.", MsgBoxStyle.Information, "Téléchargement terminé!")
            Me.Close()
        Else

            'Le fichier téléchargée, avec erreure, est annulé
            If My.Computer.FileSystem.FileExists(enregistrer.Text) Then
                My.Computer.FileSystem.DeleteFile(enregistrer.Text)
            End If
            If fermerApresAnnulation Then
                DialogResult = System.Windows.Forms.DialogResult.Cancel
                Me.Close()
            End If

        End If
    End Sub

    Private Progress As DownloadProgressChangedEventArgs
    Private Sub Client_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles Client.DownloadProgressChanged
        'États transmis au progress orienté texte
        Progress = e
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'Affiche le déroulement du téléchargement dans la label et sur le taux de téléchargement actualisé, l'actualisation est faite par un timer
        If Progress IsNot Nothing AndAlso Client.IsBusy Then

            ProgressBar1.Value = Progress.ProgressPercentage
            Label3.Text = CStr(Progress.ProgressPercentage) & "% terminés (" & _
                                    FormatFileSize(Progress.BytesReceived, 1) & " reçus de " & _
                                    If((Progress.TotalBytesToReceive = -1), "inconnu", FormatFileSize(Progress.TotalBytesToReceive, 1)) & ")"


        End If

        'Affichage disponibilité/choix sur les boutons et la zone de texte
        Button1.Text = If(Client.IsBusy, "Annuler le téléchargement", "Commencer le téléchargement")
        enregistrer.ReadOnly = Client.IsBusy
        Parcourir.Enabled = Not Client.IsBusy
        Terminer_Button.Enabled = Not Client.IsBusy
        enregistrer.Enabled = Not Client.IsBusy

    End Sub

    Private Function FormatFileSize(ByVal FileBytes As Long, Optional ByVal DecimalDigits As Integer = 1) As String

        'Donne le nombre du fichier téléchargé selon le format le plus adapté
        Dim Magnitude As Integer = If(FileBytes > 0, CInt(Math.Floor(Math.Log(FileBytes, 1024))), 0)
        Return Format(FileBytes / (Math.Pow(1024, Magnitude)), "#." & StrDup(Math.Max(DecimalDigits, 0), "0")) _
            & " " & {"bytes", "Ko", "Mo", "Go", "TB", "PB", "EB", "ZB", "YB"}(Magnitude)

    End Function

    Private Sub Annuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler.Click
        If Client.IsBusy Then
            fermerApresAnnulation = True
            Label3.Text = "Annulation en cours..."
            Client.CancelAsync()
            Return
        End If
        DialogResult = System.Windows.Forms.DialogResult.Cancel 'Bouton "annuler" considéré comme "terminée" en cas de fermeture par mégarde
        Me.Close()
    End Sub
    Private Sub Terminer_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Terminer_Button.Click, Button3.Click
        DialogResult = System.Windows.Forms.DialogResult.OK 'Bouton "terminer": la boîte de dialogue est fermée une fois le téléchargement fini
        Me.Close()
    End Sub
    Private Sub Pocket_pc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Corrige un bug d'affichage de la couleur de fond de la fenêtre
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème orageux (Version 4)" Then
            Me.BackColor = Color.FromArgb(169, 192, 210)
        End If
        If My.Settings.ZENRETIX_SM_choix_theme = "Thème nuageux (Version 4)" Then
            Me.BackColor = Color.WhiteSmoke
        End If

    End Sub

End Class
