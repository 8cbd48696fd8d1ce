Public Class Widget_météo_ville

    Private Sub Widget_météo_ville_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lecture_météo_ville()
    End Sub

    'La météo de la ville telle que fenetre1 l'affiche; fenetre1 la fait relire à chaque
    'actualisation de la météo de la ville (Module_météo).
    Public Sub Lecture_météo_ville()
        ville.Text = fenetre1.Location_texte.Text
        conditions.Text = fenetre1.Conditions_actuelles.Text
        température.Text = fenetre1.Temperature_texte.Text
        If fenetre1.Icone_météo.ImageLocation = "" Then
            Icone.Image = fenetre1.Icone_météo.Image
        Else
            Icone.ImageLocation = fenetre1.Icone_météo.ImageLocation
        End If
    End Sub
End Class
