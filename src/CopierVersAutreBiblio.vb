Public Class CopierVersAutreBiblio

End Class
