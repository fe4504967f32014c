Public Class FiltreSimples

    ' The grid's visible columns, in the order of ComboBoxChamp.
    Private colonnes As List(Of DataGridViewColumn)

    ''' <summary>
    ''' Offers the fields the grid shows; the last filter or quick search (CHAMPS_FILTRE,
    ''' VALEUR_FILTRE) is shown again.
    ''' </summary>
    Private Sub FiltreSimples_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        colonnes = Accueil.MonnaieDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
        ComboBoxChamp.Items.Clear()
        ComboBoxChamp.Items.AddRange(colonnes.Select(Function(c) c.HeaderText).ToArray)
        ComboBoxChamp.SelectedIndex = Math.Max(colonnes.FindIndex(Function(c) c.Name = Accueil.CHAMPS_FILTRE), 0)
        ComboBoxValeur.Text = Trim(Replace(Accueil.VALEUR_FILTRE & "", "%", " "))
    End Sub

    ''' <summary>
    ''' The values the chosen field holds in the collection are offered in the list.
    ''' </summary>
    Private Sub ComboBoxChamp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxChamp.SelectedIndexChanged
        If ComboBoxChamp.SelectedIndex < 0 Then Exit Sub
        Dim nom As String = colonnes(ComboBoxChamp.SelectedIndex).DataPropertyName
        ComboBoxValeur.Items.Clear()
        ComboBoxValeur.Items.AddRange(Accueil.MonnaieDBDataSet.Monnaie.AsEnumerable.Select(Function(r) r(nom).ToString).Where(Function(t) t <> "").Distinct.OrderBy(Function(t) t).ToArray)
    End Sub

    Private Sub FiltreSimples_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' As in Filtres, an empty value shows every record.
        If Trim(ComboBoxValeur.Text) = "" Then
            Accueil.AfficherTout()
        Else
            Accueil.AppliquerFiltre(colonnes(ComboBoxChamp.SelectedIndex).Name, ComboBoxValeur.Text)
        End If
    End Sub
End Class
