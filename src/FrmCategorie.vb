''' <summary>
''' The media (table Categorie), Accueil's ComboBoxCategorie.
''' </summary>
Public Class FrmCategorie
    Inherits ListeEditeur

    Public Sub New()
        MyBase.New("Liste des supports", "Categorie", New MonnaieDBDataSetTableAdapters.CategorieTableAdapter(), Sub() Accueil.RafraichirListeSupport())
    End Sub
End Class
