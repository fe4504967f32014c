Public Class Sauvegarde

End Class
