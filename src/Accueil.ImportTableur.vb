' Imports a spreadsheet into the current collection's records by opening the chosen Excel or Calc
' file through the OpenOffice UNO service manager and reading its first sheet cell by cell. The
' header row is found first (row 0 or row 1), and each recognised header is mapped to a field. The
' end of the data is found next, and then each data row is read, truncated to the form's field
' limits and inserted through MonnaieTableAdapter. New Pays, Categorie, Matière and Couleur values
' are added to their lookup tables along the way. A single OleDb connection, opened at the start
' and closed on every exit path, serves those lookups, while the table adapters handle record
' inserts, numbering and the final reload.
Imports Collec.AccesAuxDonnees
Imports System.Net.Mail
Imports Collec.Module1
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports Renci.SshNet
Imports System.Data.SqlClient
Imports Microsoft.Web.WebView2.Core
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import in one pass: file choice, header detection, end-of-data detection, a
    ''' per-row insert loop, then list refreshes and a summary message. Each phase depends on the
    ''' column indexes and the row offset set by the phase before it.
    ''' </summary>
    Private Sub ImporterListeDepuisOffice()

        ' Column positions are kept 1-based so that 0 means the header was not found. Every cell
        ' read therefore passes Col - 1 to getcellbyposition, which takes a zero-based column then
        ' row.
        Dim ColTitre, ColPublic, ColSupport, ColGenre, ColPays, ColResume, ColActeurs, ColParticularite, ColAppreciation, ColRealisateur, ColTitreOriginal, ColDateAcquisition, ColPrix, ColAnnee, ColLien, ColDuree, ColScenariste, ColRecompense, ColVu, ColPossession, ColEan, ColNbExemplaires, ColAVoir, ColChemin, ColNotesPerso, ColImage As Integer
        ' Set to 0 when the header is on sheet row 0, or 1 when it is on row 1. It shifts every
        ' data-row index below, and it stays 0 when neither row qualifies.
        Dim DecalageLigne As Integer

        Dim Titre As String = ""
        Dim PublicVal As String = ""
        Dim SupportVal As String = ""
        Dim GenreVal As String = ""
        Dim PaysVal As String = ""
        Dim ResumeVal As String = ""
        Dim ActeursVal As String = ""
        Dim Particularite As String = ""
        Dim AppreciationVal As String = ""
        Dim RealisateurVal As String = ""
        Dim TitreOriginalVal As String = ""
        Dim DateAchatImport As String = ""
        Dim PrixVal As String = ""
        Dim AnneeVal As String = ""
        Dim LienVal As String = ""
        Dim Duree As String = ""
        Dim ScenaristeVal As String = ""
        Dim RecompenseVal As String = ""
        Dim CheminImage As String = ""
        ' These flag and count fields start as "0" so that a sheet without the matching column
        ' still passes a valid number to CInt at insert time.
        Dim NbExemplairesVal As String = "0"
        Dim PossessionVal As String = "0"
        Dim VuVal As String = "0"
        Dim NotesPerso As String = ""
        Dim AVoirVal As String = "0"
        Dim CoteEan As String = ""
        Dim Chemin As String = ""
        Dim Ligne0val As String


        Dim nbErreurs As Integer = 0
        Dim indeai, NumVal As Integer
        Dim cGenre As String = ""
        ' 1-based data row number, so the first data row is 2. The zero-based sheet row is
        ' ligneimportée - 1 + DecalageLigne, which gives row 1 when the header sits on row 0.
        Dim ligneimportée As Integer = 2
        Dim i As Integer
        Dim entete As String
        Dim PublicAjoute As Boolean = False
        Dim SupportAjoute As Boolean = False
        Dim GenreAjoute As Boolean = False
        Dim AppreciationAjoutee As Boolean = False
        Dim ObjDataReader As OleDbDataReader
        ' Opened before the file dialog and closed on each exit path below, including cancel,
        ' missing Calc, an unreadable file and normal completion.
        Dim ObjConnection As New OleDbConnection
        ObjConnection.ConnectionString = CNXSTRING
        Dim ObjCommand As New OleDbCommand
        ObjConnection.Open()
        Dim erreurmacro As String = ""
        Dim calcDisponible As Boolean = True
        ' Late-bound UNO objects; all calls on them resolve at run time, so a misspelt member
        ' fails only when reached.
        Dim oDesktop, oDocument, oSheet, oServiceManager As Object


        Dim oProprietes(-1) As Object

        Dim DossierDocuments As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Starts the dialog in the folder remembered from the last import, or in My Documents the
        ' first time.
        Dim pathtoSearch As String = GetSetting("MlongP", "ListItem", "CHFE", DossierDocuments)
        OpenFileDialog1.Title = "Importer depuis un fichier Excel ou Open Office"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = pathtoSearch
        OpenFileDialog1.Filter = "Fichier Excel ou OpenOffice calc (*.XLS;*.XLSX;*.ODS)|*.XLS;*.XLSX;*.ODS|" _
                                & "All files (*.*)|*.*"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim filexl As String = OpenFileDialog1.FileName
            ' Stores the chosen folder under the same registry key read above, so the next import
            ' opens there.
            SaveSetting("MlongP", "ListItem", "CHFE", IO.Path.GetDirectoryName(OpenFileDialog1.FileName))

            Dim oParams(-1) As Object
            Try
                ' Creating the service manager fails when OpenOffice is not registered on the
                ' machine. That failure is the only signal used to decide that Calc is
                ' unavailable.
                oServiceManager = CreateObject("com.sun.star.ServiceManager")
                oDesktop = oServiceManager.createInstance("com.sun.star.frame.Desktop")
            Catch ex2 As Exception
                calcDisponible = False
            End Try
            If calcDisponible = False Then
                MsgBox("Cette fonction nécessite OpenOffice Calc sur votre PC." & vbCrLf & "Vérifiez que l'application est correctement installée.")
                ObjConnection.Close()
                Exit Sub
            End If

            Dim NbCellulesLigne1 As Integer
            Dim colonne, NbCellulesLigne0 As Integer

            Dim FilXL00 As New FileInfo(filexl)
            ' FileInfo.Length is a Long narrowed to Integer here; the size only decides whether to
            ' show the "please wait" notice and never stops the import.
            Dim ScFilexl As Integer = FilXL00.Length

            If ScFilexl > 250000 Then
                MsgBox("Le fichier est volumineux." & vbCrLf & "L'opération peut prendre plusieurs minutes" & vbCrLf & "Merci de patienter pendant le traitement", MsgBoxStyle.Information, "Information")
            End If
            Try
                ' Any load failure, including an unsupported format, lands in the Catch, which
                ' closes a partly opened document and the OleDb connection before leaving.
                oDocument = oDesktop.loadComponentFromURL("file:///" & filexl, "_blank", 0, oParams)
                ' Hides the Calc window so that the document is only read in the background.
                oDocument.CurrentController.Frame.ContainerWindow.setVisible(False)
                ' Only the first sheet of the workbook is ever imported.
                oSheet = oDocument.Sheets.getByIndex(0)
            Catch
                MsgBox("format de fichier non valide", MsgBoxStyle.OkOnly)
                If oDocument IsNot Nothing Then oDocument.close(True)
                ObjConnection.Close()
                Exit Sub
            End Try

            ' Called once the sheet is open and before any record is removed or added.
            SaveEnregistrement()

            colonne = 0
            NbCellulesLigne0 = 0
            NbCellulesLigne1 = 0

            ' Over columns 0 to 4, this counts the filled cells in row 0 (NbCellulesLigne0) and in
            ' row 1 (NbCellulesLigne1). The header test below uses these counts to
            ' pass over a lone title cell sitting above the real header.
            While colonne < 5
                colonne = colonne + 1
                If Trim(oSheet.getcellbyposition(colonne - 1, 0).String) <> "" Then NbCellulesLigne0 = NbCellulesLigne0 + 1
                If Trim(oSheet.getcellbyposition(colonne - 1, 1).String) <> "" Then NbCellulesLigne1 = NbCellulesLigne1 + 1
            End While


            ' Tries row 0 and then row 1 as the header. Column values found on row 0 are not
            ' reset, so they carry into the row 1 scan.
            For iLigneValide = 1 To 2
                i = 0
                While True
                    ' Headers are compared in lower case and trimmed, so "  TITRE " and "titre"
                    ' match alike.
                    entete = LCase(Trim(oSheet.getcellbyposition(i, iLigneValide - 1).String))
                    ' Skips blank cells. Reaching column 80 while skipping ends the scan, so a gap
                    ' of blanks running to column 80 marks the end of the header.
                    While entete = "" And i < 80
                        i = i + 1
                        entete = LCase(Trim(oSheet.getcellbyposition(i, iLigneValide - 1).String))
                    End While

                    ' Ends the scan on a non-blank cell too once i has reached 80, so at most
                    ' columns 0 to 79 are mapped.
                    If Not (i < 80) Then
                        Exit While
                    End If

                    ' Order matters because the first match wins. For example, a header "lien
                    ' titre" maps to the link, and "Titre original" fails the titre test on "ori"
                    ' and falls through to the "original" test.
                    If entete.Contains("lien") Then
                        ColLien = i + 1
                    ElseIf entete.Contains("titre") And Not entete.Contains("ori") Then
                        ColTitre = i + 1
                    ElseIf entete.Contains("public") Then
                        ColPublic = i + 1
                    ElseIf entete.Contains("support") Then
                        ColSupport = i + 1
                    ElseIf entete.Contains("genre") Then
                        ColGenre = i + 1
                    ElseIf entete = "vu" Then
                        ColVu = i + 1
                    ElseIf entete.Contains("possession") Then
                        ColPossession = i + 1
                    ElseIf (entete.Contains("nb") Or entete.Contains("nbre") Or entete.Contains("nombre")) And entete.Contains("exemplaire") Then
                        ColNbExemplaires = i + 1
                    ElseIf entete.Contains("code") And entete.Contains("ean") Then
                        ColEan = i + 1
                    ElseIf entete.Contains("chemin") Then
                        ColChemin = i + 1
                    ElseIf If(LIBELLE_PAYS = "", entete.Contains("pays"), entete.Contains(LCase(LIBELLE_PAYS))) Then
                        ColPays = i + 1
                    ElseIf entete.Contains("resum") Or entete.Contains("résum") Then
                        ColResume = i + 1
                    ElseIf entete.Contains("acteur") Then
                        ColActeurs = i + 1
                    ElseIf If(LIBELLE_PARTICULARITE = "", entete.Contains("particularit"), entete.Contains(LCase(LIBELLE_PARTICULARITE))) Then
                        ColParticularite = i + 1
                    ElseIf If(LIBELLE_APPRECIATION = "", entete.Contains("appreciat") Or entete.Contains("appréciat"), entete.Contains(LCase(LIBELLE_APPRECIATION))) Then
                        ColAppreciation = i + 1
                    ElseIf entete.Contains("realisat") Or entete.Contains("réalisat") Then
                        ColRealisateur = i + 1
                    ElseIf entete.Contains("original") Then
                        ColTitreOriginal = i + 1
                    ElseIf If(LIBELLE_DATEACQUISITION = "", entete.Contains("date") And entete.Contains("acquisition"), entete.Contains(LCase(LIBELLE_DATEACQUISITION))) Then
                        ColDateAcquisition = i + 1
                    ElseIf entete.Contains("prix") Then
                        ColPrix = i + 1
                    ElseIf entete.Contains("annee") Or entete.Contains("année") Then
                        ColAnnee = i + 1
                    ElseIf entete.Contains("durée") Or entete.Contains("duree") Then
                        ColDuree = i + 1
                    ElseIf If(LIBELLE_SCENARISTE = "", entete.Contains("scénar") Or entete.Contains("scenar"), entete.Contains(LCase(LIBELLE_SCENARISTE))) Then
                        ColScenariste = i + 1
                    ElseIf If(LIBELLE_RECOMPENSE = "", entete.Contains("récompense") Or entete.Contains("recompense"), entete.Contains(LCase(LIBELLE_RECOMPENSE))) Then
                        ColRecompense = i + 1
                    ElseIf If(LIBELLE_NOTESPERSO = "", entete.Contains("notes") And entete.Contains("perso"), entete.Contains(LCase(LIBELLE_NOTESPERSO))) Then
                        ColNotesPerso = i + 1
                    ElseIf If(LIBELLE_AACQUERIR = "", entete.Contains("a voir") Or entete.Contains("à voir") Or entete.Contains("_voir"), entete.Contains(LCase(LIBELLE_AACQUERIR))) Then
                        ColAVoir = i + 1
                    ElseIf entete.Contains("image") Then
                        ColImage = i + 1
                    Else
                        'si inconnu, ignorer la colonne
                    End If
                    ' Moves past the mapped cell; a later header matching the same test overwrites
                    ' the earlier column number, so the rightmost one wins.
                    i = i + 1
                End While

                ' A header row is accepted when at least one of these fourteen columns was found.
                ' Lien, Vu, Possession, EAN, Chemin, date, prix, année, exemplaires, notes, "à
                ' voir" and image alone do not qualify. Row 0 is still rejected when it has
                ' exactly one filled cell in columns 0 to 4 while row 1 has more than one.
                If Not (ColTitre = 0 And ColPublic = 0 And ColSupport = 0 And ColGenre = 0 And ColPays = 0 And ColResume = 0 And ColActeurs = 0 And ColParticularite = 0 And ColAppreciation = 0 And ColRealisateur = 0 And ColTitreOriginal = 0 And ColDuree = 0 And ColScenariste = 0 And ColRecompense = 0) Then
                    If Not (iLigneValide = 1 And NbCellulesLigne0 = 1 And NbCellulesLigne1 > 1) Then
                        DecalageLigne = iLigneValide - 1
                        Exit For
                    End If
                End If

            Next
            ' When the collection holds exactly one record and its title, director and actors are
            ' all empty, that blank record is deleted and the sequence is reset to 0 before
            ' importing. Any exception, for instance with no current row, is swallowed.
            If MonnaieTableAdapter.CountCollecType(NOM_COLLEC_COURANTE).Value = 1 Then
                Try
                    If MonnaieDataGridView.CurrentRow.Cells("Titre").Value = "" And MonnaieDataGridView.CurrentRow.Cells("Realisateur").Value = "" And MonnaieDataGridView.CurrentRow.Cells("Acteurs").Value = "" Then
                        MonnaieBindingSource.RemoveCurrent()
                        Validate()
                        MonnaieBindingSource.EndEdit()
                        MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
                        SequenceTableAdapter.MettreAJourSequence(0, NOM_COLLEC_COURANTE)
                    End If
                Catch ex2 As Exception
                End Try
            End If

            ' The progress window is shown even when no usable header was found; it is closed
            ' after the else branch's message.
            ProgressionImport.Show()
            ProgressionImport.Lb.Text = "Initialisation en cours - Veuillez patienter SVP"
            ProgressionImport.LabelPourcent.Text = "0 %"

            If ColTitre <> 0 Or ColPublic <> 0 Or ColSupport <> 0 Or ColGenre <> 0 Or ColPays <> 0 Or ColResume <> 0 Or ColActeurs <> 0 Or ColParticularite <> 0 Or ColAppreciation <> 0 Or ColRealisateur <> 0 Or ColTitreOriginal <> 0 Or ColDuree <> 0 Or ColScenariste <> 0 Or ColRecompense <> 0 Then
                ' Holds the first row number (ligneimportée + DecalageLigne) not to import; the
                ' insert loop stops before it.
                Dim iligneLimit As Integer = 0
                ligneimportée = 2
                While True
                    ' Only columns 0 to 7 are joined to judge a row, so a row whose data sits only
                    ' in column 8 or beyond counts as blank.
                    Ligne0val = Trim(oSheet.getcellbyposition(0, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(1, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(2, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(3, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(4, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(5, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(6, ligneimportée - 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(7, ligneimportée - 1 + DecalageLigne).String)
                    ' A row whose first eight cells together contain both marker texts ends the
                    ' data, so a footer row written there is not imported.
                    If Ligne0val.Contains("www.editeur-logiciel.example") And Ligne0val.Contains("Ma Vidéothèque") Then
                        iligneLimit = ligneimportée + DecalageLigne
                        Exit While
                    End If

                    ' A single blank row does not end the data: the next three rows are read too,
                    ' and only four blank rows in a row stop the scan.
                    If Ligne0val = "" Then
                        Dim ligne1val As String = Trim(oSheet.getcellbyposition(0, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(1, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(2, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(3, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(4, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(5, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(6, ligneimportée + DecalageLigne).String) & Trim(oSheet.getcellbyposition(7, ligneimportée + DecalageLigne).String)
                        If ligne1val = "" Then
                            Dim ligne2val As String = Trim(oSheet.getcellbyposition(0, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(1, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(2, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(3, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(4, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(5, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(6, ligneimportée + 1 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(7, ligneimportée + 1 + DecalageLigne).String)
                            If ligne2val = "" Then
                                Dim ligne3val As String = Trim(oSheet.getcellbyposition(0, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(1, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(2, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(3, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(4, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(5, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(6, ligneimportée + 2 + DecalageLigne).String) & Trim(oSheet.getcellbyposition(7, ligneimportée + 2 + DecalageLigne).String)
                                If ligne3val = "" Then
                                    ' For example, with the header on row 0 and data on 1-based
                                    ' rows 2 to 11, rows 12 to 15 are blank, so iligneLimit is 12
                                    ' and rows 2 to 11 are imported.
                                    iligneLimit = ligneimportée + DecalageLigne
                                    Exit While
                                End If
                            End If
                        End If
                    End If
                    ligneimportée = ligneimportée + 1
                End While

                ' Restarts numbering for the insert pass, which walks the same rows the end scan
                ' just measured.
                ligneimportée = 2
                ' With iligneLimit 12 and DecalageLigne 1, rows run while ligneimportée is 2 to
                ' 10, which are sheet rows 2 to 10 zero-based. The total shown below is then 12 -
                ' 1 - 2 = 9.
                While ligneimportée + DecalageLigne < iligneLimit
                    ' The record count is checked before each row. Once it exceeds 40 under these
                    ' conditions, the loop stops and the message reports ligneimportée - 2 rows
                    ' done so far.
                    If ComboBoxCategorie.Tag = "0" Or STATUTLICENCE = 1 Then
                        indeai = MonnaieTableAdapter.CountDeMonnaie
                        If indeai > 40 Then
                            Dim rep As String = MsgBox("La version d'évaluation est limitée à 40 fiches, toutes vidéothèques confondues." & vbCrLf & "Seules les" & Str(ligneimportée - 2) & " première(s) ligne(s) du fichier ont été importées" & vbCrLf & "Pour enlever cette limitation, vous devez acheter la version complète (nombre de fiches illimité)." & vbCrLf & "Désirez vous acheter la version complète ?", vbYesNo + vbDefaultButton1, "Version d'évaluation")
                            If rep = vbYes Then
                                CommanderPro.ShowDialog()
                            End If
                            Exit While
                        End If
                    End If
                    ' Re-sorts the grid by Num on every row, before the count check below.
                    MonnaieDataGridView.Sort(Num, System.ComponentModel.ListSortDirection.Ascending)
                    ' A second limit for STATUTLICENCE 3: above 85 records, with any of the three
                    ' conditions true, Showmsgpi is shown and the import stops.
                    If STATUTLICENCE = 3 Then
                        indeai = MonnaieTableAdapter.CountDeMonnaie
                        If indeai > 85 Then
                            If vval() = False Or VCOMP = False Or ComboBoxCategorie.Tag = "0" Then
                                Showmsgpi()
                                Exit While
                            End If
                        End If
                    End If


                    ' Every text field is cut to the MaxLength of the form control that edits it,
                    ' so an imported value never exceeds what that control accepts; Mid(s, 1, n)
                    ' keeps the first n characters.
                    If ColTitre > 0 Then
                        Titre = Trim(oSheet.getcellbyposition(ColTitre - 1, ligneimportée - 1 + DecalageLigne).String)
                        Titre = Mid(Titre, 1, TextBoxParticularite.MaxLength)
                    End If

                    If ColPublic > 0 Then
                        PublicVal = Trim(oSheet.getcellbyposition(ColPublic - 1, ligneimportée - 1 + DecalageLigne).String)
                        ' The four lookup-backed fields (public, support, genre and appreciation)
                        ' pass through RemplacerCrochet and lose every "^" before being matched
                        ' and stored.
                        PublicVal = RemplacerCrochet(PublicVal)
                        PublicVal = Replace(PublicVal, "^", "")
                        PublicVal = Mid(PublicVal, 1, PaysComboBox.MaxLength)
                    End If
                    If ColSupport > 0 Then
                        SupportVal = Trim(oSheet.getcellbyposition(ColSupport - 1, ligneimportée - 1 + DecalageLigne).String)
                        SupportVal = RemplacerCrochet(SupportVal)
                        SupportVal = Replace(SupportVal, "^", "")
                        SupportVal = Mid(SupportVal, 1, ComboBoxCategorie.MaxLength)
                    End If

                    If ColGenre > 0 Then
                        GenreVal = Trim(oSheet.getcellbyposition(ColGenre - 1, ligneimportée - 1 + DecalageLigne).String)
                        GenreVal = RemplacerCrochet(GenreVal)
                        GenreVal = Replace(GenreVal, "^", "")
                        GenreVal = Mid(GenreVal, 1, MatièreComboBox.MaxLength)
                    End If
                    If ColPays > 0 Then
                        PaysVal = Trim(oSheet.getcellbyposition(ColPays - 1, ligneimportée - 1 + DecalageLigne).String)
                        PaysVal = Mid(PaysVal, 1, TextBoxEtat.MaxLength)
                    End If
                    If ColResume > 0 Then
                        ResumeVal = Trim(oSheet.getcellbyposition(ColResume - 1, ligneimportée - 1 + DecalageLigne).String)
                        ResumeVal = Mid(ResumeVal, 1, NotesTextBox.MaxLength)
                    End If
                    If ColActeurs > 0 Then
                        ActeursVal = Trim(oSheet.getcellbyposition(ColActeurs - 1, ligneimportée - 1 + DecalageLigne).String)
                        ActeursVal = Mid(ActeursVal, 1, txtboxNbTirages.MaxLength)
                    End If
                    If ColParticularite > 0 Then
                        Particularite = Trim(oSheet.getcellbyposition(ColParticularite - 1, ligneimportée - 1 + DecalageLigne).String)
                        Particularite = Mid(Particularite, 1, TextBoxGraveur.MaxLength)
                    End If
                    If ColAppreciation > 0 Then
                        AppreciationVal = Trim(oSheet.getcellbyposition(ColAppreciation - 1, ligneimportée - 1 + DecalageLigne).String)
                        AppreciationVal = RemplacerCrochet(AppreciationVal)
                        AppreciationVal = Replace(AppreciationVal, "^", "")
                        AppreciationVal = Mid(AppreciationVal, 1, CouleurComboBox.MaxLength)
                    End If
                    If ColRealisateur > 0 Then
                        RealisateurVal = Trim(oSheet.getcellbyposition(ColRealisateur - 1, ligneimportée - 1 + DecalageLigne).String)
                        RealisateurVal = Mid(RealisateurVal, 1, TxtboxDiametre.MaxLength)
                    End If
                    If ColTitreOriginal > 0 Then
                        TitreOriginalVal = Trim(oSheet.getcellbyposition(ColTitreOriginal - 1, ligneimportée - 1 + DecalageLigne).String)
                        TitreOriginalVal = Mid(TitreOriginalVal, 1, TextBoxClasseur.MaxLength)
                    End If
                    If ColPrix > 0 Then
                        PrixVal = Trim(oSheet.getcellbyposition(ColPrix - 1, ligneimportée - 1 + DecalageLigne).String)
                        PrixVal = Mid(PrixVal, 1, ValeurEstimeeTextBox.MaxLength)
                    End If
                    If ColAnnee > 0 Then
                        AnneeVal = Trim(oSheet.getcellbyposition(ColAnnee - 1, ligneimportée - 1 + DecalageLigne).String)
                        AnneeVal = Mid(AnneeVal, 1, txtBoxPosition.MaxLength)
                    End If
                    If ColLien > 0 Then
                        LienVal = Trim(oSheet.getcellbyposition(ColLien - 1, ligneimportée - 1 + DecalageLigne).String)
                        LienVal = Mid(LienVal, 1, txtboxPoid.MaxLength)
                    End If
                    If ColDuree > 0 Then
                        Duree = Trim(oSheet.getcellbyposition(ColDuree - 1, ligneimportée - 1 + DecalageLigne).String)
                        Duree = Mid(Duree, 1, TxtBoxPage.MaxLength)
                    End If
                    If ColScenariste > 0 Then
                        ScenaristeVal = Trim(oSheet.getcellbyposition(ColScenariste - 1, ligneimportée - 1 + DecalageLigne).String)
                        ScenaristeVal = Mid(ScenaristeVal, 1, txtboxRangee.MaxLength)
                    End If
                    If ColRecompense > 0 Then
                        RecompenseVal = Trim(oSheet.getcellbyposition(ColRecompense - 1, ligneimportée - 1 + DecalageLigne).String)
                        RecompenseVal = Mid(RecompenseVal, 1, TextBoxRecompense.MaxLength)
                    End If


                    ' Val reads only a leading number, so "3 copies" gives 3 and "abc" gives 0;
                    ' the result is later passed through CInt.
                    If ColNbExemplaires > 0 Then
                        NbExemplairesVal = Trim(oSheet.getcellbyposition(ColNbExemplaires - 1, ligneimportée - 1 + DecalageLigne).String)
                        NbExemplairesVal = Val(Mid(NbExemplairesVal, 1, QuantitéTextBox.MaxLength)).ToString
                    End If

                    If ColPossession > 0 Then
                        PossessionVal = Trim(oSheet.getcellbyposition(ColPossession - 1, ligneimportée - 1 + DecalageLigne).String)
                        ' Only "oui" in any case gives "1"; "Yes", "1", "x" or a blank cell all
                        ' give "0". The Vu and à voir columns follow the same rule.
                        If LCase(PossessionVal) = "oui" Then
                            PossessionVal = "1"
                        Else
                            PossessionVal = "0"
                        End If

                    End If
                    If ColNotesPerso > 0 Then
                        NotesPerso = Trim(oSheet.getcellbyposition(ColNotesPerso - 1, ligneimportée - 1 + DecalageLigne).String)
                        NotesPerso = Mid(NotesPerso, 1, TextBoxCommentaires.MaxLength)
                    End If

                    If ColVu > 0 Then
                        VuVal = Trim(oSheet.getcellbyposition(ColVu - 1, ligneimportée - 1 + DecalageLigne).String)
                        If LCase(VuVal) = "oui" Then
                            VuVal = "1"
                        Else
                            VuVal = "0"
                        End If
                    End If
                    If ColAVoir > 0 Then
                        AVoirVal = Trim(oSheet.getcellbyposition(ColAVoir - 1, ligneimportée - 1 + DecalageLigne).String)
                        If LCase(AVoirVal) = "oui" Then
                            AVoirVal = "1"
                        Else
                            AVoirVal = "0"
                        End If
                    End If
                    If ColChemin > 0 Then
                        Chemin = Trim(oSheet.getcellbyposition(ColChemin - 1, ligneimportée - 1 + DecalageLigne).String)
                        Chemin = Mid(Chemin, 1, TextBoxChemin.MaxLength)
                    End If
                    If ColEan > 0 Then
                        CoteEan = Trim(oSheet.getcellbyposition(ColEan - 1, ligneimportée - 1 + DecalageLigne).String)
                        CoteEan = RemplacerCrochet(CoteEan)
                        ' Dashes and spaces are removed, so "978-2-07 036024-5" is stored as
                        ' "9782070360245", provided RemplacerCrochet leaves it unchanged.
                        CoteEan = Replace(Replace(Replace(CoteEan, "^", ""), "-", ""), " ", "")
                        CoteEan = Mid(CoteEan, 1, TextBoxEAN.MaxLength)
                    End If
                    ' The image path is not truncated; it is used only after the insert and only
                    ' when the file exists.
                    If ColImage > 0 Then
                        CheminImage = Trim(oSheet.getcellbyposition(ColImage - 1, ligneimportée - 1 + DecalageLigne).String)
                    End If
                    If ColDateAcquisition > 0 Then
                        Try
                            ' The parsed date is kept as text and converted back with CDate at
                            ' insert time. An unparsable or blank cell raises and is caught below.
                            DateAchatImport = Convert.ToDateTime(Trim(oSheet.getcellbyposition(ColDateAcquisition - 1, ligneimportée - 1 + DecalageLigne).String))
                        Catch ex2 As Exception
                            ' Nothing compares equal to "" in Visual Basic, so a failed parse
                            ' sends the row to the insert without a date.
                            DateAchatImport = Nothing
                        End Try
                    End If

                    ' The same command object is reused for all four lookups on every row; its
                    ' parameters are cleared before each use.
                    ObjCommand.Connection = ObjConnection
                    ObjCommand.CommandType = CommandType.Text
                    Try
                        ' Each of the four lookups inserts the value into its table only when no
                        ' existing row matches it with LIKE. The pairs are PublicVal to Pays,
                        ' SupportVal to Categorie, GenreVal to Matière and AppreciationVal to Couleur.
                        ' The INSERT reuses the parameter bound for the SELECT. Errors are ignored
                        ' so that the film row is still inserted.
                        If PublicVal <> "" Then
                            ObjCommand.Parameters.Clear()
                            ObjCommand.Parameters.AddWithValue("?", PublicVal)
                            ObjCommand.CommandText = "SELECT * FROM Pays where Pays like ?;"
                            ObjDataReader = ObjCommand.ExecuteReader()
                            If ObjDataReader.HasRows = False Then
                                PublicAjoute = True
                                ObjDataReader.Close()
                                ObjCommand.CommandText = "INSERT INTO Pays (Pays) VALUES (?)"
                                ObjCommand.ExecuteNonQuery()
                            Else
                                ObjDataReader.Close()
                            End If
                        End If
                    Catch ex2 As Exception
                    End Try
                    Try
                        If SupportVal <> "" Then
                            ObjCommand.Parameters.Clear()
                            ObjCommand.Parameters.AddWithValue("?", SupportVal)
                            ObjCommand.CommandText = "SELECT * FROM Categorie where Categorie like ?;"
                            ObjDataReader = ObjCommand.ExecuteReader()
                            If ObjDataReader.HasRows = False Then
                                SupportAjoute = True
                                ObjDataReader.Close()
                                ObjCommand.CommandText = "INSERT INTO Categorie (Categorie) VALUES (?)"
                                ObjCommand.ExecuteNonQuery()
                            Else
                                ObjDataReader.Close()
                            End If
                        End If
                    Catch ex2 As Exception
                    End Try
                    Try
                        If GenreVal <> "" Then
                            ObjCommand.Parameters.Clear()
                            ObjCommand.Parameters.AddWithValue("?", GenreVal)
                            ObjCommand.CommandText = "SELECT * FROM Matière where Matière like ?;"
                            ObjDataReader = ObjCommand.ExecuteReader()
                            If ObjDataReader.HasRows = False Then
                                GenreAjoute = True
                                ObjDataReader.Close()
                                ObjCommand.CommandText = "INSERT INTO Matière (Matière) VALUES (?)"
                                ObjCommand.ExecuteNonQuery()
                            Else
                                ObjDataReader.Close()
                            End If
                        End If
                    Catch ex2 As Exception
                    End Try
                    Try
                        If AppreciationVal <> "" Then
                            ObjCommand.Parameters.Clear()
                            ObjCommand.Parameters.AddWithValue("?", AppreciationVal)
                            ObjCommand.CommandText = "SELECT * FROM Couleur where Couleur like ?;"
                            ObjDataReader = ObjCommand.ExecuteReader()
                            If ObjDataReader.HasRows = False Then
                                AppreciationAjoutee = True
                                ObjDataReader.Close()
                                ObjCommand.CommandText = "INSERT INTO Couleur (Couleur) VALUES (?)"
                                ObjCommand.ExecuteNonQuery()
                            Else
                                ObjDataReader.Close()
                            End If
                        End If
                    Catch ex2 As Exception
                    End Try

                    ' Without an exemplaires column, the configured default is used unless it is
                    ' "None", in which case the count is 0.
                    If ColNbExemplaires <= 0 Then
                        If NBEXEMPLAIRES_DEFAUT <> "None" Then
                            NbExemplairesVal = NBEXEMPLAIRES_DEFAUT
                        Else
                            NbExemplairesVal = "0"
                        End If
                    End If
                    ' Without a possession column, the flag is 1 only when the default is exactly
                    ' "Oui".
                    If ColPossession <= 0 Then
                        If POSSESSION_DEFAUT = "Oui" Then
                            PossessionVal = "1"
                        Else
                            PossessionVal = "0"
                        End If
                    End If

                    ' Incremented before the progress update, so after the first row the display
                    ' reads 1 of n.
                    ligneimportée = ligneimportée + 1

                    ProgressionImport.Show()
                    ' The divisor (iligneLimit - DecalageLigne - 2) is the row total and is at
                    ' least 1 inside the loop. For example, 3 rows done out of 10 sets the bar to
                    ' 30.
                    ProgressionImport.ProgressBar1.Value = ((ligneimportée - 2) / (iligneLimit - DecalageLigne - 2)) * 100
                    ProgressionImport.Lb.Text = Trim((ligneimportée - 2).ToString) & " lignes importées sur " & (iligneLimit - DecalageLigne - 2).ToString
                    ProgressionImport.LabelPourcent.Text = Math.Round(((ligneimportée - 2) / (iligneLimit - DecalageLigne - 2)) * 100).ToString & " %"

                    ProgressionImport.Select()
                    ProgressionImport.Refresh()

                    Try
                        ' The new record number is ScalarQuery's result for the collection plus
                        ' one; it is tried twice, then falls back to 1.
                        NumVal = MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE) + 1
                    Catch ex2 As Exception
                        Try
                            NumVal = MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE) + 1
                        Catch ex3 As Exception
                            NumVal = 1
                        End Try
                    End Try

                    Try
                        ' With a date, the dated insert is tried first; if CDate or that insert
                        ' fails, the same row is inserted without the date instead.
                        If DateAchatImport <> "" Then
                            Try
                                MonnaieTableAdapter.InsertDepuisExcel_1(NumVal, NOM_COLLEC_COURANTE, Titre, PublicVal, SupportVal, GenreVal, PaysVal, ResumeVal, ActeursVal, Particularite, AppreciationVal, RealisateurVal, TitreOriginalVal, CInt(NbExemplairesVal), CInt(PossessionVal), CDate(DateAchatImport), PrixVal, AnneeVal, LienVal, Duree, ScenaristeVal, RecompenseVal, CInt(VuVal), CoteEan, CInt(AVoirVal), NotesPerso, Chemin)
                            Catch
                                MonnaieTableAdapter.InsertDepuisExcel_2SansDate(NumVal, NOM_COLLEC_COURANTE, Titre, PublicVal, SupportVal, GenreVal, PaysVal, ResumeVal, ActeursVal, Particularite, AppreciationVal, RealisateurVal, TitreOriginalVal, CInt(NbExemplairesVal), CInt(PossessionVal), PrixVal, AnneeVal, LienVal, Duree, ScenaristeVal, RecompenseVal, CInt(VuVal), CoteEan, CInt(AVoirVal), NotesPerso, Chemin)
                            End Try
                        Else
                            MonnaieTableAdapter.InsertDepuisExcel_2SansDate(NumVal, NOM_COLLEC_COURANTE, Titre, PublicVal, SupportVal, GenreVal, PaysVal, ResumeVal, ActeursVal, Particularite, AppreciationVal, RealisateurVal, TitreOriginalVal, CInt(NbExemplairesVal), CInt(PossessionVal), PrixVal, AnneeVal, LienVal, Duree, ScenaristeVal, RecompenseVal, CInt(VuVal), CoteEan, CInt(AVoirVal), NotesPerso, Chemin)
                        End If
                        ' The Sequence follows the numbers given, so the next new record comes after the imported ones.
                        SequenceTableAdapter.MettreAJourSequence(NumVal, NOM_COLLEC_COURANTE)
                    Catch
                        nbErreurs = nbErreurs + 1
                    End Try

                    ' Image errors are ignored and do not add to nbErreurs, so the record stays
                    ' counted as a success.
                    Try
                        If CheminImage <> "" Then
                            If My.Computer.FileSystem.FileExists(CheminImage) Then
                                InsertImage(NumVal, NOM_COLLEC_COURANTE, CheminImage)
                            End If
                        End If
                    Catch
                    End Try

                End While
            Else
                MsgBox("Le fichier ne contient aucune colonne à importer." & vbCrLf & vbCrLf & "-Le tableau doit contenir au moins une colonne ayant pour titre TITRE, AUTEUR, EDITEUR, GENRE, COLLECTION, ou ISBN" & vbCrLf & vbCrLf & "-L'entête (titres des colonnes) doit obligatoirement être située sur la toute première ligne du tableau.", MsgBoxStyle.OkOnly)
            End If
            ' Closing the document with True lets Calc close it even if the document would
            ' otherwise veto the close.
            ProgressionImport.Close()
            oDocument.close(True)

            ' Each drop-down list is reloaded only when at least one new value was added to its
            ' lookup table during the import.
            If PublicAjoute = True Then
                RafraichirListePublic()
            End If
            If SupportAjoute = True Then
                RafraichirListeSupport()
            End If
            If GenreAjoute = True Then
                RafraichirListeGenre()
            End If
            If AppreciationAjoutee = True Then
                RafraichirListeAppreciation()
            End If
            ' The grid's data is reloaded from the database for the current collection, with one
            ' retry on failure.
            Try
                MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            Catch
                MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            End Try

            MonnaieTableAdapter.Dispose()

            ' The number shown leaves out the failed inserts, counted apart. The message appears
            ' only when processed rows outnumber nbErreurs.
            If ligneimportée - 2 - nbErreurs > 0 Then
                ' For example, 10 processed rows with 2 failed inserts give "8 ligne(s)
                ' importée(s) avec succès" followed by "2 ligne(s) en erreur".
                AfficherTout(True)
                MsgBox(Str(ligneimportée - 2 - nbErreurs) & " ligne(s) importée(s) avec succès" & If(nbErreurs > 0, vbCrLf & Str(nbErreurs) & " ligne(s) en erreur", ""))
            End If


        End If
        ' Also reached when the file dialog is cancelled, which is why the connection opened at
        ' the start is closed here rather than inside the If.
        ObjConnection.Close()

    End Sub


End Class
