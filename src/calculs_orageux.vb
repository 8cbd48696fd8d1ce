Public Class calculs_orageux

End Class
