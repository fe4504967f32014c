''' <summary>
''' Settings dialog over the shared globals of Module1 and LanguageHelper, stored with
''' GetSetting/SaveSetting under two application names. Each showing builds the colour and label
''' rows once, then loads every saved value into the controls. The move buttons reorder grid
''' columns, keeping OrdreColonnes parallel to CheckedListBoxChamps. OK saves everything and has
''' Accueil reapply theme, fields, labels, images, totals and read-only mode. Closing relies on a
''' prior showing, since the colour and label controls exist only after CreerLignes.
''' </summary>
Public Class Options

    ' The nine colours of Change_Theme (CO1 to CO9) and the eight custom labels (LIB1 to LIB8), in
    ' their key order.
    Private ReadOnly NOMS_COULEURS() As String = {"Fond", "Libellés", "Fond des champs", "Texte des champs", "Fond des lignes 1", "Texte des lignes 1", "Fond des lignes 2", "Texte des lignes 2", "Grille"}
    Private ReadOnly NOMS_LIBELLES() As String = {"Pays", "Appréciation", "Date d'acquisition", "Notes perso", "Récompense", "À voir", "Particularité", "Scénariste"}
    ''' <summary>
    ''' Index i holds the controls for keys CO(i+1) and LIB(i+1). These stay Nothing until the first
    ''' showing runs CreerLignes.
    ''' </summary>
    Friend CasesCouleur(8) As CheckBox
    Friend BoutonsCouleur(8) As Button
    Friend TextBoxesLibelle(7) As TextBox
    ' The grid's columns (1 to 29) in the order of CheckedListBoxChamps.
    Friend OrdreColonnes As New List(Of Integer)

    ''' <summary>
    ''' Lays the nine colour rows in two columns: i Mod 2 picks the column (260 px apart) and i \ 2
    ''' the row (30 px apart). For example, i = 3 puts its box at (272, 100) and its button at (425,
    ''' 96).
    ''' </summary>
    Private Sub CreerLignes()
        For i As Integer = 0 To 8
            CasesCouleur(i) = New CheckBox With {.Text = NOMS_COULEURS(i), .Location = New Point(12 + (i Mod 2) * 260, 70 + (i \ 2) * 30), .Width = 150}
            ' Tag carries the colour as the text of an ARGB integer, "" for none; FormClosing
            ' saves Tag as it stands.
            BoutonsCouleur(i) = New Button With {.Location = New Point(165 + (i Mod 2) * 260, 66 + (i \ 2) * 30), .Size = New Size(60, 23), .Tag = ""}
            AddHandler BoutonsCouleur(i).Click, AddressOf BoutonCouleur_Click
            TabPage1.Controls.AddRange({CasesCouleur(i), BoutonsCouleur(i)})
        Next
        For i As Integer = 0 To 7
            TextBoxesLibelle(i) = New TextBox With {.Location = New Point(170, 14 + i * 30), .Width = 250}
            TabPage5.Controls.AddRange({New Label With {.Text = NOMS_LIBELLES(i), .Location = New Point(12, 17 + i * 30), .Width = 150}, TextBoxesLibelle(i)})
        Next
    End Sub

    ''' <summary>
    ''' Every opening shows the saved settings, read as init_accueil_load and initchamp read them. A
    ''' colour that is not a number is shown unchecked: the theme's own colour stands.
    ''' </summary>
    Private Sub Options_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        MontrerOngletChoisi(TabControl1)
        ' Rows are created once only; later showings reuse them instead of adding duplicate
        ' controls.
        If CasesCouleur(0) Is Nothing Then CreerLignes()
        ' Val gives 0 for text without a leading number; results outside 0 to 9 select 9.
        Dim n As Integer = CInt(Val(GetSetting("MlongP", "ListItem", "NTH", "5")))
        ComboBoxTheme.SelectedIndex = If(n >= 0 And n <= 9, n, 9)
        For i As Integer = 0 To 8
            Dim valeur As String = GetSetting("MlongP", "ListItem", "CO" & (i + 1), "")
            Dim argb As Integer
            Dim valide As Boolean = Integer.TryParse(valeur, argb)
            BoutonsCouleur(i).Tag = If(valide, valeur, "")
            ' Alpha is forced to 255, so a stored value with zero alpha still shows its RGB
            ' colour.
            BoutonsCouleur(i).BackColor = If(valide, Color.FromArgb(255, Color.FromArgb(argb)), SystemColors.Control)
            ' A box is ticked only when the colour parses and its CCO key is "1".
            CasesCouleur(i).Checked = valide And GetSetting("MlongP", "ListItem", "CCO" & (i + 1), "0") = "1"
        Next

        Dim grille As DataGridView = Accueil.MonnaieDataGridView
        ' Columns 1 to ColumnCount-1 are sorted by saved position, and an unsaved column sorts by
        ' its own index. Str adds a leading space, giving keys like "POS 3", which FormClosing
        ' rebuilds the same way. With columns 1 to 3 and POS 3 = "1", the keys are 1, 2 and 1, so
        ' the order is 1, 3, 2, because ties keep source order.
        OrdreColonnes = Enumerable.Range(1, grille.ColumnCount - 1).OrderBy(Function(c) Val(GetSetting("SolriNix", "ListItem", "POS" & Str(c), Str(c)))).ToList
        CheckedListBoxChamps.Items.Clear()
        For Each c As Integer In OrdreColonnes
            ' A column with no saved HFR key shows ticked.
            CheckedListBoxChamps.Items.Add(grille.Columns(c).HeaderText, CBool(GetSetting("SolriNix", "ListItem", "HFR" & Str(c), "True")))
        Next

        CheckBoxLectureSeule.Checked = CASE_LECTURE_SEULE_COCHEE
        CheckBoxLectureSeulePrets.Checked = CASE_LECTURE_SEULE_PRETS_COCHEE
        TextBoxDevise.Text = SYMBOLE_DEVISE
        ' Clamps the stored mode to the combo's three entries; empty text gives 0.
        ComboBoxModeImage.SelectedIndex = Math.Min(Math.Max(CInt(Val(MODE_AFFICHAGE_IMAGE)), 0), 2)
        CheckBoxBordureImage.Checked = AFFICHAGE_BORDURE_IMAGE
        ' A saved colour missing from the list gives IndexOf -1, which falls back to the first
        ' entry.
        ComboBoxFondImage.SelectedIndex = Math.Max(ComboBoxFondImage.Items.IndexOf(BACK_COULEUR_IMAGE), 0)

        ' "None" means no default value.
        CheckBoxPossessionDefaut.Checked = POSSESSION_DEFAUT = "Oui"
        TextBoxExemplairesDefaut.Text = Replace(Accueil.NBEXEMPLAIRES_DEFAUT, "None", "")
        CheckBoxAacheterDefaut.Checked = AACHETER_DEFAUT = "Oui"
        TextBoxParticulariteDefaut.Text = Replace(PARTICULARITE_DEFAUT, "None", "")
        ComboBoxSupportDefaut.Items.Clear()
        For Each ligne As DataRow In Accueil.MonnaieDBDataSet.Categorie.Rows
            ComboBoxSupportDefaut.Items.Add(ligne("Categorie").ToString)
        Next
        ' Text is set after the items, so a saved support missing from Categorie still appears.
        ComboBoxSupportDefaut.Text = Replace(SUPPORT_DEFAUT, "None", "")
        CheckBoxDateDefaut.Checked = DATE_DEFAUT = "O"

        ' Same order as NOMS_LIBELLES and keys LIB1 to LIB8.
        Dim libelles() As String = {LIBELLE_PAYS, LIBELLE_APPRECIATION, LIBELLE_DATEACQUISITION, LIBELLE_NOTESPERSO, LIBELLE_RECOMPENSE, LIBELLE_AACQUERIR, LIBELLE_PARTICULARITE, LIBELLE_SCENARISTE}
        For i As Integer = 0 To 7
            TextBoxesLibelle(i).Text = libelles(i)
        Next
    End Sub

    ''' <summary>
    ''' Shared by all nine buttons; the button's index in BoutonsCouleur finds its checkbox. A
    ''' cancelled dialog changes nothing, while a chosen colour also ticks the box.
    ''' </summary>
    Private Sub BoutonCouleur_Click(sender As Object, e As EventArgs)
        Dim bouton As Button = CType(sender, Button)
        ColorDialog1.Color = bouton.BackColor
        If ColorDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        bouton.BackColor = ColorDialog1.Color
        bouton.Tag = CStr(ColorDialog1.Color.ToArgb)
        CasesCouleur(Array.IndexOf(BoutonsCouleur, bouton)).Checked = True
    End Sub

    ''' <summary>
    ''' Serves both buttons, and the sender sets the step to -1 or +1. No selection (i = -1) or a
    ''' move past either end does nothing.
    ''' </summary>
    Private Sub ButtonMonter_Click(sender As Object, e As EventArgs) Handles ButtonMonter.Click, ButtonDescendre.Click
        Dim i As Integer = CheckedListBoxChamps.SelectedIndex
        Dim j As Integer = i + If(sender Is ButtonMonter, -1, 1)
        If i < 0 Or j < 0 Or j >= CheckedListBoxChamps.Items.Count Then Exit Sub
        ' Text, tick and column are read before RemoveAt, since removing the item loses its tick.
        Dim texte As Object = CheckedListBoxChamps.Items(i), coche As Boolean = CheckedListBoxChamps.GetItemChecked(i), colonne As Integer = OrdreColonnes(i)
        CheckedListBoxChamps.Items.RemoveAt(i)
        CheckedListBoxChamps.Items.Insert(j, texte)
        CheckedListBoxChamps.SetItemChecked(j, coche)
        ' OrdreColonnes moves the same way, so index k names the same column in both lists, as
        ' FormClosing expects. For example, i = 2 with Monter moves the column to index 1.
        OrdreColonnes.RemoveAt(i)
        OrdreColonnes.Insert(j, colonne)
        ' Reselecting lets repeated clicks keep moving the same field.
        CheckedListBoxChamps.SelectedIndex = j
    End Sub

    Private Sub ButtonReinitialiserPositions_Click(sender As Object, e As EventArgs) Handles ButtonReinitialiserPositions.Click
        Accueil.ReinitialiserPositionsControles()
    End Sub

    ''' <summary>
    ''' OK writes the keys under the application and section names that the start reads, then
    ''' Accueil shows the changes at once.
    ''' </summary>
    Private Sub Options_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        NUMERO_THEME = ComboBoxTheme.SelectedIndex
        SaveSetting("MlongP", "ListItem", "NTH", CStr(NUMERO_THEME))
        ' Controls 0 to 8 fill COULEUR and CHECK_COULEUR at indexes 1 to 9; index 0 is not
        ' written.
        For i As Integer = 1 To 9
            COULEUR(i) = BoutonsCouleur(i - 1).Tag
            ' A ticked box without a colour is saved as unticked.
            CHECK_COULEUR(i) = CasesCouleur(i - 1).Checked And COULEUR(i) <> ""
            SaveSetting("MlongP", "ListItem", "CO" & i, COULEUR(i))
            SaveSetting("MlongP", "ListItem", "CCO" & i, If(CHECK_COULEUR(i), "1", "0"))
        Next

        ' A hidden field keeps its place in the list, so it comes back there when shown again.
        For k As Integer = 0 To OrdreColonnes.Count - 1
            ' Positions are saved 1-based (k = 0 gives "1") and read back by the sort on showing.
            SaveSetting("SolriNix", "ListItem", "POS" & Str(OrdreColonnes(k)), CStr(k + 1))
            SaveSetting("SolriNix", "ListItem", "HFR" & Str(OrdreColonnes(k)), CStr(CheckedListBoxChamps.GetItemChecked(k)))
        Next

        SYMBOLE_DEVISE = TextBoxDevise.Text
        ' The mode is saved as the index text "0" to "2", which the showing clamps back to that
        ' range.
        MODE_AFFICHAGE_IMAGE = CStr(ComboBoxModeImage.SelectedIndex)
        AFFICHAGE_BORDURE_IMAGE = CheckBoxBordureImage.Checked
        BACK_COULEUR_IMAGE = ComboBoxFondImage.Text
        SaveSetting("MlongP", "ListItem", "SDEV", SYMBOLE_DEVISE)
        SaveSetting("MlongP", "ListItem", "MAI", MODE_AFFICHAGE_IMAGE)
        SaveSetting("MlongP", "ListItem", "ABI", CStr(AFFICHAGE_BORDURE_IMAGE))
        SaveSetting("MlongP", "ListItem", "CFI", BACK_COULEUR_IMAGE)

        POSSESSION_DEFAUT = If(CheckBoxPossessionDefaut.Checked, "Oui", "Non")
        Accueil.NBEXEMPLAIRES_DEFAUT = If(Trim(TextBoxExemplairesDefaut.Text) = "", "None", Trim(TextBoxExemplairesDefaut.Text))
        ' Only "Oui" reads back as ticked, so "Non" and "None" both show unticked.
        AACHETER_DEFAUT = If(CheckBoxAacheterDefaut.Checked, "Oui", "None")
        PARTICULARITE_DEFAUT = If(Trim(TextBoxParticulariteDefaut.Text) = "", "None", Trim(TextBoxParticulariteDefaut.Text))
        SUPPORT_DEFAUT = If(Trim(ComboBoxSupportDefaut.Text) = "", "None", Trim(ComboBoxSupportDefaut.Text))
        ' Only "O" reads back as ticked.
        DATE_DEFAUT = If(CheckBoxDateDefaut.Checked, "O", "N")
        SaveSetting("MlongP", "ListItem", "PoD", POSSESSION_DEFAUT)
        SaveSetting("MlongP", "ListItem", "PD", Accueil.NBEXEMPLAIRES_DEFAUT)
        SaveSetting("MlongP", "ListItem", "CD", AACHETER_DEFAUT)
        SaveSetting("MlongP", "ListItem", "DD", PARTICULARITE_DEFAUT)
        SaveSetting("MlongP", "ListItem", "ED", SUPPORT_DEFAUT)
        SaveSetting("MlongP", "ListItem", "DaD", DATE_DEFAUT)

        ' Trimmed, so a label of spaces is stored empty.
        LIBELLE_PAYS = Trim(TextBoxesLibelle(0).Text)
        LIBELLE_APPRECIATION = Trim(TextBoxesLibelle(1).Text)
        LIBELLE_DATEACQUISITION = Trim(TextBoxesLibelle(2).Text)
        LIBELLE_NOTESPERSO = Trim(TextBoxesLibelle(3).Text)
        LIBELLE_RECOMPENSE = Trim(TextBoxesLibelle(4).Text)
        LIBELLE_AACQUERIR = Trim(TextBoxesLibelle(5).Text)
        LIBELLE_PARTICULARITE = Trim(TextBoxesLibelle(6).Text)
        LIBELLE_SCENARISTE = Trim(TextBoxesLibelle(7).Text)
        For i As Integer = 0 To 7
            SaveSetting("MlongP", "ListItem", "LIB" & (i + 1), Trim(TextBoxesLibelle(i).Text))
        Next

        CASE_LECTURE_SEULE_COCHEE = CheckBoxLectureSeule.Checked
        CASE_LECTURE_SEULE_PRETS_COCHEE = CheckBoxLectureSeulePrets.Checked
        SaveSetting("MlongP", "ListItem", "LEC", CStr(CASE_LECTURE_SEULE_COCHEE))
        SaveSetting("MlongP", "ListItem", "LECP", CStr(CASE_LECTURE_SEULE_PRETS_COCHEE))

        With Accueil
            .Change_Theme(NUMERO_THEME, COULEUR(1), COULEUR(2), COULEUR(3), COULEUR(4), COULEUR(5), COULEUR(6), COULEUR(7), COULEUR(8), COULEUR(9))
            .initchamp()
            .LibellePersonnalise()
            .affichage_images()
            .maj_total()
            ' The read-only mode in force is lifted, then the one chosen is applied.
            If .LECTURE_SEULE Or .LECTURE_SEULE_PRETS Then .UserLectureSeule(False)
            .LECTURE_SEULE = CASE_LECTURE_SEULE_COCHEE
            .LECTURE_SEULE_PRETS = CASE_LECTURE_SEULE_PRETS_COCHEE
            ' Both modes apply when both boxes are ticked, the general one first.
            If .LECTURE_SEULE Then .UserLectureSeule()
            If .LECTURE_SEULE_PRETS Then .UserLectureSeulePrets()
        End With
    End Sub
End Class
