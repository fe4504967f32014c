Public Class RenumFiche

    Private Sub RenumFiche_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Label1.Text = "Nouveau numéro de la fiche n° " & Accueil.IDTextBox.Text & " :"
        TextBoxNumero.Text = Accueil.IDTextBox.Text
        TextBoxNumero.SelectAll()
    End Sub

    ''' <summary>
    ''' Valider gives the current record the number typed, unless another record of the collection
    ''' holds it (SeqExist): the form then stays open.
    ''' </summary>
    Private Sub RenumFiche_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Or Accueil.MonnaieBindingSource.Current Is Nothing Then Exit Sub
        Dim nouveau As Integer
        If Not Integer.TryParse(Trim(TextBoxNumero.Text), nouveau) OrElse nouveau < 1 Then
            MsgBox("Le numéro doit être un nombre entier supérieur à 0.", MsgBoxStyle.Exclamation, Me.Text)
            e.Cancel = True
            Exit Sub
        End If
        Accueil.SaveEnregistrement()
        Dim fiche As DataRowView = Accueil.MonnaieBindingSource.Current
        Dim collection As String = Accueil.NOM_COLLEC_COURANTE
        If nouveau = fiche("Seq") Then Exit Sub
        If Accueil.MonnaieTableAdapter.SeqExist(nouveau, collection).Value > 0 Then
            MsgBox("Le numéro " & nouveau & " est déjà attribué à une autre fiche de la collection.", MsgBoxStyle.Exclamation, Me.Text)
            e.Cancel = True
            Exit Sub
        End If
        Accueil.MonnaieTableAdapter.METTRE_A_JOUR_SEQ(nouveau, collection, fiche("Seq"), fiche("Particularite").ToString, collection)
        ' New records take the number after the sequence: it must not stay below the new number.
        If nouveau > Accueil.SequenceTableAdapter.MaxSeq(collection).GetValueOrDefault Then Accueil.SequenceTableAdapter.MettreAJourSequence(nouveau, collection)
        Accueil.NUMCOURANT = nouveau
        Accueil.AfficherToutRapide()
    End Sub

End Class
