Public Class Renumerotation

End Class
