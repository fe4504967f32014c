Public Class Pays

End Class
