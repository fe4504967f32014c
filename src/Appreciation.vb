Public Class Appreciation

End Class
