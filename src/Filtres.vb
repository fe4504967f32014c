Public Class Filtres

    ' The grid's visible columns, in the order of the field lists.
    Private colonnes As List(Of DataGridViewColumn)

    Private Sub Filtres_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        colonnes = Accueil.MonnaieDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
        For Each champ As ComboBox In {ComboBoxChamp1, ComboBoxChamp2, ComboBoxChamp3}
            Dim choix As Integer = Math.Max(champ.SelectedIndex, 0)
            champ.Items.Clear()
            champ.Items.AddRange(colonnes.Select(Function(c) c.HeaderText).ToArray)
            champ.SelectedIndex = Math.Min(choix, colonnes.Count - 1)
        Next
    End Sub

    ''' <summary>
    ''' The criteria with a value are combined: a record must meet all of them. With none, every
    ''' record is shown.
    ''' </summary>
    Private Sub Filtres_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim champs As New List(Of String), valeurs As New List(Of String)
        For Each critere In {(ComboBoxChamp1, TextBoxValeur1), (ComboBoxChamp2, TextBoxValeur2), (ComboBoxChamp3, TextBoxValeur3)}
            If Trim(critere.Item2.Text) <> "" Then
                champs.Add(colonnes(critere.Item1.SelectedIndex).Name)
                valeurs.Add(Trim(critere.Item2.Text))
            End If
        Next
        If champs.Count = 0 Then
            Accueil.AfficherTout()
        Else
            Accueil.AppliquerFiltre(String.Join("|", champs), String.Join("|", valeurs))
        End If
    End Sub
End Class
