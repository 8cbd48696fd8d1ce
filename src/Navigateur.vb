Public Class Navigateur

    ''' <summary>
    ''' Ouvert sans adresse, SmartNavigator montre la page d'accueil de l'éditeur, celle que les mêmes
    ''' éléments donnent au système quand il n'est pas utilisé. Un appelant qui a son adresse la donne
    ''' après Show, et elle remplace celle-ci.
    ''' </summary>
    Private Sub Navigateur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://www.meteo-editions.example/")
    End Sub

End Class
