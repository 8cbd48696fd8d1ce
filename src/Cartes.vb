Public Class Cartes

End Class
