Public Class Navigateur

End Class
