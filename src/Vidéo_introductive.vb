Public Class Vidéo_introductive

End Class
