Public Module LanguageHelper

    ' Libellés personnalisés (clés LIB1 à LIB8) ; vide = libellé d'origine
    Public LIBELLE_PAYS As String
    Public LIBELLE_APPRECIATION As String
    Public LIBELLE_DATEACQUISITION As String
    Public LIBELLE_NOTESPERSO As String
    Public LIBELLE_RECOMPENSE As String
    Public LIBELLE_AACQUERIR As String
    Public LIBELLE_PARTICULARITE As String
    Public LIBELLE_SCENARISTE As String

End Module
