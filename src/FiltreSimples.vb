Public Class FiltreSimples

End Class
