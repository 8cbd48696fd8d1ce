Public Class Cartes

    ''' <summary>
    ''' Recherche de la carte routière (t=m) du lieu saisi; le lieu va dans l'adresse tel quel, échappé.
    ''' </summary>
    Private Sub Button_rechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_rechercher.Click
        If TextBox_lieu.Text = "" Then
            MsgBox("Impossible de rechercher une carte." + vbCrLf + vbCrLf + "Veuillez entrer le nom d'une ville, une adresse ou un lieu.", MsgBoxStyle.Critical, "ZENRETIX Maps")
        Else
            WebBrowser1.Navigate("http://maps.google.fr/maps?t=m&q=" + Uri.EscapeDataString(TextBox_lieu.Text))
        End If
    End Sub

End Class
