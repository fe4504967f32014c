Imports System.IO
Imports System.Linq
Imports Collec.MonnaieDBDataSetTableAdapters

' The data layer as the program calls it, each test on a fresh copy of the DataMoviesDB.mdb the build makes.
Public Class DataLayerTests
    ''' <summary>
    ''' Collection name shared by the tests below; the name "autre" stands for a second collection
    ''' that each filter must leave out.
    ''' </summary>
    Private Const DEMO As String = "films demo"
    Private ReadOnly Cnx As String
    Private ReadOnly Films As New MonnaieTableAdapter()
    Private ReadOnly Sequence As New SequenceTableAdapter()
    Private ReadOnly Ds As New MonnaieDBDataSet()

    ''' <summary>
    ''' xUnit builds a new instance for each fact, so every test starts from its own copy of the
    ''' build's database and no test sees another's rows.
    ''' </summary>
    Public Sub New()
        ' A random folder name keeps repeated or parallel runs from opening the same file.
        Dim dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataMoviesDB.mdb"), Path.Combine(dossier, "DataMoviesDB.mdb"))
        ' As init_accueil_load builds CNXSTRING.
        Cnx = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dossier & "\DataMoviesDB.mdb"
        ' Both adapters must point at the copy before their first query; otherwise they would use
        ' their default connection string.
        Films.Connection.ConnectionString = Cnx
        Sequence.Connection.ConnectionString = Cnx
    End Sub

    ''' <summary>
    ''' Inserts through the spreadsheet import's own queries and picks the query by whether a
    ''' purchase date is given: with one, InsertDepuisExcel_1 stores it; without one, the SansDate
    ''' query leaves DateAcquisition null.
    ''' </summary>
    Private Sub Importer(seq As Integer, collec As String, titre As String, classeur As String, Optional achat As Date? = Nothing)
        If achat.HasValue Then
            Films.InsertDepuisExcel_1(seq, collec, titre, "Tous publics", "DVD", "Drame", "", "", "", "", "", "", classeur, 1, 1, achat, "12", "1999", "", "", "", "", 0, "", 0, "", "")
        Else
            Films.InsertDepuisExcel_2SansDate(seq, collec, titre, "Tous publics", "DVD", "Drame", "", "", "", "", "", "", classeur, 1, 1, "12", "1999", "", "", "", "", 0, "", 0, "", "")
        End If
    End Sub

    <Fact>
    Public Sub Import_FillByCollection_Counts_Rename()
        ' Seq 1 appears in two collections, so each filter must go by collection, and Seq alone
        ' does not identify a row.
        Importer(1, DEMO, "Les Confédérés", "", #3/14/2021#)
        Importer(2, DEMO, "Brazil", "")
        Importer(1, "autre", "Alien", "")

        Films.FillByCOLLECTYPE(Ds.Monnaie, DEMO)
        Assert.Equal(2, Ds.Monnaie.Count)
        Dim premier = Ds.Monnaie.Single(Function(r) r.Seq = 1)
        Assert.Equal("Les Confédérés", premier.Particularite)
        Assert.Equal(#3/14/2021#, premier.DateAcquisition)
        Assert.Equal(1, premier.Possession)
        ' Brazil went through the dateless insert, so its date column is null rather than holding
        ' a default date.
        Assert.True(Ds.Monnaie.Single(Function(r) r.Seq = 2).IsDateAcquisitionNull())

        ' CountCollecType counts one collection (2), while CountDeMonnaie counts the whole table
        ' (3, the "autre" row included).
        Assert.Equal(2, Films.CountCollecType(DEMO).Value)
        Assert.Equal(3, Films.CountDeMonnaie().Value)
        Assert.Equal(2, CInt(Films.ScalarQuery(DEMO)))
        ' For a collection with no rows ScalarQuery gives Nothing rather than 0, so a caller must
        ' test for null before converting.
        Assert.Null(Films.ScalarQuery("vide"))

        ' The new name comes first and the old one second, and the call returns the number of rows
        ' changed; the counts then show that every DEMO row moved.
        Assert.Equal(2, Films.RenommerCollection("Mes Films", DEMO))
        Assert.Equal(0, Films.CountCollecType(DEMO).Value)
        Assert.Equal(2, Films.CountCollecType("Mes Films").Value)
    End Sub

    <Fact>
    Public Sub QuickSearch_AsAccessAnswers()
        ' Each title probes one LIKE case: words apart, upper case with accents, a match only in
        ' the classeur column, and a match outside DEMO.
        Importer(1, DEMO, "Les 5 francs Bonnes", "")
        Importer(2, DEMO, "Les CONFÉDÉRÉS", "")
        Importer(3, DEMO, "Autre titre", "rayon 5 francs")
        Importer(4, "autre", "5 francs", "")

        ' rechercheRapide's patterns: "5 francs" -> "%5%francs%", "[confédérés]" -> "%%confédérés%%".
        Films.FillByParticularite(Ds.Monnaie, "%5%francs%", "%5%francs%", DEMO)
        ' Row 3's title "Autre titre" does not match, so its match comes from the second pattern
        ' on its classeur "rayon 5 francs"; row 4 is left out by collection.
        Assert.Equal({1, 3}, Ds.Monnaie.Select(Function(r) r.Seq).OrderBy(Function(s) s))
        Films.FillByParticularite(Ds.Monnaie, "%%confédérés%%", "%%confédérés%%", DEMO)
        ' Only "Les CONFÉDÉRÉS" matches, so the comparison ignores case, and the doubled % act as
        ' plain wildcards.
        Assert.Equal(2, Ds.Monnaie.Single().Seq)
        ' "_" matches exactly one character, here "5", and the trailing % absorbs " Bonnes".
        Films.FillByParticularite(Ds.Monnaie, "Les _ francs%", "Les _ francs%", DEMO)
        Assert.Equal(1, Ds.Monnaie.Single().Seq)
        ' With no trailing %, the value must end in "francs": only row 3's classeur does, since
        ' title 1 goes on with " Bonnes".
        Films.FillByParticularite(Ds.Monnaie, "%francs", "%francs", DEMO)
        Assert.Equal(3, Ds.Monnaie.Single().Seq)
    End Sub

    <Fact>
    Public Sub Update_InsertsChangesAndDeletesRecords()
        Films.FillByCOLLECTYPE(Ds.Monnaie, DEMO)
        Dim fiche = Ds.Monnaie.NewMonnaieRow()
        fiche.Seq = 7
        fiche.COL_TYPE = DEMO
        fiche.Particularite = "Metropolis"
        ' A byte array and a loan date go in here and are compared after the reload, so the binary
        ' and date columns are checked end to end.
        fiche.Avers = New Byte() {1, 2, 3}
        fiche.Prété = 1
        fiche.PrétéLe = #1/2/2024#
        Ds.Monnaie.AddMonnaieRow(fiche)
        ' Update returns the number of rows it wrote: here one insert.
        Assert.Equal(1, Films.Update(Ds.Monnaie))

        Films.FillByCOLLECTYPE(Ds.Monnaie, DEMO)
        fiche = Ds.Monnaie.Single()
        Assert.Equal(New Byte() {1, 2, 3}, fiche.Avers)
        Assert.Equal(#1/2/2024#, fiche.PrétéLe)
        fiche.Particularite = "Metropolis (1927)"
        ' Seq changes along with the title, so the update must still find the stored row when that
        ' column itself is edited.
        fiche.Seq = 8
        Films.Update(Ds.Monnaie)

        Films.FillByCOLLECTYPE(Ds.Monnaie, DEMO)
        Assert.Equal("Metropolis (1927)", Ds.Monnaie.Single().Particularite)
        Assert.Equal(8, Ds.Monnaie.Single().Seq)
        ' Delete only marks the row; the next Update sends the deletion, and the table is then
        ' empty.
        Ds.Monnaie.Single().Delete()
        Films.Update(Ds.Monnaie)
        Assert.Equal(0, Films.CountDeMonnaie().Value)
    End Sub

    <Fact>
    Public Sub Sequence_MaxNewCollectionAndUpdate()
        ' With no sequence row yet, MaxSeq returns an empty nullable whose ToString is "", and
        ' CollecMax returns Nothing.
        Assert.Equal("", Sequence.MaxSeq(DEMO).ToString)
        Assert.Null(Sequence.CollecMax)
        ' This starts DEMO's counter at 0, while "Mes Films" still has none.
        Sequence.CreerNewCollection(0, DEMO, "")
        Assert.Equal(0, Sequence.MaxSeq(DEMO).Value)
        Assert.Equal("", Sequence.MaxSeq("Mes Films").ToString)
        Assert.Equal(DEMO, Sequence.CollecMax)

        Sequence.CreerNewCollection(0, "Mes Films", "")
        ' The counter goes up by reading MaxSeq and writing back the value + 1, the same step a
        ' caller takes when it numbers a new record.
        Sequence.MettreAJourSequence(Sequence.MaxSeq("Mes Films") + 1, "Mes Films")
        Assert.Equal(1, Sequence.MaxSeq("Mes Films").Value)
        Assert.Equal(0, Sequence.MaxSeq(DEMO).Value)
        ' "Mes Films" now holds the higher counter (1 against 0) and was also created last.
        Assert.Equal("Mes Films", Sequence.CollecMax)

        Sequence.Fill(Ds.Sequence)
        ' Each collection created above gives one sequence row.
        Assert.Equal(2, Ds.Sequence.Count)
    End Sub

    <Fact>
    Public Sub Lists_FillAndSave()
        ' The class fields cover only records and sequences, so the genre list needs its own
        ' adapter pointed at the same copy.
        Dim genres As New MatièreTableAdapter()
        genres.Connection.ConnectionString = Cnx
        Ds.Matière.AddMatièreRow("Drame")
        Ds.Matière.AddMatièreRow("Comédie")
        Assert.Equal(2, genres.Update(Ds.Matière))
        ' Clearing the local table makes the next Fill show what the database holds, not rows left
        ' in memory.
        Ds.Matière.Clear()

        genres.Fill(Ds.Matière)
        ' Both sides are sorted, because the order of the fill is not part of the check.
        Assert.Equal({"Comédie", "Drame"}, Ds.Matière.Select(Function(r) r.Matière).OrderBy(Function(m) m))
        Ds.Matière.Single(Function(r) r.Matière = "Drame").Delete()
        genres.Update(Ds.Matière)
        genres.Fill(Ds.Matière)
        Assert.Equal("Comédie", Ds.Matière.Single().Matière)
    End Sub
End Class
