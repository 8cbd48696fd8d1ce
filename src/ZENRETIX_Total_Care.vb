Public Class ZENRETIX_Total_Care

End Class
