Public Class Orage_mail

End Class
