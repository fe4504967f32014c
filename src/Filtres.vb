Public Class Filtres

End Class
