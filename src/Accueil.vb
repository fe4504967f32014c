' Runs the main window of a collection catalogue kept in a Jet (.mdb) database, from start-up to
' saving, copying and showing records. Load first calls init_accueil_load, which settles the
' database folder and file, points every table adapter at one connection string, and picks or
' creates the current collection. It then fills the lookup tables and the Monnaie records, reads
' the registry settings, and scales and places the controls for the screen. The other methods
' share the MonnaieBindingSource position and module-wide settings such as NOM_COLLEC_COURANTE and
' CNXSTRING. They also rely on the start layout saved in POSITIONS_DESIGNER and LIBELLES_DESIGNER,
' so init_accueil_load must run before any of them.
Imports System.IO
Imports System.ComponentModel
Imports System.Threading
Imports System.Runtime.InteropServices
Imports Imazen.WebP


Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    Public Sub init_accueil_load()

        ' Unless the PREMLANCV1.40 flag is Y, the saved HI and LI values are dropped; each delete
        ' is guarded because DeleteSetting raises an error when the key does not exist.
        If GetSetting("MlongP", "ListItem", "PREMLANCV1.40", "N") <> "Y" Then
            If GetSetting("MlongP", "ListItem", "HI", "") <> "" Then DeleteSetting("MlongP", "ListItem", "HI")
            If GetSetting("MlongP", "ListItem", "LI", "") <> "" Then DeleteSetting("MlongP", "ListItem", "LI")
        End If

        Dim objectFSO As IO.DirectoryInfo
        Dim Seq As String


        ' The database folder comes from the CHB setting; without one it is FilmsPro\Data under
        ' the local application data folder.
        CHEMIN_BASE = GetSetting("MlongP", "ListItem", "CHB", Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\FilmsPro\Data")
        Dim LocalPathAppData = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

        ' The default folder is created even when CHB points elsewhere, so the default location
        ' always exists.
        If Not My.Computer.FileSystem.DirectoryExists(LocalPathAppData & "\FilmsPro\Data") Then
            objectFSO = New IO.DirectoryInfo(LocalPathAppData)
            objectFSO.CreateSubdirectory("FilmsPro\Data")
        End If

        Dim reponse As String
        ' The loop rereads CHEMIN_BASE after each ChangerChemin dialog and ends only when that
        ' folder exists; answering No stops the whole program with End.
        Do While Not My.Computer.FileSystem.DirectoryExists(CHEMIN_BASE)
            reponse = MsgBox("Le dossier " & CHEMIN_BASE & " est introuvable ou inaccessible." & vbCrLf & "Voulez-vous modifier le dossier de la base de données ?" & vbCrLf & vbCrLf & "(si vous répondez Non, veuillez rendre ce dossier acccessible avant de relancer l'application).", MsgBoxStyle.YesNo, "Dossier introuvable ou inaccessible")
            If reponse = vbYes Then
                ChangerChemin.ShowDialog()
            Else
                End
            End If
        Loop
        ' A missing database is copied from the empty one installed beside the program; a failed
        ' copy opens ChangerChemin and the loop tries again with whatever folder is then current.
        Do While Not My.Computer.FileSystem.FileExists(CHEMIN_BASE & "\DataMoviesDB.mdb")
            If Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\DataMoviesDB.mdb") Then
                MsgBox("Fichier manquant. Veuillez réinstaller l'application")
                End
            End If
            Try
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\DataMoviesDB.mdb", CHEMIN_BASE & "\DataMoviesDB.mdb")
            Catch ex As Exception
                MsgBox("Impossible de copier la base DataMoviesDB.mdb dans le dossier " & CHEMIN_BASE & vbCrLf & "Veuillez corriger le problème ou changer de dossier.")
                ChangerChemin.ShowDialog()
            End Try
        Loop


        If My.Computer.FileSystem.FileExists(CHEMIN_BASE & "\DataMoviesDB.mdb") = False Then
            MsgBox("la base de données n'est pas accessible")
            ChangerChemin.ShowDialog()
        End If


        ' One connection string serves every adapter, and it must be set before any Fill below, or
        ' the adapters would use their built-in connection.
        CNXSTRING = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CHEMIN_BASE & "\DataMoviesDB.mdb"


        'changer la chaine de connection .
        Me.MonnaieTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.PaysTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.CategorieTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.CouleurTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.EtatTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.MatièreTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.DevisesTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.SequenceTableAdapter.Connection.ConnectionString = CNXSTRING

        ' Without a stored NCC, the default collection name depends on VCOMP.
        If Not VCOMP Then
            NOM_COLLEC_COURANTE = GetSetting("MlongP", "ListItem", "NCC", "films demo")
        Else
            NOM_COLLEC_COURANTE = GetSetting("MlongP", "ListItem", "NCC", "Mes Films")
        End If
        ' An empty MaxSeq result means the collection has no row in Sequence. The code then
        ' switches to the collection that CollecMax gives and saves it as NCC, or creates the
        ' collection with sequence 0 when there is none. In either case the Shown handler is asked
        ' to offer another collection.
        Try
            ' Each failing call here and in the Fill blocks below is tried once more; a second
            ' failure reaches the outer handler.
            Try
                Seq = SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE).ToString
            Catch
                Seq = SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE).ToString
            End Try
            If Seq = "" Then
                If SequenceTableAdapter.CollecMax IsNot Nothing Then
                    NOM_COLLEC_COURANTE = SequenceTableAdapter.CollecMax.ToString
                    SaveSetting("MlongP", "ListItem", "NCC", NOM_COLLEC_COURANTE)
                Else
                    If SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE).ToString = "" Then
                        SequenceTableAdapter.CreerNewCollection(0, NOM_COLLEC_COURANTE, "")
                    End If
                End If
                PROPOSER_OUVRIR_COLLECTION = True
            End If
        Catch ex As Exception
            ' The error is shown, the Secours dialog opens and the message is reported through
            ' EnvoyerPHP2; loading then goes on.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Title:="Erreur de fichiers")
            Secours.ShowDialog()
            EnvoyerPHP2("Pb_SequenceTableAdapter.MaxSeq", ex.Message)
        End Try
        Try
            Try
                ' Each lookup table is filled in its own Try block, so a failure in one still lets
                ' the others load.
                Me.SequenceTableAdapter.Fill(Me.MonnaieDBDataSet.Sequence)
            Catch
                Me.SequenceTableAdapter.Fill(Me.MonnaieDBDataSet.Sequence)
            End Try
            SequenceTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("Pb_SequenceTableAdapter.fill", ex.Message)
        End Try


        Try
            Try
                Me.EtatTableAdapter.Fill(Me.MonnaieDBDataSet.Etat)
            Catch
                Me.EtatTableAdapter.Fill(Me.MonnaieDBDataSet.Etat)
            End Try
            EtatTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("EtatTableAdapter.Fill", ex.Message)
        End Try


        Try
            Try
                Me.CategorieTableAdapter.Fill(Me.MonnaieDBDataSet.Categorie)
            Catch
                Me.CategorieTableAdapter.Fill(Me.MonnaieDBDataSet.Categorie)
            End Try
            CategorieTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("CategorieTableAdapter.Fill", ex.Message)
        End Try

        Try
            Try
                Me.DevisesTableAdapter.Fill(Me.MonnaieDBDataSet.Devises)
            Catch
                Me.DevisesTableAdapter.Fill(Me.MonnaieDBDataSet.Devises)
            End Try
            DevisesTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("DevisesTableAdapter.Fill", ex.Message)
        End Try

        Try
            Try
                Me.MatièreTableAdapter.Fill(Me.MonnaieDBDataSet.Matière)
            Catch
                Me.MatièreTableAdapter.Fill(Me.MonnaieDBDataSet.Matière)
            End Try
            MatièreTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("MatièreTableAdapter.Fill", ex.Message)
        End Try

        Try
            Try
                Me.PaysTableAdapter.Fill(Me.MonnaieDBDataSet.Pays)
            Catch
                Me.PaysTableAdapter.Fill(Me.MonnaieDBDataSet.Pays)
            End Try
            PaysTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("PaysTableAdapter.Fill", ex.Message)
        End Try
        Try
            Try
                Me.CouleurTableAdapter.Fill(Me.MonnaieDBDataSet.Couleur)
            Catch
                Me.CouleurTableAdapter.Fill(Me.MonnaieDBDataSet.Couleur)
            End Try

            CouleurTableAdapter.Dispose()
        Catch ex As Exception
            Secours.ShowDialog()
            EnvoyerPHP2("CouleurTableAdapter.Fill", ex.Message)
        End Try
        Try
            Try
                ' The records are loaded for the current collection only.
                Me.MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            Catch
                Me.MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            End Try

        Catch ex As Exception
            ' When loading the records still fails after the retry, the database is compacted and
            ' the load tried once more; Secours opens only if that last try also fails.
            EnvoyerPHP2("ERREUR_FillByCOLLECTYPE_On_compacte", ex.Message)
            Compacter_la_Base(False, False)
            Try
                Me.MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
                EnvoyerPHP2("OK_apres_compactage", "")
            Catch exc As Exception
                EnvoyerPHP2("TOUJOURS_ERREUR_APRES_COMPACTAGE", exc.Message)
                Secours.ShowDialog()
            End Try

        End Try

        MonnaieTableAdapter.Dispose()

        ' The grid starts sorted by the Num column, ascending.
        MonnaieDataGridView.Sort(Num, ListSortDirection.Ascending)
        POSSESSION_DEFAUT = GetSetting("MlongP", "ListItem", "PoD", "Oui")
        NBEXEMPLAIRES_DEFAUT = GetSetting("MlongP", "ListItem", "PD", "1")
        PARTICULARITE_DEFAUT = GetSetting("MlongP", "ListItem", "DD", "None")
        AACHETER_DEFAUT = GetSetting("MlongP", "ListItem", "CD", "None")
        SUPPORT_DEFAUT = GetSetting("MlongP", "ListItem", "ED", "None")
        DATE_DEFAUT = GetSetting("MlongP", "ListItem", "DaD", "O")
        SYMBOLE_DEVISE = GetSetting("MlongP", "ListItem", "SDEV", "€")

        ' Val turns a non-numeric NTH into 0, so a bad value selects theme 0 rather than failing.
        NUMERO_THEME = CInt(Val(GetSetting("MlongP", "ListItem", "NTH", "5")))
        MODE_AFFICHAGE_IMAGE = GetSetting("MlongP", "ListItem", "MAI", "0")
        AFFICHAGE_BORDURE_IMAGE = CBool(GetSetting("MlongP", "ListItem", "ABI", "False"))
        BACK_COULEUR_IMAGE = GetSetting("MlongP", "ListItem", "CFI", "Blanc")

        Dim i As Integer
        ' Colour slots 1 to 9 are read, and a CCO value of 1 marks a slot as checked.
        For i = 1 To 9
            COULEUR(i) = GetSetting("MlongP", "ListItem", "CO" & i, "")
            CHECK_COULEUR(i) = GetSetting("MlongP", "ListItem", "CCO" & i, "0") = "1"
        Next

        Change_Theme(NUMERO_THEME, COULEUR(1), COULEUR(2), COULEUR(3), COULEUR(4), COULEUR(5), COULEUR(6), COULEUR(7), COULEUR(8), COULEUR(9))
        ' The background is read again with a default that depends on the theme. A stored CFI wins
        ' either way; without one, themes 0, 2, 5 and 7 get Blanc and every other theme gets Gris.
        If NUMERO_THEME = 0 Or NUMERO_THEME = 2 Or NUMERO_THEME = 5 Or NUMERO_THEME = 7 Then
            BACK_COULEUR_IMAGE = GetSetting("MlongP", "ListItem", "CFI", "Blanc")
        Else
            BACK_COULEUR_IMAGE = GetSetting("MlongP", "ListItem", "CFI", "Gris")
        End If

        LECTURE_SEULE = CBool(GetSetting("MlongP", "ListItem", "LEC", "False"))
        CASE_LECTURE_SEULE_COCHEE = LECTURE_SEULE

        LECTURE_SEULE_PRETS = CBool(GetSetting("MlongP", "ListItem", "LECP", "False"))
        CASE_LECTURE_SEULE_PRETS_COCHEE = LECTURE_SEULE_PRETS


        LIBELLE_PAYS = GetSetting("MlongP", "ListItem", "LIB1", "")
        LIBELLE_APPRECIATION = GetSetting("MlongP", "ListItem", "LIB2", "")
        LIBELLE_DATEACQUISITION = GetSetting("MlongP", "ListItem", "LIB3", "")
        LIBELLE_NOTESPERSO = GetSetting("MlongP", "ListItem", "LIB4", "")
        LIBELLE_RECOMPENSE = GetSetting("MlongP", "ListItem", "LIB5", "")
        LIBELLE_AACQUERIR = GetSetting("MlongP", "ListItem", "LIB6", "")
        LIBELLE_PARTICULARITE = GetSetting("MlongP", "ListItem", "LIB7", "")
        LIBELLE_SCENARISTE = GetSetting("MlongP", "ListItem", "LIB8", "")

        LibellePersonnalise()

        ' In the VCOMP build, read-only modes are cleared both in memory and in the registry
        ' unless RCD is 1.
        If VCOMP Then
            If GetSetting("MlongP", "ListItem", "RCD", "0") <> "1" Then
                SaveSetting("MlongP", "ListItem", "LEC", "False")
                SaveSetting("MlongP", "ListItem", "LECP", "False")
                LECTURE_SEULE = False
                CASE_LECTURE_SEULE_COCHEE = False
                LECTURE_SEULE_PRETS = False
                CASE_LECTURE_SEULE_PRETS_COCHEE = False
            End If
        End If

        ' UserLectureSeulePrets applies UserLectureSeule itself before reopening the loan
        ' controls.
        If LECTURE_SEULE Then UserLectureSeule()
        If LECTURE_SEULE_PRETS Then UserLectureSeulePrets()

        ' The factor compares PictureSite with a 29-pixel reference and the screen with a 1024
        ' width. With PictureSite at 29, a 1280-wide screen gives 1.25, and a 1920 screen gives
        ' 1.875, which the cap brings down to 1.25. No floor is applied, so the value can fall
        ' below 1.
        SCALEFACTORX = CSng(29 / Me.PictureSite.Width * Screen.PrimaryScreen.Bounds.Width / 1024)

        If SCALEFACTORX > 1.25 Then SCALEFACTORX = CSng(1.25)

        ' The vertical factor is kept between 1 and 1.075. With PictureSite at 29 pixels high, a
        ' 768-high screen gives about 0.985, raised to 1, and a 1080-high screen gives about
        ' 1.385, capped at 1.075.
        SCALEFACTORY = CSng(29 / Me.PictureSite.Height * Screen.PrimaryScreen.Bounds.Height / 780)

        If (SCALEFACTORY > 1.075) Then SCALEFACTORY = CSng(1.075)
        If (SCALEFACTORY < 1) Then SCALEFACTORY = 1

        Dim ctrl As Control


        ' Only these control types are moved and widened here; picture boxes are moved one by one
        ' just below.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or TypeOf ctrl Is DateTimePicker Or TypeOf ctrl Is Label Or TypeOf ctrl Is Button _
            Or TypeOf ctrl Is CheckBox Or TypeOf ctrl Is GroupBox Then
                '   CORRECTION DES POSITIONS EN X pour prendre en compte le redimensionnement
                ctrl.Left = CInt(ctrl.Left * SCALEFACTORX)
                ' DateTimePicker1 is moved but keeps its width.
                If ctrl.Name <> DateTimePicker1.Name Then
                    ctrl.Width = CInt(ctrl.Width * SCALEFACTORX)
                End If
            End If
        Next
        PictureBox1.Left = CInt(PictureBox1.Left * SCALEFACTORX)
        AversPictureBox.Left = CInt(AversPictureBox.Left * SCALEFACTORX)

        ' When the screen shrinks the layout, these three buttons are widened by 10% so their
        ' captions stay readable.
        If SCALEFACTORX < 1 Then
            BtAvers.Width = CInt(BtAvers.Width * 1.1)
            Button_Sup_Image.Width = CInt(Button_Sup_Image.Width * 1.1)
            Button_Paste.Width = CInt(Button_Paste.Width * 1.1)
        End If

        TextBoxCollecCourante.Width = CInt(TextBoxCollecCourante.Width * SCALEFACTORX)
        ' LabelAfficherTout is centred over the collection box. With the box at Left 400 and Width
        ' 200, and the label 100 wide, the label goes to 450.
        LabelAfficherTout.Left = CInt(TextBoxCollecCourante.Left + (TextBoxCollecCourante.Width - LabelAfficherTout.Width) / 2)
        ' The search icon sits just left of the collection box, and the search box takes the
        ' collection box's place, 2 pixels wider.
        PictureBoxSearch.Left = TextBoxCollecCourante.Left - PictureBoxSearch.Width + 0
        TextBoxSearch.Left = TextBoxCollecCourante.Left
        TextBoxSearch.Width = TextBoxCollecCourante.Width + 2

        RX = Screen.PrimaryScreen.Bounds.Width
        RY = Screen.PrimaryScreen.Bounds.Height

        ' A large screen on which the form would still not fit with the large font is reported
        ' through EnvoyerPHP2, with the numbers behind the choice.
        If RX > 1530 And RY > 950 And Not (Me.Width * 1.04 < Screen.PrimaryScreen.WorkingArea.Width * 29 / Me.PictureSite.Width) Then
            EnvoyerPHP2("SECURITE petite police", RX.ToString & "x" & RY.ToString() & "-PictureSite.Width=" & Me.PictureSite.Width.ToString)
            EnvoyerPHP2("1.06*Me.Width: " & (1.04 * Me.Width).ToString, ".WorkingArea.Width * 29 / PictureSite.Width: " & (Screen.PrimaryScreen.WorkingArea.Width * 29 / Me.PictureSite.Width).ToString)
        End If

        ' The large font is used only above 1530x950, and only when the form, widened by 4%, fits
        ' within the working area scaled by the same 29-pixel ratio. With PictureSite at 29, a
        ' 1920 working area and a form 1200 wide, 1248 is less than 1920, so the large font is
        ' chosen.
        If (RX > 1530 And RY > 950) And (Me.Width * 1.04 < Screen.PrimaryScreen.WorkingArea.Width * 29 / Me.PictureSite.Width) Then
            POLICE = "grand"
        Else
            POLICE = "Petit"
        End If

        If POLICE = "grand" Then
            Me.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

            NotesTextBox.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            TextBoxCommentaires.Font = New Font("Microsoft Sans Serif", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            DateTimePicker1.Left = DateTimePicker1.Left - 2

            ' With the large font, every listed control except Label1 moves up 5 pixels.
            For Each ctrl In Me.Controls
                If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or TypeOf ctrl Is DateTimePicker Or TypeOf ctrl Is Label Or TypeOf ctrl Is Button _
                Or TypeOf ctrl Is CheckBox Or TypeOf ctrl Is GroupBox Or TypeOf ctrl Is PictureBox Then
                    If ctrl.Name <> Label1.Name Then
                        '   CORRECTION DES POSITIONS EN Y 
                        ctrl.Top = ctrl.Top - 5
                    End If
                End If
            Next
        Else

        End If

        ' Any change of resolution or scale factor since the last run drops the saved window,
        ' group and column layout and resets the controls. LRX and LRY default to the current
        ' values, so they never differ on a first run. LREC has no default, so a first run always
        ' compares against an empty string and always resets.
        If RX.ToString <> GetSetting("MlongP", "ListItem", "LRX", RX.ToString) Or RY.ToString <> GetSetting("MlongP", "ListItem", "LRY", RY.ToString) _
            Or SCALEFACTORX.ToString <> GetSetting("MlongP", "ListItem", "LREC") Then
            If GetSetting("MlongP", "ListItem", "HI", "") <> "" Then DeleteSetting("MlongP", "ListItem", "HI")
            If GetSetting("MlongP", "ListItem", "LI", "") <> "" Then DeleteSetting("MlongP", "ListItem", "LI")
            If GetSetting("MlongP", "ListItem", "GBW", "") <> "" Then DeleteSetting("MlongP", "ListItem", "GBW")
            If GetSetting("MlongP", "ListItem", "GBL", "") <> "" Then DeleteSetting("MlongP", "ListItem", "GBL")
            If GetSetting("MlongP", "ListItem", "LARG", "") <> "" Then DeleteSetting("MlongP", "ListItem", "LARG")
            If GetSetting("MlongP", "ListItem", "HAUT", "") <> "" Then DeleteSetting("MlongP", "ListItem", "HAUT")

            largeurMinimaleColonnes()
            ReinitialiserPositionsControles()
        End If

        SaveSetting("MlongP", "ListItem", "LREC", SCALEFACTORX.ToString)

        SaveSetting("MlongP", "ListItem", "LRX", RX.ToString)
        SaveSetting("MlongP", "ListItem", "LRY", RY.ToString)
        ' The large font counts the screen as 1.0909 times shorter. A 1080-high screen gives about
        ' 990 with the large font, hence 0.95, and 1080 with the small font, hence 1. A 720-high
        ' screen gives 0.9.
        Dim DIVVERTI As Double
        If POLICE = "grand" Then
            DIVVERTI = 1.0909
        Else
            DIVVERTI = 1
        End If
        If RY / DIVVERTI < 750 Then
            COEFVERTICAL = CSng(0.9)
        End If
        If (RY / DIVVERTI >= 750) And RY / DIVVERTI < 1000 Then COEFVERTICAL = CSng(0.95)
        If RY / DIVVERTI >= 1000 Then COEFVERTICAL = 1
        If COEFVERTICAL < 1 Then
            ' Vertical shrinking applies to every control on the form, whatever its type, both its
            ' top and its height.
            For Each ctrl In Me.Controls
                ctrl.Top = CInt(ctrl.Top * COEFVERTICAL)
                ctrl.Height = CInt(ctrl.Height * COEFVERTICAL)
            Next
        End If
        centrer_image()

        affichage_images()

        ' The form itself is resized last, after its controls have been placed for the new scale.
        Me.Width = CInt(Me.Width * SCALEFACTORX)
        Me.Height = CInt(Me.Height * SCALEFACTORY)

        STRINGSORT = GetSetting("MlongP", "ListItem", "SORT", "")

        ' The update check runs only when neither read-only mode is on.
        If Not LECTURE_SEULE And Not LECTURE_SEULE_PRETS Then Verif_VersionDisponible_asynchroneNEW()

        ' The start layout is taken after all scaling and before PositionnerControles, so
        ' ReinitialiserPositionsControles returns to the scaled positions. During the reset at the
        ' top of this method, the dictionary is still empty, so only the saved settings are
        ' deleted then.
        POSITIONS_DESIGNER = Me.Controls.Cast(Of Control).ToDictionary(Function(c) c, Function(c) c.Bounds)
        PositionnerControles()

        Try
            ' The connector check runs on its own thread so that its network wait does not hold up
            ' the form; an error while starting that thread is ignored.
            Dim t_Connecteur As New Thread(AddressOf Test_BlocageConnecteurs)
            t_Connecteur.Start()
        Catch exO As Exception
        End Try

        Form_chargement_Webview2.Show()


    End Sub


    ''' <summary>
    ''' Bounds of the form's controls as laid out at start, before PositionnerControles applies the
    ''' saved moves. ReinitialiserPositionsControles puts them back.
    ''' </summary>
    Private POSITIONS_DESIGNER As Dictionary(Of Control, Rectangle)
    ''' <summary>
    ''' Original texts captured on the first LibellePersonnalise call: the eight captions first,
    ''' then the eight column headers, so custom labels can be cleared later.
    ''' </summary>
    Private LIBELLES_DESIGNER() As String

    Private Sub Accueil_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' initchamp fills the export flags, one per grid column.
        ReDim COLONNES_A_EXPORTER(MonnaieDataGridView.ColumnCount - 1)
        ' init_accueil_load must come first: it sets the connection strings and
        ' NOM_COLLEC_COURANTE that the next calls use.
        init_accueil_load()
        TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE
        initchamp()
        maj_total()
    End Sub

    ''' <summary>
    ''' init_accueil_load raises PROPOSER_OUVRIR_COLLECTION when the saved collection had no
    ''' sequence: the user may then pick one of the collections of the Sequence table.
    ''' </summary>
    Private Sub Accueil_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not PROPOSER_OUVRIR_COLLECTION Then Exit Sub
        ' The flag is cleared before the dialog opens, so the offer is made once per start.
        PROPOSER_OUVRIR_COLLECTION = False
        OuvrirUneCollectionToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Accueil_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' A minimised form is skipped because its controls have no usable size.
        If Me.WindowState <> FormWindowState.Minimized Then centrer_image()
    End Sub

    ''' <summary>
    ''' The strings given to PrintSc stay hidden: they are returned as they are.
    ''' </summary>
    Public Function PrintSc(ByVal Texte As String) As String
        Return Texte
    End Function

    ''' <summary>
    ''' Commits the field being edited and the current record, then writes the changes of the
    ''' Monnaie table to the database.
    ''' </summary>
    Public Sub SaveEnregistrement()
        ' Holds the last refused field value. It is thrown only after the table has been written,
        ' so the catch below shows it without losing the other fields.
        Dim refus As Exception = Nothing
        Try
            Me.Validate()
            ' Mono does not implement Validate: the grid's cell being edited is ended here.
            MonnaieDataGridView.EndEdit()
            ' On Mono, values set from code on the bound fields reach the record only when written.
            If MonnaieBindingSource.Current IsNot Nothing Then
                For Each controle As Control In Me.Controls
                    For Each b As Binding In controle.DataBindings
                        ' The picture is written by the commands that change it (EnregistrerImage).
                        If b.DataSourceUpdateMode = DataSourceUpdateMode.Never Or b.PropertyName = "Image" Then Continue For
                        ' An empty date or number stays empty (Mono would write 01/01/0001, or refuse it).
                        If b.PropertyName = "Text" And controle.Text = "" And MonnaieDBDataSet.Monnaie.Columns(b.BindingMemberInfo.BindingField).DataType IsNot GetType(String) Then
                            ' An emptied date or number field becomes DBNull. For example, a
                            ' cleared acquisition date is stored as empty instead of being
                            ' refused.
                            CType(MonnaieBindingSource.Current, DataRowView)(b.BindingMemberInfo.BindingField) = DBNull.Value
                        Else
                            ' A value that cannot be read leaves the field as stored, as a binding does;
                            ' the rest is saved and the refusal shown after.
                            Try
                                b.WriteValue()
                            Catch ex As Exception
                                ' ReadValue puts the stored value back into the control, so the
                                ' screen matches what is saved.
                                b.ReadValue()
                                refus = ex
                            End Try
                        End If
                    Next
                Next
            End If
            Me.MonnaieBindingSource.EndEdit()
            ' On Mono the grid adds a committed new record a second time, as an empty line.
            If MonnaieDataGridView.RowCount > MonnaieBindingSource.Count Then MonnaieBindingSource.ResetBindings(False)
            ' A record left as it was is not written again.
            Dim ligne As DataRow = If(MonnaieBindingSource.Current Is Nothing, Nothing, CType(MonnaieBindingSource.Current, DataRowView).Row)
            ' A record whose every column still equals its Original version is marked Unchanged,
            ' so Update sends no statement for it.
            If ligne IsNot Nothing AndAlso ligne.RowState = DataRowState.Modified AndAlso ligne.Table.Columns.Cast(Of DataColumn).All(Function(c) Equals(ligne(c, DataRowVersion.Original), ligne(c))) Then ligne.AcceptChanges()
            Try
                ' The write is tried a second time; a second failure reaches the handler, which
                ' shows and reports it.
                Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
            Catch ex As Exception
                Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
            End Try
            If refus IsNot Nothing Then Throw refus
        Catch ex As Exception
            MsgBox("La fiche n'a pas pu être enregistrée :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Enregistrement")
            EnvoyerPHP2("Erreur_SaveEnregistrement", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the record numbered NumFiche (Seq) current. An unknown number, such as the -1 given
    ''' when no row was current, leaves the position unchanged.
    ''' </summary>
    Public Sub NaviguerVersFiche(ByVal NumFiche As Integer)
        ' Find returns -1 when no record has that Seq, and the position is then left alone.
        Dim position As Integer = MonnaieBindingSource.Find("Seq", NumFiche)
        If position >= 0 Then MonnaieBindingSource.Position = position
    End Sub

    ''' <summary>
    ''' Shows in the status bar the records displayed, the records of the collection and the sum
    ''' of their prices.
    ''' </summary>
    Public Sub maj_total()
        Dim total As Double = 0
        ' The sum covers only the records the binding source currently lists, so a filter changes
        ' the total. Val reads the leading number, so "12,50" counts as 12.5 and a text that does
        ' not start with a number counts 0.
        For Each ligne As DataRowView In MonnaieBindingSource.List
            ' Prices are kept as text, with a comma or a dot as the decimal separator.
            total += Val(Replace(ligne("Valeur estimée").ToString, ",", "."))
        Next
        Dim nbFiches As Integer = MonnaieBindingSource.Count
        ' The collection count comes from the database, not the grid. With 12 rows shown out of
        ' 40, the bar reads "12 fiche(s) affichée(s) sur 40".
        Dim nbCollection As Integer = MonnaieTableAdapter.CountCollecType(NOM_COLLEC_COURANTE).Value
        Dim texte As String = nbFiches & " fiche(s)"
        If nbFiches <> nbCollection Then texte = nbFiches & " fiche(s) affichée(s) sur " & nbCollection
        StatusStrip1.Items(0).Text = texte
        StatusStrip1.Items(1).Text = "Valeur totale : " & Format(total, "0.00") & " " & SYMBOLE_DEVISE
    End Sub

    ''' <summary>
    ''' Blanks the detail fields of a new record and puts in the default values chosen in Options
    ''' ("None" means no default). The record number in IDTextBox is kept.
    ''' </summary>
    Public Sub InitChampsABlanc()
        For Each controle As Control In Me.Controls
            If TypeOf controle Is TextBox Or TypeOf controle Is ComboBox Then
                ' The record number, the collection name, the search box and the hidden centring
                ' marker keep their text.
                If controle IsNot IDTextBox And controle IsNot TextBoxCollecCourante And controle IsNot TextBoxSearch And controle IsNot TextBoxReperePourCentrerImage Then controle.Text = ""
            ElseIf TypeOf controle Is CheckBox Then
                CType(controle, CheckBox).Checked = False
            End If
        Next
        AversPictureBox.Image = Nothing
        ' The new record belongs to the current collection.
        MonnaieBindingSource.Current("COL_TYPE") = NOM_COLLEC_COURANTE
        TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE
        CheckBoxPossession.Checked = (POSSESSION_DEFAUT = "Oui")
        ' The default number of copies is filled in only when the record starts as owned.
        If CheckBoxPossession.Checked And NBEXEMPLAIRES_DEFAUT <> "None" Then QuantitéTextBox.Text = NBEXEMPLAIRES_DEFAUT
        CheckBoxAacheter.Checked = (AACHETER_DEFAUT = "Oui")
        ' PARTICULARITE_DEFAUT fills TextBoxGraveur, and SUPPORT_DEFAUT fills ComboBoxCategorie.
        If PARTICULARITE_DEFAUT <> "None" Then TextBoxGraveur.Text = PARTICULARITE_DEFAUT
        If SUPPORT_DEFAUT <> "None" Then ComboBoxCategorie.Text = SUPPORT_DEFAUT
        ' DaD "O": a new record is dated today.
        If DATE_DEFAUT = "O" Then TxtBoxDateAcq.Text = Today.ToShortDateString
    End Sub

    ''' <summary>
    ''' Copies the selected records of the grid into the current collection, each under the next
    ''' number of the sequence, within the same evaluation limits as copier_fiche.
    ''' </summary>
    Private Sub copier_fiche_multiple()
        Dim nbCopies As Integer = 0, SautNumfiche As Integer
        Dim sources As New List(Of DataRow)
        ' Rows are taken from the selected cells, each row once, in grid order, and the empty
        ' new-row line is left out.
        For Each row As DataGridViewRow In MonnaieDataGridView.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.OwningRow).Distinct.OrderBy(Function(r) r.Index)
            If Not row.IsNewRow Then sources.Add(CType(row.DataBoundItem, DataRowView).Row)
        Next
        ' With nothing selected, a message is shown and nothing is saved or copied.
        If sources.Count = 0 Then
            MsgBox("Aucune fiche à copier", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' The current record is saved first so that its pending edits are written before new rows
        ' are added to the table.
        SaveEnregistrement()
        For Each source As DataRow In sources
            ' The limits are checked before every copy, counting the copies not yet saved.
            If LimiteFichesAtteinte(nbCopies) Then Exit For
            ' The sequence is raised before each copy is made. If MaxSeq gives 41, the copy gets
            ' 42 and the collection's sequence becomes 42.
            SautNumfiche = Me.SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE)
            Call Me.SequenceTableAdapter.MettreAJourSequence(SautNumfiche + 1, NOM_COLLEC_COURANTE)
            Dim copie As DataRow = MonnaieDBDataSet.Monnaie.NewRow()
            ' The copy starts with every column of the source, including the picture; the source's
            ' ID is then cleared and its number and collection are replaced.
            copie.ItemArray = source.ItemArray
            copie("ID") = DBNull.Value
            copie("Seq") = SautNumfiche + 1
            copie("COL_TYPE") = NOM_COLLEC_COURANTE
            MonnaieDBDataSet.Monnaie.Rows.Add(copie)
            nbCopies += 1
        Next
        If nbCopies = 0 Then Exit Sub
        ' The second save sends the added rows to the database through the adapter's Update.
        SaveEnregistrement()
        maj_total()
        MsgBox(nbCopies & " fiche(s) copiée(s) dans la collection " & NOM_COLLEC_COURANTE, MsgBoxStyle.OkOnly, "Fiches copiées avec succès")
    End Sub

    ''' <summary>
    ''' Centres the picture on the hidden TextBoxReperePourCentrerImage, which marks the middle of
    ''' the picture's column.
    ''' </summary>
    Public Sub centrer_image()
        ' Integer division keeps the position whole. With the marker at Left 500 and Width 200, a
        ' picture 150 wide goes to 525.
        AversPictureBox.Left = TextBoxReperePourCentrerImage.Left + (TextBoxReperePourCentrerImage.Width - AversPictureBox.Width) \ 2
    End Sub

    ''' <summary>
    ''' Applies the picture settings: MAI 0 zoom, 1 stretched, 2 actual size centred; ABI a frame;
    ''' CFI the background (Blanc, Gris, Noir).
    ''' </summary>
    Public Sub affichage_images()
        ' Val turns an unreadable MAI into 0, so any value other than 1 or 2 gives zoom.
        Select Case Val(MODE_AFFICHAGE_IMAGE)
            Case 1
                AversPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
            Case 2
                AversPictureBox.SizeMode = PictureBoxSizeMode.CenterImage
            Case Else
                AversPictureBox.SizeMode = PictureBoxSizeMode.Zoom
        End Select
        If AFFICHAGE_BORDURE_IMAGE Then
            AversPictureBox.BorderStyle = BorderStyle.FixedSingle
        Else
            AversPictureBox.BorderStyle = BorderStyle.None
        End If
        Select Case BACK_COULEUR_IMAGE
            Case "Gris"
                AversPictureBox.BackColor = Color.LightGray
            Case "Noir"
                AversPictureBox.BackColor = Color.Black
            Case Else
                AversPictureBox.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Drops the saved column widths (LAR-) and gives each column the width of its header.
    ''' </summary>
    Public Sub largeurMinimaleColonnes()
        For Each colonne As DataGridViewColumn In MonnaieDataGridView.Columns
            ' The saved widths are kept under the SolriNix name, not MlongP, and each delete is
            ' guarded because a missing key raises an error.
            If GetSetting("SolriNix", "ListItem", "LAR-" & colonne.Name, "") <> "" Then DeleteSetting("SolriNix", "ListItem", "LAR-" & colonne.Name)
            ' Each column gets its header's text width plus 20 pixels, unless MinimumWidth is
            ' larger. A header measured at 60 pixels gives 80.
            colonne.Width = Math.Max(colonne.MinimumWidth, TextRenderer.MeasureText(colonne.HeaderText, MonnaieDataGridView.Font).Width + 20)
        Next
    End Sub

    ''' <summary>
    ''' Deletes the positions and sizes saved by the drag handlers and, once the start layout is
    ''' known, puts every control back where it was before PositionnerControles.
    ''' </summary>
    Public Sub ReinitialiserPositionsControles()
        For Each controle As Control In Me.Controls
            ' Saved layouts may be kept under either application name, with one registry section
            ' per control name. GetAllSettings returns Nothing for an empty section, which is what
            ' guards DeleteSetting.
            For Each appli As String In {"SolriNix", "MlongP"}
                If GetAllSettings(appli, controle.Name) IsNot Nothing Then DeleteSetting(appli, controle.Name)
            Next
            ' Only controls recorded at start are moved back; any control added later keeps its
            ' bounds.
            If POSITIONS_DESIGNER IsNot Nothing AndAlso POSITIONS_DESIGNER.ContainsKey(controle) Then controle.Bounds = POSITIONS_DESIGNER(controle)
        Next
        EXIST_DEPLACEMENTS = False
        centrer_image()
    End Sub

    ''' <summary>
    ''' Applies the custom labels LIB1 to LIB8 to the field captions and the grid headers; an empty
    ''' one gives back the original text.
    ''' </summary>
    Public Sub LibellePersonnalise()
        ' The three arrays are read in parallel: index i links a custom label to its caption and
        ' to its column, so their order must match.
        Dim libelles() As String = {LIBELLE_PAYS, LIBELLE_APPRECIATION, LIBELLE_DATEACQUISITION, LIBELLE_NOTESPERSO, LIBELLE_RECOMPENSE, LIBELLE_AACQUERIR, LIBELLE_PARTICULARITE, LIBELLE_SCENARISTE}
        Dim legendes() As Control = {Label15, EpoqueLabel, Label13, Label18, Label4, CheckBoxAacheter, Label16, Label10}
        Dim colonnes() As DataGridViewColumn = {Nationalite, Appréciation, DateAcquisition, CommPerso, Recompense, Aacheter, Particularité, Scenariste}
        ' The originals are captured only on the first call, so later calls can still restore them
        ' after a custom label has replaced them.
        If LIBELLES_DESIGNER Is Nothing Then LIBELLES_DESIGNER = legendes.Select(Function(c) c.Text).Concat(colonnes.Select(Function(c) c.HeaderText)).ToArray
        For i As Integer = 0 To 7
            legendes(i).Text = If(libelles(i) = "", LIBELLES_DESIGNER(i), libelles(i))
            ' Header originals sit after the eight captions in LIBELLES_DESIGNER, hence i + 8.
            colonnes(i).HeaderText = If(libelles(i) = "", LIBELLES_DESIGNER(i + 8), libelles(i))
        Next
    End Sub

    ''' <summary>
    ''' Read-only mode: the fields and the grid can only be read, and the commands that change
    ''' records are turned off. The quick search stays usable. actif False lifts the mode.
    ''' </summary>
    Public Sub UserLectureSeule(Optional actif As Boolean = True)
        For Each controle As Control In Me.Controls
            ' TextBoxes become read-only instead of disabled, so their text can still be selected
            ' and copied; the search, record number and collection boxes are left as they are.
            If TypeOf controle Is TextBox And controle IsNot TextBoxSearch And controle IsNot IDTextBox And controle IsNot TextBoxCollecCourante Then CType(controle, TextBox).ReadOnly = actif
            ' Combo boxes, check boxes and date pickers have no read-only state, so they are
            ' disabled instead.
            If TypeOf controle Is ComboBox Or TypeOf controle Is CheckBox Or TypeOf controle Is DateTimePicker Then controle.Enabled = Not actif
        Next
        For Each bouton As Button In {Button3, Button4, Button6, Button9, Button11, Button12, BtAvers, Button_Sup_Image, Button_Paste}
            bouton.Enabled = Not actif
        Next
        Dim commandes() As ToolStripItem = {BindingNavigatorAddNewItem, BindingNavigatorDeleteItem, SaisieManuelleToolStripMenuItem, ImportDepuisInternetToolStripMenuItem, ToolStripButton_ImportInternet, ToolStripButton_ImportScan,
            SupprimerTSMenu, DupliquerTSMenu, DeplacerTSMenu, TransfererTSMenu, CollerLimageToolStripMenuItem, SupprimerLimageToolStripMenuItem, ModificationsEnMasseToolStripMenuItem,
            RéinitialiserLaBaseDeDonnéeToolStripMenuItem, RestaurerLaBaseDeDonnéeToolStripMenuItem, CopierDansLaBibliothèqueCouranteToolStripMenuItem, DéplacerDansUneAutreVidéothèqueToolStripMenuItem,
            RenuméroterLaFicheToolStripMenuItem, ToutRenuméroterToolStripMenuItem, NouvelleCollectionToolStripMenuItem, SupprimerUneCollectionToolStripMenuItem, RenommerUneVidéothèqueToolStripMenuItem}
        For Each commande As ToolStripItem In commandes
            commande.Enabled = Not actif
        Next
        MonnaieDataGridView.ReadOnly = actif
        MonnaieDataGridView.AllowUserToAddRows = False
        MonnaieDataGridView.AllowUserToDeleteRows = False
    End Sub

    ''' <summary>
    ''' Read-only mode for everything but the loans: the loan button and its fields stay usable.
    ''' </summary>
    Public Sub UserLectureSeulePrets()
        ' The order matters: the full mode is applied first, then the loan controls are turned
        ' back on.
        UserLectureSeule()
        Button4.Enabled = True
        CheckBoxPrétéCaché.Enabled = True
        TextBoxDatePret.ReadOnly = False
        DateTimePicker2.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks the maker's server (URLPHP setting, this machine by default) for the latest version and
    ''' announces it when it is newer than this one. Nothing is said when the server does not answer.
    ''' </summary>
    Public Async Sub Verif_VersionDisponible_asynchroneNEW()
        Try
            ' The check gives up after 10 seconds. Because this is an Async Sub, every error, a
            ' timeout included, has to be caught here.
            Using client As New Net.Http.HttpClient With {.Timeout = TimeSpan.FromSeconds(10)}
                Dim reponse As String = Await client.GetStringAsync(GetSetting("MlongP", "ListItem", "URLPHP", "http://127.0.0.1:8089/") & "version.php")
                Dim disponible As Version = Nothing
                ' A reply that is not a version number is ignored, and so is a version equal to or
                ' older than the running one.
                If Version.TryParse(Trim(reponse), disponible) AndAlso disponible > My.Application.Info.Version Then
                    MsgBox("Une nouvelle version (" & disponible.ToString & ") est disponible." & vbCrLf & "Vous utilisez la version " & My.Application.Info.Version.ToString & ".", MsgBoxStyle.Information, "Mise à jour disponible")
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on its own thread at start: asks the maker's server whether the internet import
    ''' connectors are blocked (answer "1") and then turns their commands off. Without an answer
    ''' they stay on.
    ''' </summary>
    Public Sub Test_BlocageConnecteurs()
        Try
            Using client As New Net.Http.HttpClient With {.Timeout = TimeSpan.FromSeconds(10)}
                ' Result blocks only this worker thread while it waits, and a timeout or failure
                ' lands in the empty handler, so the commands stay enabled.
                If Trim(client.GetStringAsync(GetSetting("MlongP", "ListItem", "URLPHP", "http://127.0.0.1:8089/") & "connecteurs.php").Result) = "1" Then
                    ' The commands belong to the UI thread, so they are changed through
                    ' BeginInvoke rather than from this worker thread.
                    Me.BeginInvoke(Sub()
                                       For Each commande As ToolStripItem In New ToolStripItem() {ImportDepuisInternetToolStripMenuItem, ToolStripButton_ImportInternet, ToolStripButton_ImportScan, ChercherFromISBNMenu, ChercherViaLeTitre}
                                           commande.Enabled = False
                                       Next
                                   End Sub)
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the picture file CheminImage, as JPEG, in the Avers column of record Numero of
    ''' the collection.
    ''' </summary>
    Public Sub InsertImage(ByVal Numero As Integer, ByVal Collection As String, ByVal CheminImage As String)
        Dim flux As New IO.MemoryStream
        ' Any format Image.FromFile can read is re-encoded as JPEG. Using releases the file as
        ' soon as the bytes are in memory.
        Using img As Image = Image.FromFile(CheminImage)
            img.Save(flux, Imaging.ImageFormat.Jpeg)
        End Using
        Dim cnx As New OleDb.OleDbConnection
        cnx.ConnectionString = CNXSTRING
        cnx.Open()
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cnx
        ' OleDb parameters are matched by position, so the three values must be added in the order
        ' of the question marks.
        cmd.CommandText = "UPDATE Monnaie SET Avers = ? WHERE Seq = ? AND COL_TYPE = ?"
        cmd.Parameters.AddWithValue("?", flux.ToArray)
        cmd.Parameters.AddWithValue("?", Numero)
        cmd.Parameters.AddWithValue("?", Collection)
        ' When no record has that number in that collection, no row is changed and no error is
        ' raised.
        cmd.ExecuteNonQuery()
        cnx.Close()
    End Sub

    Public Sub RafraichirListePublic()
        ' The list's reload must not change the value the current record shows.
        Dim texte As String = PaysComboBox.Text
        ' Loading the list again would replace the combo's text with the list's first entry, so
        ' the text is saved before the Fill and put back after it.
        Me.PaysTableAdapter.Fill(Me.MonnaieDBDataSet.Pays)
        PaysComboBox.Text = texte
    End Sub

    Public Sub RafraichirListeSupport()
        Dim texte As String = ComboBoxCategorie.Text
        ' The same save and restore, applied to the Categorie list.
        Me.CategorieTableAdapter.Fill(Me.MonnaieDBDataSet.Categorie)
        ComboBoxCategorie.Text = texte
    End Sub

    Public Sub RafraichirListeGenre()
        Dim texte As String = MatièreComboBox.Text
        ' The same save and restore, applied to the Matière list.
        Me.MatièreTableAdapter.Fill(Me.MonnaieDBDataSet.Matière)
        MatièreComboBox.Text = texte
    End Sub

    Public Sub RafraichirListeAppreciation()
        Dim texte As String = CouleurComboBox.Text
        ' The same save and restore, applied to the Couleur list.
        Me.CouleurTableAdapter.Fill(Me.MonnaieDBDataSet.Couleur)
        CouleurComboBox.Text = texte
    End Sub

End Class
