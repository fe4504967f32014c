Public Class FrmCategorie

End Class
