Public Class Widget_cartes

    'La carte de vigilance de l'accueil (onglet "Alertes du jour"), à la même adresse
    Private Sub Widget_cartes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Carte.ImageLocation = fenetre1.PictureBox7.ImageLocation
    End Sub
End Class
