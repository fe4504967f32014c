Public Class Export_Catalogue

End Class
