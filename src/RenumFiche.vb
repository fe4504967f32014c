Public Class RenumFiche

End Class
