Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    Public CHAMPS_FILTRE As String
    Public VALEUR_FILTRE As String

    Public DERNIERE_RECHERCHE As String

    Public NUMCOURANT As Integer

    Friend WithEvents MonnaieDBDataSet As MonnaieDBDataSet
    Friend WithEvents MonnaieTableAdapter As MonnaieDBDataSetTableAdapters.MonnaieTableAdapter

    ' -------------------------------------
    ' PICTUREBOX de recherche rapide
    ' -------------------------------------

    Private Sub PictureBoxSearch_DoubleClick(sender As Object, e As EventArgs) Handles PictureBoxSearch.DoubleClick
        ' Closing the search box clears it and shows the collection name again.
        TextBoxSearch.Visible = False
        TextBoxSearch.Text = ""

        TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE


    End Sub

    Private Sub SetPlaceholder(tb As TextBox, placeholder As String)
        tb.Text = placeholder
        tb.ForeColor = Color.Gray
    End Sub


    Private Sub TextBoxSearch_GotFocus(sender As Object, e As EventArgs) Handles TextBoxSearch.GotFocus
        ' Grey text marks the placeholder, so typed text that matches the placeholder words is not
        ' cleared.
        If TextBoxSearch.ForeColor = Color.Gray Then
            TextBoxSearch.Text = ""
            TextBoxSearch.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBoxSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxSearch.KeyDown
        ' Si le texte actuel est le placeholder (gris), on efface au début de la frappe
        If TextBoxSearch.ForeColor = Color.Gray Then
            TextBoxSearch.Text = ""
            TextBoxSearch.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBoxSearch_LostFocus(sender As Object, e As EventArgs) Handles TextBoxSearch.LostFocus
        If String.IsNullOrWhiteSpace(TextBoxSearch.Text) Then
            SetPlaceholder(TextBoxSearch, "Recherche rapide...")
        End If
    End Sub

    ' À CONSERVER ABSOLUMENT CET EVENT ! POUR LA RECHERCHE RAPIDE EN SAISIE LIBRE DANS LA ZONE DE TEXTE
    Private Sub TextBoxSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxSearch.KeyPress
        ' Vérifiez si la touche enfoncée est "Enter"
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True  ' Empêche le bip système.

            Dim TexteRecherche = Trim(TextBoxSearch.Text)

            ' Lancer la recherche
            If TexteRecherche.Length > 1 Then
                rechercheRapide(TexteRecherche)
            End If
        End If
    End Sub

    Private Sub rechercheRapide(TexteRecherche As String)
        SaveEnregistrement()

        ' conserver le numéro courant avant de le risquer de perdre dans la requete
        Try
            ' Saves the current record number before the refill replaces the rows; if there is no
            ' current row or its Num cannot be read, -1 is kept.
            Me.NUMCOURANT = CInt(Val((MonnaieDataGridView.CurrentRow.Cells("Num").Value.ToString())))
        Catch ex As Exception
            Me.NUMCOURANT = -1
        End Try

        ' Wraps the text in LIKE wildcards and turns spaces into wildcards, so the words must
        ' appear in order with anything between them, e.g. "5 francs" gives "%5%francs%".
        TexteRecherche = "%" & Trim(TexteRecherche) & "%"
        '     "% confédérés %" pour chercher tout ceci:

        TexteRecherche = TexteRecherche.Replace(" ", "%") ' pour chercher tout ceci:    confédérés { une_chaine :   hors-collecection } Constantin les 5 francs Bonnes  centimes
        ' dans la table monnaie
        TexteRecherche = TexteRecherche.Replace("[", "%")
        TexteRecherche = TexteRecherche.Replace("]", "%")


        DERNIERE_RECHERCHE = "simple"


        ' pour l'affichage de la dernière rercherche dans l'onglet de recherche classique ou multicritères
        CHAMPS_FILTRE = "Titre"
        ' Stores the wildcard pattern, not the text as typed.
        VALEUR_FILTRE = TexteRecherche

        Try
            Me.MonnaieTableAdapter.FillByParticularite(Me.MonnaieDBDataSet.Monnaie, TexteRecherche, TexteRecherche, NOM_COLLEC_COURANTE)

        Catch ex As Exception
            ' si TexteRecherche ne renferme aucun caractère ayant une valeur numérique --> Erreur !
            Try
                Me.MonnaieTableAdapter.FillByParticularite(Me.MonnaieDBDataSet.Monnaie, TexteRecherche, TexteRecherche, NOM_COLLEC_COURANTE)
            Catch ex2 As Exception
                MsgBox("La recherche n'a pas pu être faite :" & vbCrLf & ex2.Message, MsgBoxStyle.Exclamation, "Recherche")
            End Try
        End Try

        Me.MonnaieTableAdapter.Dispose()

        ' Goes back to the saved record after the reload; receives -1 when no row was selected.
        Me.NaviguerVersFiche(Me.NUMCOURANT)

        maj_total()

    End Sub

    Private Sub GénérerCatalogueHtmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GénérerCatalogueHtmlToolStripMenuItem.Click
        Export_Catalogue.ShowDialog()
    End Sub

    ' -------------------------------------
    ' Fiches : nouvelle, copie, suppression
    ' -------------------------------------

    ''' <summary>
    ''' The evaluation limits of copier_fiche for nbAjouts more records not yet saved: past them the
    ''' record is refused with the purchase offer (True).
    ''' </summary>
    Friend Function LimiteFichesAtteinte(ByVal nbAjouts As Integer) As Boolean
        If ComboBoxCategorie.Tag = "0" Or STATUTLICENCE = 1 Then
            If Me.MonnaieTableAdapter.CountDeMonnaie().Value + nbAjouts > 40 Then
                If MsgBox("Cette version d'évaluation est limitée en nombre de fiches." & vbNewLine &
                          "Pour enlever cette limitation, vous devez acheter la version complète (nombre de fiches illimité)." & vbNewLine &
                          "Désirez vous acheter la version complète ?", MsgBoxStyle.YesNo, "Version d'évaluation") = vbYes Then CommanderPro.ShowDialog()
                Return True
            End If
        End If
        If Me.MonnaieTableAdapter.CountDeMonnaie().Value + nbAjouts > 85 Or Me.MonnaieDataGridView.RowCount > 85 Then
            If STATUTLICENCE > 1 AndAlso (Not vval() Or Not VCOMP Or ComboBoxCategorie.Tag = "0") Then
                Showmsgpi()
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' A blank record of the current collection under the next number of its sequence, with the
    ''' default values, saved at once.
    ''' </summary>
    Private Sub NouvelleFiche(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.ButtonClick, SaisieManuelleToolStripMenuItem.Click
        If LimiteFichesAtteinte(0) Then Exit Sub
        SaveEnregistrement()
        FLAG_SUP_ADD = True
        Me.MonnaieBindingSource.AddNew()
        Me.MonnaieBindingSource.Position = Me.MonnaieBindingSource.Count - 1
        FLAG_SUP_ADD = False
        Dim SautNumfiche As Integer = Me.SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE)
        Me.SequenceTableAdapter.MettreAJourSequence(SautNumfiche + 1, NOM_COLLEC_COURANTE)
        Me.IDTextBox.Text = SautNumfiche + 1
        InitChampsABlanc()
        SaveEnregistrement()
        maj_total()
        TextBoxParticularite.Focus()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        SaveEnregistrement()
    End Sub

    Private Sub DupliquerTSMenu_Click(sender As Object, e As EventArgs) Handles DupliquerTSMenu.Click
        copier_fiche()
    End Sub

    Private Sub SupprimerTSMenu_Click(sender As Object, e As EventArgs) Handles SupprimerTSMenu.Click
        SupprimerFiche()
    End Sub

    ' -------------------------------------
    ' Recherche rapide
    ' -------------------------------------

    Private Sub ToolStripButton_RechercheTextuelle_Click(sender As Object, e As EventArgs) Handles ToolStripButton_RechercheTextuelle.Click
        TextBoxSearch.BringToFront()
        PictureBoxSearch_Click(sender, e)
    End Sub

    Private Sub RéappliquerDerniereRechercheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RéappliquerDerniereRechercheToolStripMenuItem.Click
        If DERNIERE_RECHERCHE = "simple" Then rechercheRapide(VALEUR_FILTRE)
        If DERNIERE_RECHERCHE = "filtre" Then AppliquerFiltre(CHAMPS_FILTRE, VALEUR_FILTRE)
    End Sub

    ' -------------------------------------
    ' Prêt (Prété, PrétéLe, Perso : prêté à, Date1 : retour)
    ' -------------------------------------

    Private Sub Button4_Pret(sender As Object, e As EventArgs) Handles Button4.Click
        If MonnaieBindingSource.Current Is Nothing Then Exit Sub
        If CheckBoxPrétéCaché.Checked Then
            If MsgBox("Prêté à " & MonnaieBindingSource.Current("Perso").ToString & " le " & TextBoxDatePret.Text & vbCrLf & "Le film a-t-il été rendu ?", MsgBoxStyle.YesNo, "Prêt") <> vbYes Then Exit Sub
            CheckBoxPrétéCaché.Checked = False
            MonnaieBindingSource.Current("Prété") = 0
            TextBoxDateRetour.Text = Today.ToShortDateString
        Else
            Dim emprunteur As String = Trim(InputBox("Prêter le film à :", "Prêt"))
            If emprunteur = "" Then Exit Sub
            MonnaieBindingSource.Current("Perso") = emprunteur
            MonnaieBindingSource.Current("Prété") = 1
            CheckBoxPrétéCaché.Checked = True
            TextBoxDatePret.Text = Today.ToShortDateString
            TextBoxDateRetour.Text = ""
        End If
        SaveEnregistrement()
    End Sub

    ' The loan label follows the loan flag and date, as on a change of record.
    Private Sub Pret_Changed(sender As Object, e As EventArgs) Handles CheckBoxPrétéCaché.CheckedChanged, TextBoxDatePret.TextChanged
        If Trim(TextBoxDatePret.Text) = "" Then TextBoxDatePret.Text = ""
        IDTextBox_TextChanged(sender, e)
    End Sub

    Private Sub DateTimePicker2_Enter(sender As Object, e As EventArgs) Handles DateTimePicker2.Enter
        If IsDate(TextBoxDatePret.Text) Then DateTimePicker2.Value = CDate(TextBoxDatePret.Text)
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        ' Loans stay editable in the loans-only read-only mode.
        If LECTURE_SEULE Then Exit Sub
        TextBoxDatePret.Text = DateTimePicker2.Text
        TextBoxDatePret.DataBindings("Text").WriteValue()
    End Sub

    ' -------------------------------------
    ' Chemin, lien, notes
    ' -------------------------------------

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        OpenFileDialog1.Title = "Fichier de la fiche"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Tous les fichiers (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then TextBoxChemin.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub ChampTexte_TextChanged(sender As Object, e As EventArgs) Handles TextBoxChemin.TextChanged, TextBoxCommentaires.TextChanged, TextBoxCommentaires.KeyPress
        If Trim(CType(sender, TextBox).Text) = "" Then CType(sender, TextBox).Text = ""
    End Sub

    ' The link shows either its edit box (edition, "-") or the link itself ("+"), as initchamp.
    Private Sub AfficherLien(ByVal edition As Boolean)
        txtboxPoid.Visible = edition
        txtLien.Visible = Not edition
        ButtonEditer.Text = If(edition, "-", "+")
    End Sub

    Private Sub ButtonEditer_Click(sender As Object, e As EventArgs) Handles ButtonEditer.Click
        Dim edition As Boolean = Not txtboxPoid.Visible
        txtLien.Text = txtboxPoid.Text
        AfficherLien(edition)
    End Sub

    Private Sub txtLien_TextChanged(sender As Object, e As EventArgs) Handles txtLien.TextChanged
        If LIEN_VISIBLE Then AfficherLien(txtLien.Text = "")
    End Sub

    Private Sub txtLien_Click(sender As Object, e As EventArgs) Handles txtLien.Click
        If txtLien.Text <> "" Then LancerPageWeb3(txtLien.Text)
    End Sub

    Private Sub txtLien_MouseHover(sender As Object, e As EventArgs) Handles txtLien.MouseHover
        txtLien.Cursor = If(AUTORISER_DRAG, Cursors.SizeAll, Cursors.Hand)
    End Sub

    Private Sub txtboxNbTirages_MouseLeave(sender As Object, e As EventArgs) Handles txtboxNbTirages.MouseLeave
        txtboxNbTirages_MouseUp(sender, Nothing)
    End Sub

    ' -------------------------------------
    ' Image de la fiche (AversPictureBox, ContextMenuStrip1)
    ' -------------------------------------

    Private Sub RechercherImage_Click(sender As Object, e As EventArgs) Handles ChercherImageTSMenu.Click, RechercherLimageToolStripMenuItem.Click
        Select Case MsgBox("Rechercher sur internet une image pour « " & TextBoxParticularite.Text & " » ?" & vbCrLf & "(Non : choisir un fichier image)", MsgBoxStyle.YesNoCancel, "Image de la fiche")
            Case vbYes
                LancerPageWeb3(GetSetting("MlongP", "ListItem", "URL_RECHERCHE_IMAGE", "https://www.google.com/search?tbm=isch&q=") & Uri.EscapeDataString(TextBoxParticularite.Text))
            Case vbNo
                BtAvers_Click(sender, e)
        End Select
    End Sub

    Private Sub BtAvers_Click(sender As Object, e As EventArgs) Handles BtAvers.Click
        OpenFileDialog1.Title = "Image de la fiche"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif;*.JPG;*.JPEG;*.PNG|Tous les fichiers (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
            EnregistrerImage(New Bitmap(img))
        End Using
    End Sub

    ' Mono's clipboard gives no picture back and ends the program on a PNG of another program: xclip carries it.
    Private Sub CollerLimage_Click(sender As Object, e As EventArgs) Handles CollerLimageToolStripMenuItem.Click, Button_Paste.Click
        Dim png As New IO.MemoryStream()
        Dim lecture As Task = Process.Start(New ProcessStartInfo("xclip", "-selection clipboard -t image/png -o") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.BaseStream.CopyToAsync(png)
        ' The window answers xclip while it reads, when the clipboard is the program's own.
        Do Until lecture.Wait(50)
            Application.DoEvents()
        Loop
        If png.Length > 0 Then EnregistrerImage(New Bitmap(Image.FromStream(png)))
    End Sub

    Private Sub SupprimerLimage_Click(sender As Object, e As EventArgs) Handles SupprimerLimageToolStripMenuItem.Click, Button_Sup_Image.Click
        EnregistrerImage(Nothing)
    End Sub

    ' The picture shown becomes the record's (Avers), then the record is saved.
    Public Sub EnregistrerImage(ByVal img As Image)
        AversPictureBox.Image = img
        ' No picture, or the blank one shown for none, leaves Avers empty.
        If img Is Nothing OrElse img Is AversPictureBox.DataBindings("Image").NullValue Then
            MonnaieBindingSource.Current("Avers") = DBNull.Value
        Else
            AversPictureBox.DataBindings("Image").WriteValue()
        End If
        SaveEnregistrement()
    End Sub

    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        If AversPictureBox.Image Is Nothing Then Exit Sub
        Dim fichier As String = IO.Path.Combine(IO.Path.GetTempPath(), "Collec-image.png")
        AversPictureBox.Image.Save(fichier, Imaging.ImageFormat.Png)
        Process.Start(New ProcessStartInfo("xclip", "-selection clipboard -t image/png -i """ & fichier & """") With {.UseShellExecute = False}).WaitForExit()
    End Sub

    ' -------------------------------------
    ' Grille
    ' -------------------------------------

    ' Mono's check box reads the 0/1 of the record as unticked: the click writes the reverse of the record's value.
    Private Sub MonnaieDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MonnaieDataGridView.CellContentClick
        Dim cellule As DataGridViewCheckBoxCell = TryCast(MonnaieDataGridView(e.ColumnIndex, e.RowIndex), DataGridViewCheckBoxCell)
        If cellule Is Nothing OrElse Not TypeOf cellule.Value Is Integer Then Exit Sub
        cellule.EditingCellFormattedValue = (CInt(cellule.Value) = 0)
        cellule.Value = If(CInt(cellule.Value) = 0, 1, 0)
        ' The detail panel shows it, so that saving does not write the old value back.
        For Each controle As Control In Me.Controls
            For Each b As Binding In controle.DataBindings
                If b.BindingMemberInfo.BindingField = cellule.OwningColumn.DataPropertyName Then b.ReadValue()
            Next
        Next
    End Sub

    ' Mono draws a check box of the grid from a Boolean only: the 0/1 of Vu, Possession, À voir and Prêté is drawn here.
    Private Sub MonnaieDataGridView_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles MonnaieDataGridView.CellPainting
        If e.RowIndex < 0 OrElse Not TypeOf e.Value Is Integer Then Exit Sub
        ' A box just clicked is drawn by the grid from its edited value.
        Dim cellule As DataGridViewCheckBoxCell = TryCast(MonnaieDataGridView(e.ColumnIndex, e.RowIndex), DataGridViewCheckBoxCell)
        If cellule Is Nothing OrElse cellule.EditingCellValueChanged Then Exit Sub
        e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
        CheckBoxRenderer.DrawCheckBox(e.Graphics, New Point(e.CellBounds.X + (e.CellBounds.Width - 13) \ 2, e.CellBounds.Y + (e.CellBounds.Height - 13) \ 2), If(CInt(e.Value) = 0, VisualStyles.CheckBoxState.UncheckedNormal, VisualStyles.CheckBoxState.CheckedNormal))
        e.Handled = True
    End Sub

End Class
