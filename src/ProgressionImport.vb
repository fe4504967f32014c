''' <summary>
''' Declares the ProgressionImport class, whose body adds no members or handlers.
''' </summary>
Public Class ProgressionImport

End Class
