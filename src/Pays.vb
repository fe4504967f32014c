''' <summary>
''' The audiences (table Pays), Accueil's PaysComboBox.
''' </summary>
Public Class Pays
    Inherits ListeEditeur

    Public Sub New()
        MyBase.New("Liste des publics", "Pays", New MonnaieDBDataSetTableAdapters.PaysTableAdapter(), Sub() Accueil.RafraichirListePublic())
    End Sub
End Class
