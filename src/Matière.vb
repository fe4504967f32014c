''' <summary>
''' The genres (table Matière), Accueil's MatièreComboBox.
''' </summary>
Public Class Matière
    Inherits ListeEditeur

    Public Sub New()
        MyBase.New("Liste des genres", "Matière", New MonnaieDBDataSetTableAdapters.MatièreTableAdapter(), Sub() Accueil.RafraichirListeGenre())
    End Sub
End Class
