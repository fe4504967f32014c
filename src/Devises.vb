''' <summary>
''' The currencies (table Devises), Accueil's list of them.
''' </summary>
Public Class Devises
    Inherits ListeEditeur

    Public Sub New()
        MyBase.New("Liste des devises", "Devises", New MonnaieDBDataSetTableAdapters.DevisesTableAdapter(), Sub() Accueil.DevisesTableAdapter.Fill(Accueil.MonnaieDBDataSet.Devises))
    End Sub
End Class
