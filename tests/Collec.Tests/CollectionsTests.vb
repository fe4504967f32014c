Imports System.Windows.Forms
Imports Collec.MonnaieDBDataSetTableAdapters

' Collections and numbering, from Accueil's menus; each test leaves "films demo" open with Brazil (1)
' and Metropolis (2).
Public Class CollectionsTests
    Private ReadOnly A As Collec.Accueil = Fenetre()

    Private Function Titres() As String
        ' Reads only the rows the binding source currently shows, not the whole table, orders them
        ' by Seq and joins them as "Seq Particularite" with commas. The two demo records give "1
        ' Brazil,2 Metropolis", and an empty list gives an empty string.
        Return Sur(Function() String.Join(",", A.MonnaieBindingSource.List.Cast(Of DataRowView).OrderBy(Function(f) f("Seq")).Select(Function(f) f("Seq") & " " & f("Particularite").ToString)))
    End Function

    Private Sub Menu(item As ToolStripMenuItem)
        Lancer(Sub() item.PerformClick())
    End Sub

    ''' <summary>
    ''' Waits until a visible form of type T is among the open forms and returns the first one, so a
    ''' test can set that dialog's controls itself rather than answer it through Repondre.
    ''' </summary>
    Private Function Dialogue(Of T As Form)() As T
        Dim f As T = Nothing
        Attendre(Function()
                     f = Application.OpenForms.OfType(Of T).FirstOrDefault()
                     Return f IsNot Nothing AndAlso f.Visible
                 End Function)
        Return f
    End Function

    Private Sub Ouvrir(nom As String)
        Menu(A.OuvrirUneCollectionToolStripMenuItem)
        Repondre(DialogResult.OK, nom)
        Assert.Equal(nom, Sur(Function() A.TextBoxCollecCourante.Text))
    End Sub

    <Fact>
    Public Sub NouvelleRenommerOuvrirSupprimer()
        Menu(A.NouvelleCollectionToolStripMenuItem)
        Repondre(DialogResult.OK, "test neuve")
        ' A new collection starts with no records and a sequence counter of 0.
        Assert.Equal("", Titres())
        Assert.Equal(0, Sur(Function() A.SequenceTableAdapter.MaxSeq("test neuve").Value))
        Sur(Sub() A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(1, "test neuve", "Alien", "", "", "", "", "", "", "", "", "", "", 1, 0, "", "", "", "", "", "", 0, "", 0, "", ""))
        Menu(A.RenommerUneVidéothèqueToolStripMenuItem)
        Repondre(DialogResult.OK, "test renommée")
        Assert.Equal("1 Alien", Titres())
        ' Renaming leaves no sequence row under the old name, so MaxSeq for it has no value.
        Assert.False(Sur(Function() A.SequenceTableAdapter.MaxSeq("test neuve").HasValue))
        Ouvrir(DEMO)
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
        Menu(A.SupprimerUneCollectionToolStripMenuItem)
        Repondre(DialogResult.OK, "test renommée")
        ' The confirmation counts the records to be removed, here the single Alien.
        Assert.Contains("1 fiche", Repondre(DialogResult.Yes))
        Assert.Equal(0, Sur(Function() A.MonnaieTableAdapter.CountCollecType("test renommée").Value))
        Assert.False(Sur(Function() A.SequenceTableAdapter.MaxSeq("test renommée").HasValue))
    End Sub

    <Fact>
    Public Sub NomVideEtCollectionInconnue()
        Menu(A.NouvelleCollectionToolStripMenuItem)
        ' A blank name is submitted, and the last check of this test shows no sequence row was
        ' made for it.
        Repondre(DialogResult.OK, "  ")
        Menu(A.OuvrirUneCollectionToolStripMenuItem)
        Repondre(DialogResult.OK, "inconnue")
        Assert.Contains("n'existe pas", Repondre(DialogResult.OK))
        ' After the unknown name is refused, the demo collection stays current.
        Assert.Equal(DEMO, A.NOM_COLLEC_COURANTE)
        Assert.False(Sur(Function() A.SequenceTableAdapter.MaxSeq("").HasValue))
    End Sub

    <Fact>
    Public Sub RenumeroterLaFiche_NumeroPrisRefuse()
        ' Makes Brazil, number 1, the current record so the renumbering applies to it.
        Sur(Sub() A.MonnaieBindingSource.Position = A.MonnaieBindingSource.Find("Seq", 1))
        Menu(A.DeplacerTSMenu)
        Repondre(DialogResult.OK, "5")
        Assert.Equal("2 Metropolis,5 Brazil", Titres())
        ' Taking number 5 raises the collection's counter to 5.
        Assert.Equal(5, Sur(Function() A.SequenceTableAdapter.MaxSeq(DEMO).Value))
        Menu(A.DeplacerTSMenu)
        Dim forme = Dialogue(Of Collec.RenumFiche)()
        ' Counts the open forms before accepting 2, so the wait below ends only once the refusal
        ' message has opened.
        Dim ouvertes = Application.OpenForms.Count
        Lancer(Sub()
                   forme.TextBoxNumero.Text = "2"
                   forme.DialogResult = DialogResult.OK
               End Sub)
        Attendre(Function() Application.OpenForms.Count > ouvertes)
        Assert.Contains("déjà attribué", Repondre(DialogResult.OK))
        ' The dialog is then answered with 1, a free number, which puts Brazil back at 1.
        Repondre(DialogResult.OK, "1")
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
        ' Sets the counter back to 2 after the move to 5 had raised it, leaving the demo
        ' collection as every test expects it.
        Sur(Sub() A.SequenceTableAdapter.MettreAJourSequence(2, DEMO))
    End Sub

    <Fact>
    Public Sub ToutRenumeroter()
        Sur(Sub()
                ' Moves Metropolis from 2 to 7, leaving a gap that renumbering all records must
                ' close, which also brings the counter back to 2.
                A.MonnaieTableAdapter.METTRE_A_JOUR_SEQ(7, DEMO, 2, "Metropolis", DEMO)
                A.AfficherTout()
            End Sub)
        Menu(A.ToutRenuméroterToolStripMenuItem)
        Repondre(DialogResult.OK)
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
        Assert.Equal(2, Sur(Function() A.SequenceTableAdapter.MaxSeq(DEMO).Value))
    End Sub

    <Fact>
    Public Sub DeplacerVersUneAutreCollection()
        Sur(Sub()
                ' Creates "test cible" with its counter at 4 and Alien as 4. It then refills the
                ' Sequence table so the transfer dialog can offer the new collection, and makes
                ' Metropolis (Num 2) the current record.
                A.SequenceTableAdapter.CreerNewCollection(4, "test cible", "")
                A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(4, "test cible", "Alien", "", "", "", "", "", "", "", "", "", "", 1, 0, "", "", "", "", "", "", 0, "", 0, "", "")
                A.SequenceTableAdapter.Fill(A.MonnaieDBDataSet.Sequence)
                A.MonnaieDataGridView.CurrentCell = A.MonnaieDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Num").Value = 2).Cells("Titre")
            End Sub)
        Menu(A.TransfererTSMenu)
        Dim forme = Dialogue(Of Collec.CopierVersAutreBiblio)()
        Sur(Sub() forme.ComboBoxCollection.SelectedItem = "test cible")
        Repondre(DialogResult.OK)
        Assert.Equal("1 Brazil", Titres())
        Ouvrir("test cible")
        ' The transferred record takes the next number after Alien's 4, giving 5.
        Assert.Equal("4 Alien,5 Metropolis", Titres())
        ' Puts Metropolis back in the demo collection as 2 before the target collection is
        ' deleted.
        Sur(Sub() A.MonnaieTableAdapter.METTRE_A_JOUR_SEQ(2, DEMO, 5, "Metropolis", "test cible"))
        Menu(A.SupprimerUneCollectionToolStripMenuItem)
        Repondre(DialogResult.OK, "test cible")
        Repondre(DialogResult.Yes)
        Assert.Equal(DEMO, A.NOM_COLLEC_COURANTE)
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
    End Sub

    <Fact>
    Public Sub Doublons_ModificationsEnMasse()
        ' A lowercase "brazil" at 3 is listed next to Brazil by the duplicate search, so the match
        ' ignores case.
        Sur(Sub() A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(3, DEMO, "brazil", "", "", "", "", "", "", "", "", "", "", 1, 0, "", "", "", "", "", "", 0, "", 0, "", ""))
        Menu(A.RechercheDeDoublonsToolStripMenuItem)
        Repondre(DialogResult.OK, "1")
        Assert.Equal("1 Brazil,3 brazil", Titres())
        ' The current cell's column picks the field to change: the Genre column writes Matière,
        ' and only the two duplicates on show get "Policier" while Metropolis keeps its genre.
        Sur(Sub() A.MonnaieDataGridView.CurrentCell = A.MonnaieDataGridView.Rows(0).Cells("Genre"))
        Menu(A.ModificationsEnMasseToolStripMenuItem)
        Repondre(DialogResult.OK, "Policier")
        Repondre(DialogResult.Yes)
        Sur(Sub()
                A.AfficherTout()
                Dim fiches = A.MonnaieDBDataSet.Monnaie.Select("", "Seq")
                Assert.Equal({"Policier", "Science-fiction", "Policier"}, fiches.Select(Function(f) f("Matière").ToString).ToArray)
                ' Restores Brazil's genre and deletes the duplicate, then saves both changes
                ' through the adapter.
                fiches(0)("Matière") = "Science-fiction"
                fiches(2).Delete()
                A.MonnaieTableAdapter.Update(A.MonnaieDBDataSet.Monnaie)
            End Sub)
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
    End Sub

    <Fact>
    Public Sub ReinitialiserLaBase()
        Menu(A.RéinitialiserLaBaseDeDonnéeToolStripMenuItem)
        Repondre(DialogResult.Yes)
        ' Reinitialising removes every record but keeps the demo collection's counter, now at 0.
        Assert.Equal(0, Sur(Function() A.MonnaieTableAdapter.CountDeMonnaie().Value))
        Assert.Equal(0, Sur(Function() A.SequenceTableAdapter.MaxSeq(DEMO).Value))
        Sur(Sub()
                ' Re-creates both demo records and sets the counter to 2, restoring the state the
                ' other tests start from.
                A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(1, DEMO, "Brazil", "Tous publics", "DVD", "Science-fiction", "Royaume-Uni", "", "", "", "", "", "", 1, 0, "12", "1985", "", "", "", "", 0, "", 0, "", "")
                A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(2, DEMO, "Metropolis", "Tous publics", "DVD", "Science-fiction", "Allemagne", "", "", "", "", "", "", 1, 0, "10", "1927", "", "", "", "", 0, "", 0, "", "")
                A.SequenceTableAdapter.MettreAJourSequence(2, DEMO)
                A.AfficherTout()
            End Sub)
        Assert.Equal("1 Brazil,2 Metropolis", Titres())
    End Sub
End Class
