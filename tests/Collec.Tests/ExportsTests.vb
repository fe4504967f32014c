Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports <xmlns:office="urn:oasis:names:tc:opendocument:xmlns:office:1.0">
Imports <xmlns:table="urn:oasis:names:tc:opendocument:xmlns:table:1.0">
Imports <xmlns:text="urn:oasis:names:tc:opendocument:xmlns:text:1.0">

Public Class ExportsTests
    ' The exports' text tables (Excel and Calc stand-ins): title row, headers of the visible columns in the
    ' grid's order, one row per record with Oui/Non flags. Réalisateur (column 3) is hidden (HFR 3) and
    ' displayed last: the columns after it change places, not their export flags.
    Private Function Exporter(bouton As ToolStripItem, prefixe As String) As String()
        ' Each prefix gets its own folder, so the single file search below finds only this
        ' export's file.
        Dim dossier = Path.Combine(Programme.Dossier, prefixe)
        SaveSetting("MlongP", "ListItem", "DOSSIER_EXCEL", dossier)
        ' Changes HFR 3 before initchamp reads it; the setting goes back to "True" and the column
        ' back to index 3 after the export, so later tests find the grid unchanged.
        SaveSetting("SolriNix", "ListItem", "HFR 3", "False")
        Dim accueil = Fenetre()
        Dim entetes = Sur(Function()
                              accueil.initchamp()
                              ' Moving Realisateur to the last display slot shifts every column
                              ' after it, so the export's column order must follow the display and
                              ' not the column index.
                              accueil.Realisateur.DisplayIndex = accueil.MonnaieDataGridView.ColumnCount - 1
                              bouton.PerformClick()
                              ' The expected header line is the visible columns in DisplayIndex
                              ' order, read in the same call that ran the export.
                              Return accueil.MonnaieDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText).ToArray()
                          End Function)
        SaveSetting("SolriNix", "ListItem", "HFR 3", "True")
        Sur(Sub()
                ' The column returns to index 3 before initchamp applies the restored setting.
                accueil.Realisateur.DisplayIndex = 3
                accueil.initchamp()
            End Sub)
        ' Single() fails if the folder holds no matching file or several.
        Dim lignes = File.ReadAllLines(Directory.GetFiles(dossier, prefixe & "*").Single())
        ' The title row may end with tabs, so they are trimmed before the comparison.
        Assert.Equal(DEMO, lignes(0).TrimEnd(ControlChars.Tab))
        Assert.Equal(String.Join(vbTab, entetes), lignes(1))
        ' Four lines: the title, the headers and the two records.
        Assert.Equal(4, lignes.Length)
        ' The first record begins with its Seq, its title and a flag written as "Non".
        Assert.StartsWith("1" & vbTab & "Brazil" & vbTab & "Non" & vbTab, lignes(2))
        ' Possession is found by its header, so the check holds wherever the display order put
        ' that column.
        Assert.Equal("Non", lignes(2).Split(vbTab)(Array.IndexOf(entetes, "Possession")))
        Return lignes
    End Function

    <Fact>
    Public Sub ExportExcel()
        ' Excel export from its menu item, written as a Classeur file.
        Exporter(Fenetre().ExporterVersExcelToolStripMenuItem, "Classeur")
    End Sub

    <Fact>
    Public Sub ExportCalc()
        ' Calc export from its toolbar button, written to its own Calc folder.
        Exporter(Fenetre().ToolStripButton7, "Calc")
    End Sub

    ' An ODS file of these rows, cell by cell.
    Private Function Tableur(ParamArray lignes As String()) As String
        ' Builds content.xml with one row per string and one cell per ';'-separated field; ""
        ' still gives a row with one empty cell, since Split returns a single empty string.
        Dim chemin = Path.Combine(Programme.Dossier, "liste.ods")
        Dim contenu = <office:document-content><office:body><office:spreadsheet><table:table>
                          <%= lignes.Select(Function(l) <table:table-row><%= l.Split(";"c).Select(Function(c) <table:table-cell><text:p><%= c %></text:p></table:table-cell>) %></table:table-row>) %>
                      </table:table></office:spreadsheet></office:body></office:document-content>
        File.Delete(chemin)
        ' The entry stream is disposed before the archive, and disposing the archive writes the
        ' zip and closes the file stream.
        Using zip As New ZipArchive(File.Create(chemin), ZipArchiveMode.Create), flux = zip.CreateEntry("content.xml").Open()
            contenu.Save(flux)
        End Using
        Return chemin
    End Function

    ' Starts the import from its button and picks the file in the program's file dialog.
    Private Sub Importer(chemin As String)
        ' The button opens a modal file dialog that blocks until answered, so the click goes
        ' through Lancer and the test waits for a visible modal form.
        Dim accueil = Fenetre()
        Lancer(Sub() accueil.ToolStripButton8.PerformClick())
        Attendre(Function() Sur(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal AndAlso f.Visible)))
        Sur(Sub()
                ' The dialog's path box and Open button are non-public fields, so they are reached
                ' through reflection on FileDialog to type the path and press Open.
                Dim champ = Function(nom As String) GetType(FileDialog).GetField(nom, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(accueil.OpenFileDialog1)
                champ("fileNameComboBox").Text = chemin
                champ("openSaveButton").PerformClick()
            End Sub)
    End Sub

    ' Removes the records after the two films, and their numbers from the Sequence.
    Private Function Titres() As String()
        ' The titles are read before the deletion; Seq > 2 picks what the import added, and
        ' setting the counter back to 2 and calling AfficherTout restore the two-record state.
        Dim accueil = Fenetre()
        Return Sur(Function()
                       Dim films = accueil.MonnaieDBDataSet.Monnaie
                       Dim importes = films.Where(Function(f) f.Seq > 2).Select(Function(f) f.Particularite).ToArray()
                       films.Where(Function(f) f.Seq > 2).ToList().ForEach(Sub(f) f.Delete())
                       accueil.MonnaieTableAdapter.Update(films)
                       accueil.SequenceTableAdapter.MettreAJourSequence(2, DEMO)
                       accueil.AfficherTout()
                       Return importes
                   End Function)
    End Function

    <Fact>
    Public Sub Import_EnTeteLigne0_NouvellesListes_LimiteEvaluation()
        Dim accueil = Fenetre()
        ' A header row and 45 records, each with its own genre and public, so new entries in the
        ' lists can be found.
        Dim lignes = {"Titre;Genre;Public;Année"}.Concat(Enumerable.Range(1, 45).Select(Function(i) "Film " & i & ";Genre " & i & ";Public " & i & ";2000")).ToArray()
        Importer(Tableur(lignes))
        ' The limit message is answered with No, then the summary with OK.
        Assert.Contains("limitée à 40 fiches", Repondre(DialogResult.No))
        Assert.Contains("ligne(s) importée(s)", Repondre(DialogResult.OK))
        Dim fiches = Sur(Function() accueil.MonnaieTableAdapter.CountDeMonnaie().Value)
        Dim genres = Sur(Function() accueil.MatièreComboBox.Items.Cast(Of Object).Select(Function(g) accueil.MatièreComboBox.GetItemText(g)).ToArray())
        Dim publics = Sur(Function() accueil.MonnaieDBDataSet.Pays.Select(Function(p) p.Pays).ToArray())
        ' Out of 45 offered rows, 39 were imported, and the database held 41 records with the two
        ' originals; the counts and lists were read first because Titres deletes the imported
        ' rows.
        Assert.Equal(39, Titres().Length)
        Assert.Equal(41, fiches)
        Assert.Contains("Genre 1", genres)
        Assert.Contains("Public 39", publics)
    End Sub

    <Fact>
    Public Sub Import_EnTeteLigne1_FinAuxLignesVides()
        ' A title in row 0 pushes the headers to row 1, and the empty rows end the import, so
        ' "Oublié" after them is never read.
        Importer(Tableur("Ma liste", "Titre;Réalisateur", "Alien;Scott", "Ran;Kurosawa", "", "", "", "", "Oublié;X"))
        Assert.Contains("2 ligne(s) importée(s)", Repondre(DialogResult.OK))
        ' The counter went from 2 to 4 for the two imported records.
        Assert.Equal(4, Sur(Function() Fenetre().SequenceTableAdapter.MaxSeq(DEMO).Value))
        Assert.Equal({"Alien", "Ran"}, Titres())
    End Sub

    <Fact>
    Public Sub Import_AucuneColonneConnue()
        ' Neither "Nom" nor "Date" is a heading the import knows, so no record is added.
        Importer(Tableur("Nom;Date", "Alien;1979"))
        Assert.Contains("aucune colonne à importer", Repondre(DialogResult.OK))
        Assert.Empty(Titres())
    End Sub

    <Fact>
    Public Sub Catalogue()
        Dim accueil = Fenetre()
        Dim fichier = Path.Combine(Programme.Dossier, "catalogue.html")
        Lancer(Sub() accueil.GénérerCatalogueHtmlToolStripMenuItem.PerformClick())
        ' After the dialog's button is pressed, the file's existence is polled rather than
        ' assumed.
        Attendre(Function() Sur(Function() Application.OpenForms.OfType(Of Collec.Export_Catalogue).Any(Function(f) f.Visible)))
        Sur(Sub()
                Dim dialogue = Application.OpenForms.OfType(Of Collec.Export_Catalogue).First()
                dialogue.TextBoxFichier.Text = fichier
                dialogue.ButtonGenerer.PerformClick()
            End Sub)
        Attendre(Function() File.Exists(fichier))
        Dim html = File.ReadAllText(fichier)
        Assert.Contains("<td>Brazil</td>", html)
        ' Both records must come out as table cells in the generated HTML.
        Assert.Contains("<td>Metropolis</td>", html)
    End Sub

    <Fact>
    Public Sub Recapitulatif()
        Dim accueil = Fenetre()
        Dim texte = Sur(Function()
                            ' The recap window opens during the click and is found, closed and
                            ' read within the same call; "Science-fiction : 2" shows that both
                            ' records share that genre.
                            accueil.ToolStripButton9.PerformClick()
                            Dim recap = Application.OpenForms.OfType(Of Collec.Recap).Single()
                            recap.Close()
                            Return recap.TextBoxRecap.Text
                        End Function)
        Assert.Contains("Fiches : 2", texte)
        Assert.Contains("Science-fiction : 2", texte)
    End Sub
End Class
