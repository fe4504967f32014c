Public Class Matière

End Class
