''' <summary>
''' The appreciations (table Couleur), Accueil's CouleurComboBox.
''' </summary>
Public Class Appreciation
    Inherits ListeEditeur

    Public Sub New()
        MyBase.New("Liste des appréciations", "Couleur", New MonnaieDBDataSetTableAdapters.CouleurTableAdapter(), Sub() Accueil.RafraichirListeAppreciation())
    End Sub
End Class
