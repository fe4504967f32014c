Imports System.IO

Public Class DemarrageTests
    ''' <summary>
    ''' Opening the window must restore the saved collection: its name, its two records in the grid,
    ''' and Brazil as the record on screen.
    ''' </summary>
    <Fact>
    Public Sub Accueil_OuvreLaCollectionEnregistree()
        Dim accueil = Fenetre()
        Assert.Equal(DEMO, accueil.NOM_COLLEC_COURANTE)
        Assert.Equal(DEMO, Sur(Function() accueil.TextBoxCollecCourante.Text))
        Assert.Equal(2, Sur(Function() accueil.MonnaieDataGridView.RowCount))
        Assert.Equal("Brazil", Sur(Function() accueil.TextBoxParticularite.Text))
    End Sub
End Class
