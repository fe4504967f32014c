Public Class Renumerotation

    ''' <summary>
    ''' Valider numbers the records of the current collection 1, 2, 3... in the order chosen. Num1
    ''' marks the records already renumbered, so a record never takes a number twice. A record
    ''' without a title cannot be found by the update: it keeps its number, which is skipped.
    ''' </summary>
    Private Sub Renumerotation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then Exit Sub
        Dim collection As String = Accueil.NOM_COLLEC_COURANTE
        Dim fiches As New MonnaieDBDataSet.MonnaieDataTable()
        Accueil.SaveEnregistrement()
        If RadioButtonTitre.Checked Then
            Accueil.MonnaieTableAdapter.FillByCollecOrdreTitre(fiches, collection)
        Else
            Accueil.MonnaieTableAdapter.FillByCollecOrdreSeq(fiches, collection)
        End If
        Dim sansTitre = fiches.Where(Function(f) f.IsParticulariteNull).Select(Function(f) f.Seq).ToList
        Dim numero As Integer = 0
        Accueil.MonnaieTableAdapter.REMETTRE_FLAG_NUM1_A_0(collection)
        For Each fiche In fiches.Where(Function(f) Not f.IsParticulariteNull)
            numero += 1
            Do While sansTitre.Contains(numero)
                numero += 1
            Loop
            Accueil.MonnaieTableAdapter.METTRE_A_JOUR_SEQ_NUM1(numero, collection, fiche.Seq, fiche.Particularite, collection)
        Next
        Accueil.MonnaieTableAdapter.REMETTRE_FLAG_NUM1_A_0(collection)
        Accueil.SequenceTableAdapter.MettreAJourSequence(Math.Max(numero, If(sansTitre.Count = 0, 0, sansTitre.Max)), collection)
        Accueil.NUMCOURANT = -1
        Accueil.AfficherToutRapide()
    End Sub

End Class
