''' <summary>
''' Activates the typed product key by downloading a list of valid keys and checking for an exact
''' match. On a match it updates and saves the activation settings, then writes a seven-line licence
''' file; a download failure or unknown key leaves every setting untouched. The link opens the
''' licence page in the default browser.
''' </summary>
Public Class Licence

    Private Sub Lien_licence_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lien_licence.LinkClicked
        Process.Start("http://www.meteo.example/licence")
    End Sub

    Private Sub Button_activation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_activation.Click
        'Vérification en ligne de la clé produit dans la liste des clés valides
        Dim lexique As String
        ' A download failure ends the handler before any setting changes.
        Try
            Using client As New System.Net.WebClient()
                lexique = client.DownloadString("http://www.meteo.example/licences/cles-produits-6x.txt")
            End Using
        Catch ex As Exception
            MsgBox("La liste des clés produit n'a pas pu être consultée. Vérifiez que vous êtes bien connecté à internet." + vbNewLine + "ZENRETIX Surveillance météorologique reste verrouillée.", MsgBoxStyle.Exclamation, "Activation impossible")
            Exit Sub
        End Try

        ' Keys may be separated by any mix of CR, LF, spaces or tabs, and empty entries are
        ' dropped; for example "A1" CR LF CR LF "B2 " yields {"A1", "B2"}, with no empty key from
        ' blank lines.
        Dim clesValides As String() = lexique.Split(New Char() {ControlChars.Cr, ControlChars.Lf, " "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        ' Array.IndexOf uses exact, case-sensitive equality and the typed text is not trimmed, so
        ' a key with a stray space does not match.
        If clé_produit.Text = "" OrElse Array.IndexOf(clesValides, clé_produit.Text) < 0 Then
            MsgBox("La clé produit saisie est invalide. ZENRETIX Surveillance météorologique reste verrouillée." + vbNewLine + vbNewLine + "Afin d'activer correctement ZENRETIX Surveillance météorologique, nous vous invitons à vous procurer une clé authentique sur www.meteo.example/licence.", MsgBoxStyle.Exclamation, "Clé produit invalide...")
            Exit Sub
        End If

        'Clé authentique: activation et sauvegarde du fichier licence.smla lu au démarrage
        My.Settings.ZENRETIX_SM_Licence_utilisation = clé_produit.Text
        My.Settings.ZENRETIX_SM_Clé_activation = True
        My.Settings.ZENRETIX_SM_Clé_produit_fausse = False
        My.Settings.ZENRETIX_SM_Clé_activation_modifiee_noactiv = False
        My.Settings.ZENRETIX_SM_Activation_obligatoire = False
        My.Settings.ZENRETIX_SM_Activation_obligatoire_control = False
        ' Settings are saved before the file is written, so they already hold the activation if
        ' the write below throws.
        My.Settings.Save()
        ' Removing the last path segment places the file in the parent of the per-user application
        ' data folder.
        Dim FullPath As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        ' File order is the activation flag as text, the key, then the five Q settings.
        System.IO.File.WriteAllLines(FullPath.Remove(FullPath.LastIndexOf(IO.Path.DirectorySeparatorChar)) & "\licence.smla", New String() {My.Settings.ZENRETIX_SM_Clé_activation, My.Settings.ZENRETIX_SM_Licence_utilisation, My.Settings.ZENRETIX_SM_Licence_Q1, My.Settings.ZENRETIX_SM_Licence_Q2, My.Settings.ZENRETIX_SM_Licence_Q3, My.Settings.ZENRETIX_SM_Licence_Q4, My.Settings.ZENRETIX_SM_Licence_Q5})
        MsgBox("Votre clé produit a été activée. Relancez ZENRETIX Surveillance météorologique afin de l'utiliser.", MsgBoxStyle.Information, "Activation effectuée")
        Me.Close()
    End Sub

End Class
