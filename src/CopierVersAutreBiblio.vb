''' <summary>
''' When the form is shown, it fills the combo with every collection except the current one. When it
''' closes with OK, it checks that a destination was chosen and gathers the records selected in
''' Accueil's grid. It then saves the current record and numbers each selected record in turn from
''' the destination's sequence. Last, it resets NUMCOURANT and reloads the grid.
''' </summary>
Public Class CopierVersAutreBiblio

    Private Sub CopierVersAutreBiblio_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form is hidden, and the list is only rebuilt on
        ' showing.
        If Not Visible Then Exit Sub
        ComboBoxCollection.Items.Clear()
        For Each ligne As DataRow In Accueil.MonnaieDBDataSet.Sequence.Rows
            If ligne("Collec").ToString <> Accueil.NOM_COLLEC_COURANTE Then ComboBoxCollection.Items.Add(ligne("Collec").ToString)
        Next
        ' With no other collection nothing is preselected, so the empty choice is refused on
        ' closing.
        If ComboBoxCollection.Items.Count > 0 Then ComboBoxCollection.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Valider moves (METTRE_A_JOUR_SEQ) or copies the records selected in the grid into the chosen
    ''' collection, each under the next number of that collection's sequence.
    ''' </summary>
    Private Sub CopierVersAutreBiblio_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then Exit Sub
        Dim cible As String = ComboBoxCollection.Text
        Dim source As String = Accueil.NOM_COLLEC_COURANTE
        If cible = "" Then
            MsgBox("Choisissez la collection de destination.", MsgBoxStyle.Exclamation, Me.Text)
            ' Cancelling keeps the form open so a destination can still be picked.
            e.Cancel = True
            Exit Sub
        End If
        Dim fiches As New List(Of DataRow)
        ' Several selected cells can share a row, so Distinct keeps each row once and the records
        ' are numbered in grid order: cells in rows 4, 2, 4 give rows 2 then 4.
        For Each row As DataGridViewRow In Accueil.MonnaieDataGridView.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.OwningRow).Distinct.OrderBy(Function(r) r.Index)
            ' The new-row placeholder has no DataRow behind it.
            If Not row.IsNewRow Then fiches.Add(CType(row.DataBoundItem, DataRowView).Row)
        Next
        Accueil.SaveEnregistrement()
        Dim numero As Integer
        For Each fiche As DataRow In fiches
            ' Copies add records: the evaluation limit of copier_fiche applies to them.
            If RadioButtonCopier.Checked AndAlso Accueil.LimiteFichesAtteinte(0) Then Exit For
            ' An empty destination yields Nothing, hence 0 and a first number of 1; if the maximum
            ' is 12, three records get 13, 14 and 15.
            numero = Accueil.SequenceTableAdapter.MaxSeq(cible).GetValueOrDefault + 1
            ' The sequence is advanced inside the loop so no two records receive the same number.
            Accueil.SequenceTableAdapter.MettreAJourSequence(numero, cible)
            If RadioButtonCopier.Checked Then
                Dim copie As DataRow = Accueil.MonnaieDBDataSet.Monnaie.NewRow()
                ' Every column is copied before Seq and COL_TYPE are overwritten for the
                ' destination.
                copie.ItemArray = fiche.ItemArray
                copie("Seq") = numero
                copie("COL_TYPE") = cible
                Accueil.MonnaieDBDataSet.Monnaie.Rows.Add(copie)
                Accueil.MonnaieTableAdapter.Update(Accueil.MonnaieDBDataSet.Monnaie)
            Else
                ' The record to move is identified by its old Seq, its Particularite and the
                ' source collection.
                Accueil.MonnaieTableAdapter.METTRE_A_JOUR_SEQ(numero, cible, fiche("Seq"), fiche("Particularite").ToString, source)
            End If
        Next
        Accueil.NUMCOURANT = -1
        Accueil.AfficherToutRapide()
    End Sub

End Class
