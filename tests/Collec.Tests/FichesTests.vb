Imports System.Drawing
Imports System.Windows.Forms

' Records from Accueil's commands; each test leaves "films demo" with Brazil (1) and Metropolis (2), its
' sequence at 2.
Public Class FichesTests
    Implements IDisposable
    ''' <summary>
    ''' The window under test; Dispose brings its collection back to the two records after each
    ''' test.
    ''' </summary>
    Private ReadOnly A As Collec.Accueil = Fenetre()

    ' The records of the collection as the database holds them (as a restart reads them).
    Private Function Base() As String
        ' Reads the database into a separate table, so a change that is only in the grid does not
        ' show; the format is "seq title" joined by commas, e.g. "1 Brazil,2 Metropolis".
        Return Sur(Function()
                       Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                       A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                       Return String.Join(",", t.OrderBy(Function(f) f.Seq).Select(Function(f) f.Seq & " " & f("Particularite").ToString))
                   End Function)
    End Function

    ''' <summary>
    ''' Same format from the binding source's list, so it can be compared with Base for what the
    ''' grid shows.
    ''' </summary>
    Private Function Grille() As String
        Return Sur(Function() String.Join(",", A.MonnaieBindingSource.List.Cast(Of DataRowView).OrderBy(Function(f) f("Seq")).Select(Function(f) f("Seq") & " " & f("Particularite").ToString)))
    End Function

    ''' <summary>
    ''' DEMO's stored counter; a new record takes the counter + 1, as 2 gives 3 in
    ''' NouvelleFiche_NumeroSuivantEnregistre.
    ''' </summary>
    Private Function Sequence() As Integer
        Return Sur(Function() A.SequenceTableAdapter.MaxSeq(DEMO).Value)
    End Function

    ''' <summary>
    ''' ClearSelection comes first so that only the given rows end up selected; the first index
    ''' becomes the current row, and at least one index is needed.
    ''' </summary>
    Private Sub Choisir(ParamArray lignes() As Integer)
        Sur(Sub()
                A.MonnaieDataGridView.ClearSelection()
                A.MonnaieDataGridView.CurrentCell = A.MonnaieDataGridView.Rows(lignes(0)).Cells(1)
                For Each l In lignes
                    A.MonnaieDataGridView.Rows(l).Cells(1).Selected = True
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' The title is set in a second call, after the add has created and bound the new record.
    ''' </summary>
    Private Sub Nouvelle(titre As String)
        Sur(Sub() A.BindingNavigatorAddNewItem.PerformButtonClick())
        Sur(Sub() A.TextBoxParticularite.Text = titre)
    End Sub

    ''' <summary>
    ''' gris sets the gray color that the program reads as its placeholder, with black for real
    ''' search text.
    ''' </summary>
    Private Sub Chercher(texte As String, Optional gris As Boolean = False)
        Sur(Sub()
                A.TextBoxSearch.Text = texte
                A.TextBoxSearch.ForeColor = If(gris, Color.Gray, Color.Black)
                A.ToolStripButton_RechercheTextuelle.PerformClick()
            End Sub)
    End Sub

    ' Runs SQL on the program's database from a connection of its own, as another program would.
    Private Sub Sql(texte As String, ParamArray valeurs() As Object)
        ' A new adapter is made only for a connection of the program's provider type, separate
        ' from the connection the program uses.
        Dim cnx = New Collec.MonnaieDBDataSetTableAdapters.MonnaieTableAdapter().Connection
        cnx.ConnectionString = Sur(Function() A.MonnaieTableAdapter.Connection.ConnectionString)
        cnx.Open()
        Dim commande = cnx.CreateCommand()
        commande.CommandText = texte
        For Each valeur In valeurs
            Dim parametre = commande.CreateParameter()
            parametre.Value = valeur
            commande.Parameters.Add(parametre)
        Next
        commande.ExecuteNonQuery()
        cnx.Close()
    End Sub

    ''' <summary>
    ''' AfficherTout comes first so that every record is in the table; then records above 2 are
    ''' deleted and saved, the counter is set back to 2, and the total is refreshed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Sur(Sub()
                A.AfficherTout(False)
                For Each f In A.MonnaieDBDataSet.Monnaie.Where(Function(r) r.Seq > 2).ToList()
                    f.Delete()
                Next
                A.MonnaieTableAdapter.Update(A.MonnaieDBDataSet.Monnaie)
                A.SequenceTableAdapter.MettreAJourSequence(2, DEMO)
                A.maj_total()
            End Sub)
    End Sub

    <Fact>
    Public Sub NouvelleFiche_NumeroSuivantEnregistre()
        Nouvelle("Alien")
        ' With the counter at 2, the new record shows 3 before any save.
        Assert.Equal("3", Sur(Function() A.IDTextBox.Text))
        ' Afficher tout saves the pending record; afterwards the database, the grid, the counter
        ' and the status count all agree.
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        Assert.Equal("1 Brazil,2 Metropolis,3 Alien", Base())
        Assert.Equal("1 Brazil,2 Metropolis,3 Alien", Grille())
        Assert.Equal(3, Sequence())
        Assert.Equal("3 fiche(s)", Sur(Function() A.StatusStrip1.Items(0).Text))
    End Sub

    <Fact>
    Public Sub Supprimer_UneEtPlusieurs()
        Nouvelle("Alien")
        Nouvelle("Dune")
        Nouvelle("Solaris")
        ' After Afficher tout, Alien clicked again: its cell is being edited.
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        ' Row index 2 is Alien (3), left with its cell in edit mode when the delete starts.
        Choisir(2)
        Sur(Function() A.MonnaieDataGridView.BeginEdit(True))
        Lancer(Sub() A.SupprimerTSMenu.PerformClick())
        Repondre(DialogResult.Yes)
        ' Numbers are not reused after a delete, and Dune (4) becomes the current row in both the
        ' grid and the detail field.
        Assert.Equal("1 Brazil,2 Metropolis,4 Dune,5 Solaris", Base())
        Assert.Equal("4 4", Sur(Function() A.MonnaieDataGridView.CurrentRow.Cells("Num").Value & " " & A.IDTextBox.Text))
        ' Rows 2 and 3 are now Dune and Solaris; deleting several records asks for one
        ' confirmation that gives the count.
        Choisir(2, 3)
        Lancer(Sub() A.BindingNavigatorDeleteItem.PerformClick())
        Assert.Contains("2 fiches", Repondre(DialogResult.Yes))
        Assert.Equal("1 Brazil,2 Metropolis", Base())
        Assert.Equal("1 Brazil,2 Metropolis", Grille())
        ' The counter is back at 2 once the highest-numbered records are gone.
        Assert.Equal(2, Sequence())
    End Sub

    <Fact>
    Public Sub Enregistrer_NombreIllisibleGarde_VideNul_EditionDeLaGrilleFinie()
        Nouvelle("Alien")
        ' An unreadable quantity does not stop the save, and the field reads "1" afterwards.
        Sur(Sub() A.QuantitéTextBox.Text = "abc")
        ' A grid cell is still in edit mode during the save; three grid rows afterwards show that
        ' the edit was ended and no extra row appeared.
        Sur(Function() A.MonnaieDataGridView.BeginEdit(True))
        Lancer(Sub() A.SaveEnregistrement())
        Assert.Contains("enregistrée", Repondre(DialogResult.OK))
        Dim apres = Sur(Function() A.QuantitéTextBox.Text) & " / " & Base()
        ' An empty quantity saved through Afficher tout is stored as null, not as 0.
        Sur(Sub() A.QuantitéTextBox.Text = "")
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        Assert.Equal("1 / 1 Brazil,2 Metropolis,3 Alien", apres)
        Assert.Equal(3, Sur(Function() A.MonnaieDataGridView.RowCount))
        Assert.True(Sur(Function() A.MonnaieDBDataSet.Monnaie.Single(Function(f) f.Seq = 3).IsQtiteNull()))
    End Sub

    <Fact>
    Public Sub Dupliquer_EtCopierDansLaCollection()
        ' Duplicating Brazil gives it the next number, 3.
        Choisir(0)
        Lancer(Sub() A.DupliquerTSMenu.PerformClick())
        Assert.Contains("copiée sous le numéro", Repondre(DialogResult.OK))
        ' Copying rows 0 and 1 into the current collection adds 4 Brazil and 5 Metropolis, and the
        ' counter follows to 5.
        Choisir(0, 1)
        Lancer(Sub() A.CopierDansLaBibliothèqueCouranteToolStripMenuItem.PerformClick())
        Assert.Contains("2 fiche(s) copiée(s)", Repondre(DialogResult.OK))
        Assert.Equal("1 Brazil,2 Metropolis,3 Brazil,4 Brazil,5 Metropolis", Base())
        Assert.Equal(Base(), Grille())
        Assert.Equal(5, Sequence())
    End Sub

    <Fact>
    Public Sub Dupliquer_RefuseParLaBase_SansMessageDeSucces()
        ' The trigger makes the duplicate's insert fail; the test expects two failure messages,
        ' one for the save and one for the copy, and no success message.
        Sql("CREATE TRIGGER refus BEFORE INSERT ON Monnaie BEGIN SELECT RAISE(ABORT, 'refus'); END")
        Try
            Choisir(0)
            Lancer(Sub() A.DupliquerTSMenu.PerformClick())
            Assert.Contains("n'a pas pu être enregistrée", Repondre(DialogResult.OK))
            Assert.Contains("n'a pas pu être copiée", Repondre(DialogResult.OK))
        Finally
            Sql("DROP TRIGGER refus")
        End Try
        ' No partial record is left after the failure.
        Assert.Equal("1 Brazil,2 Metropolis", Base())
    End Sub

    <Fact>
    Public Sub RechercheRapide_BaseInjoignable_Message()
        ' This is the connection object the adapter itself uses, so changing its string sends the
        ' search to a file that does not exist.
        Dim cnx = A.MonnaieTableAdapter.Connection
        Dim chaine = cnx.ConnectionString
        ' The data folder is gone while the search reads it, and back before the message is answered.
        cnx.ConnectionString = chaine.Replace("DataMoviesDB.mdb", "absente.mdb")
        Try
            Lancer(Sub()
                       A.TextBoxSearch.Text = "Brazil"
                       A.TextBoxSearch.ForeColor = Color.Black
                       A.ToolStripButton_RechercheTextuelle.PerformClick()
                   End Sub)
            ' The connection string is put back in Finally, even if this wait fails, so later
            ' tests reach the real file.
            Attendre(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal AndAlso f.Visible))
        Finally
            cnx.ConnectionString = chaine
        End Try
        Assert.Contains("La recherche n'a pas pu être faite", Repondre(DialogResult.OK))
    End Sub

    <Fact>
    Public Sub RechercheRapide_MotsDansLOrdre_PuisAfficherTout()
        ' "5 francs" is searched as words in order and matches "Les 5 anciens francs".
        Nouvelle("Les 5 anciens francs")
        Chercher("5 francs")
        Assert.Equal("3 Les 5 anciens francs", Grille())
        ' Afficher tout lists every record again, and the reapply item repeats the last search.
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        Assert.Equal("1 Brazil,2 Metropolis,3 Les 5 anciens francs", Grille())
        Sur(Sub() A.RéappliquerDerniereRechercheToolStripMenuItem.PerformClick())
        Assert.Equal("3 Les 5 anciens francs", Grille())
    End Sub

    <Fact>
    Public Sub RechercheRapide_NiPlaceholderNiUnCaractere_FicheCouranteGardee()
        ' Row 1, Metropolis, becomes the current record.
        Choisir(1)
        ' Gray text counts as the placeholder and a single character is not searched, so the grid
        ' stays whole and the box falls back to its placeholder.
        Chercher("Brazil", gris:=True)
        Chercher("B")
        Assert.Equal("1 Brazil,2 Metropolis", Grille())
        Assert.Equal("Recherche rapide...", Sur(Function() A.TextBoxSearch.Text))
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        ' After Afficher tout the current record is still Metropolis.
        Assert.Equal("Metropolis", Sur(Function() A.TextBoxParticularite.Text))
    End Sub

    <Fact>
    Public Sub Pret_CompteLesJours_PuisRetour()
        Choisir(0)
        ' The first click asks for the borrower's name; the second, made while the record is lent,
        ' asks to confirm the return and names the borrower.
        Lancer(Sub() A.Button4.PerformClick())
        Repondre(DialogResult.OK, "Paul")
        ' A loan date ten days back gives a count of 10 days from today in the label.
        Sur(Sub() A.TextBoxDatePret.Text = Today.AddDays(-10).ToShortDateString())
        Assert.Equal("Prété depuis 10 jours", Sur(Function() A.LabelJoursPret.Text))
        Assert.True(Sur(Function() A.LabelJoursPret.Visible))
        Sur(Sub() A.SaveEnregistrement())
        ' Reads the borrower and the Prété flag from the database: the name followed by 1 while
        ' the record is lent and by 0 after the return, with the name kept.
        Dim pret = Function() Sur(Function()
                                      Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                                      A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                                      Dim f = t.Single(Function(l) l.Seq = 1)
                                      Return f.Perso & " " & f("Prété").ToString
                                  End Function)
        Assert.Equal("Paul 1", pret())
        Lancer(Sub() A.Button4.PerformClick())
        Assert.Contains("Paul", Repondre(DialogResult.Yes))
        ' The return clears both the hidden loan box and the day-count label.
        Assert.False(Sur(Function() A.CheckBoxPrétéCaché.Checked Or A.LabelJoursPret.Visible))
        Assert.Equal("Paul 0", pret())
    End Sub

    <Fact>
    Public Sub CaseVuDeLaGrille_CocheeSeDecoche()
        Nouvelle("Alien")
        ' The box is checked on the new record and saved, so grid row 2 holds record 3 with its Lu
        ' cell checked.
        Sur(Sub() A.CheckBoxPercee.Checked = True)
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        ' A click on the box, as the grid hands it on: the cell first, then the program's handler.
        Sur(Sub()
                A.MonnaieDataGridView.CurrentCell = A.MonnaieDataGridView.Rows(2).Cells("Lu")
                ' OnCellContentClick is protected, so it is called through reflection after the
                ' cell is made current, in the same order as a real click.
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(A.MonnaieDataGridView, {New DataGridViewCellEventArgs(A.MonnaieDataGridView.CurrentCell.ColumnIndex, 2)})
            End Sub)
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        ' Percee is stored as 0, so one click clears a checked box and the change is saved.
        Assert.Equal("0", Sur(Function()
                                  Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                                  A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                                  Return t.Single(Function(f) f.Seq = 3)("Percee").ToString
                              End Function))
    End Sub

    <Fact>
    Public Sub Image_AfficheePuisEffacee()
        ' An 8×6 PNG; a width of 8 in the picture box shows that the stored image was loaded.
        Dim fichier = IO.Path.Combine(Dossier, "affiche.png")
        Call New Bitmap(8, 6).Save(fichier, Imaging.ImageFormat.Png)
        Choisir(0)
        ' The image is stored for record 2 while row 0 is current; moving to row 1 (Metropolis)
        ' then loads it from the record.
        Sur(Sub() A.InsertImage(2, DEMO, fichier))
        Sur(Sub() A.ToolStripSplitButton1.PerformButtonClick())
        Choisir(1)
        Assert.Equal(8, Sur(Function() A.AversPictureBox.Image.Width))
        ' After the clear, neither record has an image.
        Sur(Sub() A.Button_Sup_Image.PerformClick())
        Assert.Equal("True True", Sur(Function()
                                          Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                                          A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                                          Return t(0).IsAversNull() & " " & t(1).IsAversNull()
                                      End Function))
    End Sub

    <Fact>
    Public Sub Evaluation_Apres40Fiches_RefuseAvecLOffre()
        ' 39 records in a separate collection put the database over the evaluation limit while
        ' DEMO stays at two records.
        Sur(Sub()
                For i = 1 To 39
                    A.MonnaieTableAdapter.InsertDepuisExcel_2SansDate(i, "test limite", "Film " & i, "", "", "", "", "", "", "", "", "", "", 1, 0, "", "", "", "", "", "", 0, "", 0, "", "")
                Next
            End Sub)
        Try
            Lancer(Sub() A.SaisieManuelleToolStripMenuItem.PerformClick())
            ' Manual entry is refused: Yes on the evaluation message leads to the full-version
            ' message, which is cancelled; the duplicate is refused as well, and DEMO and its
            ' counter stay unchanged.
            Assert.Contains("version d'évaluation", Repondre(DialogResult.Yes))
            Assert.Contains("version complète", Repondre(DialogResult.Cancel))
            Choisir(0)
            Lancer(Sub() A.DupliquerTSMenu.PerformClick())
            Assert.Contains("version d'évaluation", Repondre(DialogResult.No))
            Assert.Equal("1 Brazil,2 Metropolis", Base())
            Assert.Equal(2, Sequence())
        Finally
            ' Deleting the whole collection in Finally removes the 39 records even if an assertion
            ' fails.
            Sur(Sub() A.MonnaieTableAdapter.SupprimerCollection("test limite"))
        End Try
    End Sub
End Class
