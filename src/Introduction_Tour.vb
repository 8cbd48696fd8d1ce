Public Class Introduction_Tour

End Class
