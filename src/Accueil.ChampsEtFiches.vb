' Sets up the main form's record fields and grid, copies and deletes records, reloads all records,
' and handles menu and button clicks that open dialogs. initchamp reads each column's visibility
' (HFR), position (POS) and width (LAR-) from the SolriNix/ListItem settings, applies them to the
' grid and to the matching detail controls, and fills COLONNES_A_EXPORTER. copier_fiche and
' SupprimerFiche raise the shared FLAG_SUP_ADD while they change the binding, write through
' MonnaieTableAdapter.Update, call maj_total and update the sequence table for
' NOM_COLLEC_COURANTE. Most dialog handlers call SaveEnregistrement before ShowDialog.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.Math
Imports system.convert
Imports Microsoft.Office
Imports Microsoft.Office.Interop.Excel

Imports Collec.LanguageHelper
Imports System.Resources
Imports Renci.SshNet
Imports Imazen.WebP
Partial Public Class Accueil
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' OfieldVisible has slots 0 to 31, indexed by grid column index; slot 0 is never read because
    ''' column 0 is always shown and exported.
    ''' </summary>
    Sub initchamp()
        Dim i As Integer, j As Integer, OfieldVisible(31) As Boolean
        Dim COL() As Integer, nomR As String
        ' Column 0 is exported whatever the settings say; the loop below starts at 1.
        COLONNES_A_EXPORTER(0) = True
        For i = 1 To MonnaieDataGridView.ColumnCount - 1
            ' Str puts a leading space before a non-negative number, so column 3 is read from key
            ' "HFR 3". The default string "True" converts to True, so a column with no saved
            ' setting is visible.
            OfieldVisible(i) = GetSetting("SolriNix", "ListItem", "HFR" & Str(i), "True")
            MonnaieDataGridView.Columns(i).Visible = OfieldVisible(i)
            COLONNES_A_EXPORTER(i) = OfieldVisible(i)
        Next
        'les labels doivent etre modifie manuellement , se baser sur l index fixe le champ
        TextBoxParticularite.Visible = OfieldVisible(1)
        Label14.Visible = OfieldVisible(1)
        CheckBoxPercee.Visible = OfieldVisible(2)
        TxtboxDiametre.Visible = OfieldVisible(3)
        Label7.Visible = OfieldVisible(3)
        MatièreComboBox.Visible = OfieldVisible(4)
        MatièreLabel.Visible = OfieldVisible(4)
        Button12.Visible = OfieldVisible(4)
        txtBoxPosition.Visible = OfieldVisible(5)
        Label11.Visible = OfieldVisible(5)
        CouleurComboBox.Visible = OfieldVisible(6)
        EpoqueLabel.Visible = OfieldVisible(6)
        Button11.Visible = OfieldVisible(6)
        TextBoxEtat.Visible = OfieldVisible(7)
        Label15.Visible = OfieldVisible(7)
        txtboxNbTirages.Visible = OfieldVisible(8)
        Label6.Visible = OfieldVisible(8)
        txtboxRangee.Visible = OfieldVisible(9)
        Label10.Visible = OfieldVisible(9)
        TextBoxClasseur.Visible = OfieldVisible(10)
        Label20.Visible = OfieldVisible(10)
        TxtBoxPage.Visible = OfieldVisible(11)
        Label9.Visible = OfieldVisible(11)
        PaysComboBox.Visible = OfieldVisible(12)
        PaysLabel.Visible = OfieldVisible(12)
        Button6.Visible = OfieldVisible(12)
        TextBoxRecompense.Visible = OfieldVisible(13)
        Label4.Visible = OfieldVisible(13)
        TextBoxGraveur.Visible = OfieldVisible(14)
        Label16.Visible = OfieldVisible(14)
        ComboBoxCategorie.Visible = OfieldVisible(15)
        Label12.Visible = OfieldVisible(15)
        Button9.Visible = OfieldVisible(15)
        CheckBoxPossession.Visible = OfieldVisible(16)

        TextBoxEAN.Visible = OfieldVisible(17)
        Label2.Visible = OfieldVisible(17)
        TxtBoxDateAcq.Visible = OfieldVisible(18)
        Label13.Visible = OfieldVisible(18)
        DateTimePicker1.Visible = OfieldVisible(18)
        ValeurEstimeeTextBox.Visible = OfieldVisible(19)
        Label21.Visible = OfieldVisible(19)
        QuantitéTextBox.Visible = OfieldVisible(20)
        Label22.Visible = OfieldVisible(20)

        CheckBoxAacheter.Visible = OfieldVisible(21)
        ' Index 22 only hides the days-on-loan label here. Whether that label is shown is decided
        ' in IDTextBox_TextChanged, which also checks Button4.Visible. Indexes 23 to 25 drive no
        ' detail control in this method.
        Button4.Visible = OfieldVisible(22)
        If OfieldVisible(22) = False Then LabelJoursPret.Visible = False
        TextBoxChemin.Visible = OfieldVisible(26)
        Label3.Visible = OfieldVisible(26)
        Button3.Visible = OfieldVisible(26)
        Button5.Visible = OfieldVisible(26)
        ' The index 27 setting is kept in the shared LIEN_VISIBLE as well as applied to the
        ' controls below.
        LIEN_VISIBLE = OfieldVisible(27)
        If LIEN_VISIBLE = False Then
            Label8.Visible = False
            txtboxPoid.Visible = False
            txtLien.Visible = False
            ButtonEditer.Visible = False
        Else
            Label8.Visible = True
            ButtonEditer.Visible = True
            ' When shown, txtboxPoid and txtLien take turns: an empty txtboxPoid is shown with the
            ' button reading "-", otherwise txtLien is shown with "+". The choice depends on
            ' txtboxPoid's text at the moment initchamp runs.
            If txtboxPoid.Text = "" Then
                txtboxPoid.Visible = True
                txtLien.Visible = False
                ButtonEditer.Text = "-"
            Else
                txtboxPoid.Visible = False
                txtLien.Visible = True
                ButtonEditer.Text = "+"
            End If
        End If
        TextBoxCommentaires.Visible = OfieldVisible(28)
        Label18.Visible = OfieldVisible(28)
        NotesTextBox.Visible = OfieldVisible(29)
        NotesLabel.Visible = OfieldVisible(29)

        ' After the first loop i is one past its last value, ColumnCount, so COL gets indexes 0 to
        ' ColumnCount and covers every column from 1 up.
        ReDim COL(i)
        For i = 1 To MonnaieDataGridView.ColumnCount - 1
            ' The default is Str(i), so a column with no saved position converts " 4" to 4 and
            ' keeps its own index as its position.
            COL(i) = GetSetting("SolriNix", "ListItem", "POS" & Str(i), Str(i))
        Next i
        ' Positions are taken from the last to the first, each column put in front (DisplayIndex 0):
        ' .NET shifts the other columns, Mono re-sorts them and puts a tie in the order of the
        ' columns' indexes, so after column 0. Column 0 is put back in front at the end, and the
        ' shown columns follow in the order of their positions. Hidden columns are not placed.
        For j = MonnaieDataGridView.ColumnCount - 1 To 1 Step -1
            ' Example with three columns whose POS values are column 1 = 3, column 2 = 1 and
            ' column 3 = 2. j = 3 puts column 1 in front, j = 2 puts column 3 in front of it, and
            ' j = 1 puts column 2 in front, giving 2, 3, 1. Column 0 then goes first. If two
            ' columns share a position, the one with the higher index ends up in front.
            For i = 1 To MonnaieDataGridView.ColumnCount - 1
                If j = COL(i) And OfieldVisible(i) Then MonnaieDataGridView.Columns(i).DisplayIndex = 0
            Next i
        Next j
        ' Column 0 is moved last so that it stays first, ahead of every ordered column.
        MonnaieDataGridView.Columns(0).DisplayIndex = 0
        Dim LAR As Integer
        ' Widths are keyed by column name, for example "LAR-Num", and include column 0. A missing
        ' setting gives Val("0") = 0, so the column keeps its designed width. Only positive values
        ' are applied.
        For i = 0 To MonnaieDataGridView.ColumnCount - 1
            nomR = "LAR-" & MonnaieDataGridView.Columns(i).Name
            LAR = Val(GetSetting("SolriNix", "ListItem", nomR, "0"))
            If LAR > 0 Then MonnaieDataGridView.Columns(i).Width = LAR
        Next i


    End Sub
    ''' <summary>
    ''' Reapplies every saved column setting to the grid and the detail controls.
    ''' </summary>
    Private Sub Button13_Click_1(sender As System.Object, e As System.EventArgs)
        initchamp()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
    End Sub

    ''' <summary>
    ''' The current record is saved before the modal country dialog opens. The handlers below that
    ''' open the Devises, Matière, Appreciation, FrmCategorie, Filtres and FiltreSimples dialogs
    ''' follow the same order.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        SaveEnregistrement()
        Pays.ShowDialog()
    End Sub

    Private Sub DeviseToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Devises.ShowDialog()
    End Sub

    Private Sub MatièreToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Matière.ShowDialog()
    End Sub

    Private Sub CouleurToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Appreciation.ShowDialog()
    End Sub

    Private Sub CatégorieToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        FrmCategorie.ShowDialog()
    End Sub

    Private Sub FiltresCumulatifsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Filtres.ShowDialog()
    End Sub

    Private Sub ParChampsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        FiltreSimples.ShowDialog()
    End Sub

    ''' <summary>
    ''' The tab is chosen on the Options instance before ShowDialog, so the dialog opens on page 1.
    ''' The next two handlers open pages 2 and 3. Unlike ToolStripButton2_Click, these handlers do
    ''' not call SaveEnregistrement first.
    ''' </summary>
    Private Sub PersonnaliserToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Options.TabControl1.SelectTab(1)
        Options.ShowDialog()
    End Sub

    Private Sub ParametresToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Options.TabControl1.SelectTab(2)
        Options.ShowDialog()
    End Sub

    Private Sub ValeursParDéfautToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Options.TabControl1.SelectTab(3)
        Options.ShowDialog()
    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs)
        Filtres.ShowDialog()
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs)
        FiltreSimples.ShowDialog()
    End Sub

    ''' <summary>
    ''' A new Recap instance is created and shown modally on each click, unlike
    ''' ToolStripButton6_Click, which shows the default instance without blocking.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs)
        Dim dlg As Recap
        dlg = New Recap
        dlg.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the current record into a new one: takes a snapshot of the field values, adds a
    ''' record, gives it the next sequence number, writes the snapshot back and saves. Only the ID
    ''' differs from the source.
    ''' </summary>
    Private Sub copier_fiche()
        Dim c(), ligne As String, i As Integer, ch() As Image, but As Boolean, Ochk() As Boolean
        Dim ans As String, cv As Boolean

        ' This count limit applies only when the category's Tag is "0" or STATUTLICENCE is 1. With
        ' more than 40 records the copy stops, and a Yes answer opens CommanderPro.
        If ComboBoxCategorie.Tag = "0" Or STATUTLICENCE = 1 Then
            If Me.MonnaieTableAdapter.CountDeMonnaie().Value > 40 Then
                ans = MsgBox("Cette version d'évaluation est limitée en nombre de fiches." & vbNewLine &
                            "Pour enlever cette limitation, vous devez acheter la version complète (nombre de fiches illimité)." & vbNewLine &
                            "Désirez vous acheter la version complète ?", MsgBoxStyle.YesNo, "Version d'évaluation")
                If ans = vbYes Then
                    CommanderPro.ShowDialog()
                End If
                Exit Sub
            End If
        End If

        ' With no rows there is no current record to copy from.
        If Me.MonnaieDataGridView.RowCount < 1 Then
            MsgBox("Aucune fiche à copier", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' c holds the field texts at fixed indexes 0 to 29, and the restore below reads them back
        ' at the same indexes. ch(0) holds the picture, and Ochk(1) to Ochk(4) hold the four check
        ' boxes.
        ReDim c(Me.MonnaieDataGridView.Columns.Count + 3)
        ReDim ch(3)
        ReDim Ochk(4)
        ' The source ID is kept only for the confirmation message; the new record gets its own
        ' number.
        c(0) = Me.IDTextBox.Text
        c(1) = Me.PaysComboBox.Text
        c(2) = Me.DevisesComboBox.Text

        c(5) = Me.ValeurEstimeeTextBox.Text
        c(6) = Me.MatièreComboBox.Text
        c(7) = Me.CouleurComboBox.Text
        c(8) = Me.NotesTextBox.Text
        c(9) = Me.QuantitéTextBox.Text
        c(10) = Me.txtboxNbTirages.Text
        c(11) = Me.TxtboxDiametre.Text
        ' txtboxPoid is shown while its text is read, then its previous visibility is put back, so
        ' the Poid/Lien toggle set by initchamp is kept.
        cv = txtboxPoid.Visible
        txtboxPoid.Visible = True
        c(12) = txtboxPoid.Text
        txtboxPoid.Visible = cv
        c(13) = Me.TextBoxClasseur.Text
        c(14) = Me.TxtBoxPage.Text
        c(15) = Me.txtboxRangee.Text
        c(16) = Me.txtBoxPosition.Text
        c(17) = Me.ComboBoxCategorie.Text
        c(18) = Me.TxtBoxDateAcq.Text
        c(19) = Me.TextBoxParticularite.Text
        c(20) = Me.TextBoxEtat.Text
        c(21) = Me.TextBoxGraveur.Text
        c(22) = Me.TextBoxCollecCourante.Text
        c(23) = Me.TextBoxCommentaires.Text
        c(24) = Me.TextBoxDatePret.Text
        c(25) = Me.TextBoxChemin.Text
        c(26) = Me.TextBoxRecompense.Text
        c(27) = Me.TextBoxEtat.Text

        c(28) = Me.TextBoxEAN.Text

        c(29) = Me.TextBoxDateRetour.Text

        ch(0) = Me.AversPictureBox.Image

        Ochk(1) = Me.CheckBoxPossession.Checked
        Ochk(2) = Me.CheckBoxPercee.Checked
        Ochk(3) = Me.CheckBoxAacheter.Checked
        Ochk(4) = Me.CheckBoxPrétéCaché.Checked
        'sort liste tabs

        Me.MonnaieDataGridView.Sort(Me.Num, System.ComponentModel.ListSortDirection.Ascending)

        ' A second limit applies past 85 records, counted in the table or in the grid. When
        ' STATUTLICENCE is above 1 and vval() is False, VCOMP is False or the category Tag is "0",
        ' Showmsgpi is shown and nothing is added. The grid has already been sorted by Num by this
        ' point.
        If Me.MonnaieTableAdapter.CountDeMonnaie().Value > 85 Or Me.MonnaieDataGridView.RowCount > 85 Then
            If STATUTLICENCE > 1 AndAlso (Not vval() Or Not VCOMP Or ComboBoxCategorie.Tag = "0") Then
                Showmsgpi()
                Exit Sub
            End If
        End If
        ' FLAG_SUP_ADD is True only around AddNew here, and around the deletions in
        ' SupprimerFiche.
        FLAG_SUP_ADD = True
        Me.MonnaieBindingSource.AddNew()
        ' On Mono, AddNew leaves the position on the record that was current.
        Me.MonnaieBindingSource.Position = Me.MonnaieBindingSource.Count - 1
        FLAG_SUP_ADD = False
        Dim SautNumfiche As Integer
        ' The new number is the collection's highest sequence plus one, and it is stored back as
        ' the sequence. For example, MaxSeq 57 gives sequence 58, ID 58 and "copiée sous le numéro
        ' 58" in the message.
        SautNumfiche = Me.SequenceTableAdapter.MaxSeq(NOM_COLLEC_COURANTE)
        Call Me.SequenceTableAdapter.MettreAJourSequence(SautNumfiche + 1, NOM_COLLEC_COURANTE)
        Me.IDTextBox.Text = (SautNumfiche + 1)
        ' The snapshot is written back after InitChampsABlanc, so the copy keeps the source's
        ' values whatever that call sets.
        InitChampsABlanc()

        Me.PaysComboBox.Text = c(1)
        Me.DevisesComboBox.Text = c(2)

        Me.ValeurEstimeeTextBox.Text = c(5)
        Me.MatièreComboBox.Text = c(6)
        Me.CouleurComboBox.Text = c(7)
        Me.NotesTextBox.Text = c(8)
        Me.QuantitéTextBox.Text = c(9)
        Me.txtboxNbTirages.Text = c(10)
        Me.TxtboxDiametre.Text = c(11)
        Me.txtboxPoid.Text = c(12)
        Me.TextBoxClasseur.Text = c(13)
        Me.TxtBoxPage.Text = c(14)
        Me.txtboxRangee.Text = c(15)
        Me.txtBoxPosition.Text = c(16)
        Me.ComboBoxCategorie.Text = c(17)
        Me.TxtBoxDateAcq.Text = c(18)
        Me.TextBoxParticularite.Text = c(19)
        Me.TextBoxEtat.Text = c(20)
        Me.TextBoxGraveur.Text = c(21)
        ' The copy is given the same Image object the source showed; it is not duplicated.
        Me.AversPictureBox.Image = ch(0)
        Me.TextBoxCollecCourante.Text = c(22)
        Me.TextBoxCommentaires.Text = c(23)
        Me.TextBoxDatePret.Text = c(24)
        Me.TextBoxChemin.Text = c(25)
        Me.TextBoxRecompense.Text = c(26)
        Me.TextBoxEtat.Text = c(27)
        Me.TextBoxEAN.Text = c(28)
        Me.TextBoxDateRetour.Text = c(29)
        ' CheckState and Checked are both set so that each box matches the snapshot, whether it
        ' shows checked or unchecked.
        If Ochk(1) Then
            Me.CheckBoxPossession.CheckState = CheckState.Checked
            Me.CheckBoxPossession.Checked = True
        Else
            Me.CheckBoxPossession.CheckState = CheckState.Unchecked
            Me.CheckBoxPossession.Checked = False
        End If

        If Ochk(2) Then
            Me.CheckBoxPercee.CheckState = CheckState.Checked
            Me.CheckBoxPercee.Checked = True
        Else
            Me.CheckBoxPercee.CheckState = CheckState.Unchecked
            Me.CheckBoxPercee.Checked = False
        End If

        If Ochk(3) Then
            Me.CheckBoxAacheter.CheckState = CheckState.Checked
            Me.CheckBoxAacheter.Checked = True
        Else
            Me.CheckBoxAacheter.CheckState = CheckState.Unchecked
            Me.CheckBoxAacheter.Checked = False
        End If

        If Ochk(4) Then
            Me.CheckBoxPrétéCaché.CheckState = CheckState.Checked
            Me.CheckBoxPrétéCaché.Checked = True
        Else
            Me.CheckBoxPrétéCaché.CheckState = CheckState.Unchecked
            Me.CheckBoxPrétéCaché.Checked = False
        End If
        ' Validate commits the focused control, EndEdit commits the row, then Update writes it to
        ' the database. An error here is reported, and the confirmation below is not shown.
        Try
            ' Writes the values set above into the new record (Mono) and saves it.
            EnregistrerImage(ch(0))
            Me.Validate()
            Me.MonnaieBindingSource.EndEdit()
            Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
            ' The totals are recomputed only after a successful save. On failure the catch leaves
            ' before the success message.
            maj_total()

        Catch ex As Exception
            MsgBox("La fiche n'a pas pu être copiée :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Copie")
            Exit Sub
        End Try


        MsgBox("La fiche numéro " & c(0) & " a été copiée sous le numéro " & Str(SautNumfiche + 1) & vbCrLf & vbCrLf &
                        "Vous pouvez modifier les informations de la fiche " & Str(SautNumfiche + 1), MsgBoxStyle.OkOnly, "Fiche copiée avec succès")

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs)

        copier_fiche()

    End Sub

    ''' <summary>
    ''' The default Recap instance is shown without blocking. If it is minimized it is maximized,
    ''' otherwise it is brought to the front. The wait cursor set here is not reset in this handler.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs)

        SaveEnregistrement()
        Cursor.Current = Cursors.WaitCursor
        FrmRecap = Recap
        FrmRecap.Show()

        If FrmRecap.WindowState = FormWindowState.Minimized Then
            FrmRecap.WindowState = FormWindowState.Maximized
        Else
            FrmRecap.BringToFront()
        End If

    End Sub

    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Filtres.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)
        SaveEnregistrement()
        Options.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows all records and returns to the record that was current.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(sender As System.Object, e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        AfficherTout()
    End Sub


    Private Sub FiltresParDéfautToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Options.TabControl1.SelectTab(5)
        Options.ShowDialog()
    End Sub

    ''' <summary>
    ''' The navigator's delete button and the menu item both go through SupprimerFiche, which asks
    ''' for confirmation.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        SupprimerFiche()
    End Sub

    Private Sub SupprimerFicheToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        SupprimerFiche()
    End Sub

    ''' <summary>
    ''' Deletes either the current record or every selected row after confirmation, saves the
    ''' deletion, recomputes the totals and resets the collection's sequence from ScalarQuery.
    ''' </summary>
    Private Sub SupprimerFiche()
        Dim but As String, sn As Integer, sl As Integer, i As Integer, j As Integer
        If MonnaieDataGridView.Rows.Count = 0 Then Exit Sub
        ' A cell being edited is ended first: on Mono its value would go into the record taking the
        ' deleted one's place.
        MonnaieDataGridView.EndEdit()
        FLAG_SUP_ADD = True
        ' A row with any selected cell becomes a selected row, so a cell selection counts. For
        ' example, cells selected in rows 2 and 5 select both rows, sl becomes 2 and the multi-row
        ' branch runs.
        For i = 0 To MonnaieDataGridView.RowCount - 1
            For j = 0 To MonnaieDataGridView.ColumnCount - 1
                If MonnaieDataGridView.Rows(i).Cells(j).Selected = True Then
                    MonnaieDataGridView.Rows(i).Selected = True
                    Exit For
                End If
            Next j
        Next i
        sl = MonnaieDataGridView.SelectedRows.Count
        ' With zero or one selected row, the record removed is the current row's, not necessarily
        ' the selected one.
        If sl < 2 Then
            but = MsgBox("Voulez-vous supprimer la fiche courante ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation de suppression")
            If but = vbYes Then
                ' The new-row placeholder cannot be removed and is skipped.
                ' The record is removed through the binding: on Mono, removing the grid's row leaves it in the table.
                If Not MonnaieDataGridView.CurrentRow.IsNewRow Then MonnaieBindingSource.Remove(MonnaieDataGridView.CurrentRow.DataBoundItem)

                ' Update is tried a second time if the first attempt throws; a second failure
                ' reaches the outer catch and is reported. The same retry is used for the sequence
                ' update.
                Try
                    Me.Validate()
                    Me.MonnaieBindingSource.EndEdit()
                    Try
                        Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
                    Catch  ex As Exception
                        Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
                    End Try
                    maj_total()
                    Try
                        ' The value ScalarQuery returns for the collection becomes the new
                        ' sequence value, from which the next copy_fiche number is computed.
                        sn = Me.MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE)
                        Call Me.SequenceTableAdapter.MettreAJourSequence(sn, NOM_COLLEC_COURANTE)
                    Catch ex As Exception
                        sn = Me.MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE)
                        Call Me.SequenceTableAdapter.MettreAJourSequence(sn, NOM_COLLEC_COURANTE)
                    End Try
                Catch ex As Exception
                    MsgBox("La suppression n'a pas pu être enregistrée :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Suppression")
                End Try
            End If
        Else
            but = MsgBox("Confimez-vous la suppression des " & sl.ToString & " fiches sélectionnées ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "SUPPRESSIONS DE PLUSIEURS FICHES")
            If but = vbYes Then

                ' Each selected row's bound record is removed through the binding source. The
                ' deletions reach the database only at the Update below.
                For Each row As DataGridViewRow In Me.MonnaieDataGridView.SelectedRows
                    MonnaieBindingSource.Remove(row.DataBoundItem)
                Next
                Try
                    Me.Validate()
                    Me.MonnaieBindingSource.EndEdit()
                    Try
                        Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
                    Catch ex As Exception
                        Me.MonnaieTableAdapter.Update(MonnaieDBDataSet.Monnaie)
                    End Try
                    maj_total()
                    Try
                        sn = Me.MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE)
                        Call Me.SequenceTableAdapter.MettreAJourSequence(sn, NOM_COLLEC_COURANTE)
                    Catch ex As Exception
                        sn = Me.MonnaieTableAdapter.ScalarQuery(NOM_COLLEC_COURANTE)
                        Call Me.SequenceTableAdapter.MettreAJourSequence(sn, NOM_COLLEC_COURANTE)
                    End Try
                Catch ex As Exception
                    MsgBox("La suppression n'a pas pu être enregistrée :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Suppression")
                End Try
            End If
        End If
        ' The flag is lowered whether the deletion was confirmed, cancelled or failed.
        FLAG_SUP_ADD = False
        ' On Mono the grid moves to the next row before removing one, and the record shown to the
        ' row after it: the record shown follows the grid.
        If MonnaieDataGridView.CurrentRow IsNot Nothing Then MonnaieBindingSource.Position = MonnaieDataGridView.CurrentRow.Index
        ' This also clears the rows selected by the loop above when the user answers No.
        MonnaieDataGridView.ClearSelection()

    End Sub

    Private Sub CopierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs whenever the ID text changes, for example when moving to another record. It hides the
    ''' days label and GroupBox2, then, for a record marked as lent with a valid loan date, writes
    ''' the number of days since that date. For example, 10 days ago gives "Prété depuis 10 jours"
    ''' and 1 day gives "1 jour". On the same day or for a future date, nbDays is not positive, so
    ''' the label keeps its old text and stays hidden.
    ''' </summary>
    Private Sub IDTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles IDTextBox.TextChanged
        Dim [lib] As String, nbDays As Integer, dp As String, myDate As Date

        LabelJoursPret.Visible = False
        GroupBox2.Visible = False
        If CheckBoxPrétéCaché.Checked Then


            'pij des prets
            If TextBoxDatePret.Text <> "" Then
                dp = TextBoxDatePret.Text
                If IsDate(dp) Then

                    ' The string is converted with the current culture's date rules; IsDate has
                    ' already checked that it converts.
                    myDate = dp
                    nbDays = DateDiff(DateInterval.Day, myDate, Now())
                    If nbDays > 1 Then
                        [lib] = " jours"
                    Else
                        [lib] = " jour"
                    End If
                    If nbDays > 0 Then
                        If (Not CACHERLABELJOURSPRET) Then
                            ' The label appears only if CACHERLABELJOURSPRET is False and Button4,
                            ' which initchamp ties to index 22, is visible.
                            If Button4.Visible Then LabelJoursPret.Visible = True
                        End If
                        [lib] = "Prété depuis " & nbDays & [lib]
                        LabelJoursPret.Text = [lib]
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs)
        'pb mise à jour updatecurrentvalue
        MonnaieBindingSource.ResumeBinding()
    End Sub

    Private Sub AdministrationDesDonnéesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the record, remembers the current row's Num, reloads the whole collection, sorts it by
    ''' Num, removes the binding filter and clears the recap filter description. Unless naviguer is
    ''' False, it returns to the remembered record, then recomputes the totals. Any error left is
    ''' shown in a message.
    ''' </summary>
    Public Sub AfficherTout(Optional naviguer As Boolean = True)
        SaveEnregistrement()

        Try
            Dim NumFicheCourante As Integer

            Try
                ' With no current row or an empty Num cell the call throws, and -1 is passed to
                ' NaviguerVersFiche.
                NumFicheCourante = Val(Me.MonnaieDataGridView.CurrentRow.Cells("Num").Value.ToString)
            Catch ex As Exception
                NumFicheCourante = -1
            End Try
            Try
                ' The fill is tried a second time; a second failure goes to the outer catch.
                MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            Catch ex As Exception
                MonnaieTableAdapter.FillByCOLLECTYPE(Me.MonnaieDBDataSet.Monnaie, NOM_COLLEC_COURANTE)
            End Try
            Try
                ' A failed sort is ignored and the reload goes on.
                MonnaieDataGridView.Sort(Num, System.ComponentModel.ListSortDirection.Ascending)
            Catch    ex As Exception

            End Try
            MonnaieBindingSource.Filter = ""
            MonnaieTableAdapter.Dispose()
            ' The recap reads these shared fields to describe the filter; after this reload they
            ' say no filter is applied.
            CHAMPS_FILTRE_RECAP = "Afficher tout"
            VALEUR_FILTRE_RECAP = ""
            If naviguer Then NaviguerVersFiche(NumFicheCourante)
            maj_total()
        Catch    ex As Exception
            MsgBox("Les fiches n'ont pas pu être relues :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Afficher tout")
        End Try
    End Sub

    ''' <summary>
    ''' Also handles the label's click; the label is hidden once every record is shown.
    ''' </summary>
    Private Sub AfficherToutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AfficherToutToolStripMenuItem.Click, LabelAfficherTout.Click
        AfficherTout()
        LabelAfficherTout.Visible = False
    End Sub

    Private Sub RestaurerLaBaseDeDonnéeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RestaurerLaBaseDeDonnéeToolStripMenuItem.Click
        ' The backup dialog opens on its page 1.
        Sauvegarde.TabControl1.SelectTab(1)
        Sauvegarde.ShowDialog()


    End Sub
    Private Sub MiseÀJourToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiseÀJourToolStripMenuItem.Click
        Verif_VersionDisponible_asynchroneNEW()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        CommanderPro.ShowDialog()
    End Sub

    Private Sub SupportTechniqueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SupportTechniqueToolStripMenuItem.Click
        ContacterAuteur()

    End Sub

    ''' <summary>
    ''' Builds a mailto URI from the parts that are not empty and opens it with the system's mailto
    ''' handler. For example, CC "x" and Subject "Hi" build "&amp;CC=x&amp;Subject=Hi". The first
    ''' character becomes "?", giving "mailto:" &amp; strAddress &amp; "?CC=x&amp;Subject=Hi".
    ''' </summary>
    Public Sub SendMail(strAddress As String, Optional strCC_V As Object = Nothing,
                        Optional strBCC_V As Object = Nothing, Optional strSubject_V As Object = Nothing,
                        Optional strBodyText_V As Object = Nothing)

        Dim strCC As String
        Dim strBCC As String
        Dim strSubject As String
        Dim strBodytext As String

        Dim Parm As String
        Parm = ""

        ' Parts left at Nothing convert to Nothing strings, whose Len is 0.
        strCC = strCC_V
        strBCC = strBCC_V
        strSubject = strSubject_V
        strBodytext = strBodyText_V

        ' Trim(Len(s)) gives the length as text, "0" converts to False, and any other length
        ' converts to True. So only non-empty parts are added, and they are added as given.
        If Trim(Len(strCC)) Then Parm = Parm & "&CC=" & strCC
        If Trim(Len(strBCC)) Then Parm = Parm & "&BCC=" & strBCC
        If Trim(Len(strSubject)) Then Parm = Parm & "&Subject=" & strSubject
        If Trim(Len(strBodytext)) Then Parm = Parm & "&Body=" & strBodytext
        ' The Mid statement replaces the leading "&" with "?" in place.
        If Not Len(Parm) = 0 Then Mid(Parm, 1, 1) = "?"

        Parm = "mailto:" & strAddress & Parm
        ' The "open" verb with SW_SHOWNORMAL passes the URI to whichever program the system has
        ' registered for mailto.
        ShellExecute(0, "open", Parm, 0, 0, SW_SHOWNORMAL)
    End Sub

    ''' <summary>
    ''' Shows the count returned by CountDeMonnaie, the same query the copy limits use.
    ''' </summary>
    Private Sub Button1_Click_2(sender As System.Object, e As System.EventArgs)
        MsgBox(Me.MonnaieTableAdapter.CountDeMonnaie().Value)

    End Sub


    Private Sub AnnéeTextBox_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub TxtBoxPage_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    Private Sub TxtBoxPage_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub txtboxRangee_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    Private Sub txtboxRangee_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


End Class
