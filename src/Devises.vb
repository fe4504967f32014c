Public Class Devises

End Class
