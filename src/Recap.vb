''' <summary>
''' Shows a read-only text summary of the current collection. On load, a fresh table is filled from
''' the database and the lines are built and put in TextBoxRecap. The button only closes the window.
''' </summary>
Public Class Recap

    Private Sub ButtonFermer_Click(sender As Object, e As EventArgs) Handles ButtonFermer.Click
        Me.Close()
    End Sub

    ' The summary of the current collection as saved: totals, then the count of records for each value of the
    ' lookup fields, under the grid's headers.
    Private Sub Recap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim films As New MonnaieDBDataSet.MonnaieDataTable
        Accueil.MonnaieTableAdapter.FillByCOLLECTYPE(films, Accueil.NOM_COLLEC_COURANTE)
        ' Val turns empty or non-numeric text into 0. Commas become points because Val reads only
        ' a point as decimal, so "14,99" sums as 14.99. Read and lent count rows whose text is
        ' exactly "1".
        Dim lignes As New List(Of String) From {
            "Collection : " & Accueil.NOM_COLLEC_COURANTE,
            "Fiches : " & films.Count,
            Accueil.Nbexemplaires.HeaderText & " : " & films.Sum(Function(f) Val(f("Qtite").ToString())),
            Accueil.Prix.HeaderText & " (total) : " & films.Sum(Function(f) Val(f("Valeur estimée").ToString().Replace(",", "."))),
            Accueil.Lu.HeaderText & " : " & films.AsEnumerable().Count(Function(f) f("Percee").ToString() = "1"),
            Accueil.Prété.HeaderText & " : " & films.AsEnumerable().Count(Function(f) f("Prété").ToString() = "1")}
        For Each colonne In {Accueil.Classification, Accueil.TypeSupport, Accueil.Genre, Accueil.Appréciation}
            lignes.Add("")
            lignes.Add(colonne.HeaderText)
            ' Groups by each column's bound field text, sorted by that text; empty values are
            ' listed as "(non renseigné)".
            lignes.AddRange(films.GroupBy(Function(f) f(colonne.DataPropertyName).ToString()).OrderBy(Function(g) g.Key).Select(Function(g) "    " & If(g.Key = "", "(non renseigné)", g.Key) & " : " & g.Count()))
        Next
        TextBoxRecap.Lines = lignes.ToArray()
    End Sub
End Class
