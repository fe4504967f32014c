Public Class Appreciation

    ''' <summary>
    ''' Each opening shows the rows of the Couleur table as they are in the database.
    ''' </summary>
    Private Sub Appreciation_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.CouleurTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.CouleurTableAdapter.Fill(Me.MonnaieDBDataSet.Couleur)
    End Sub

    ''' <summary>
    ''' Enregistrer writes the added, changed and deleted rows, then Accueil's list is read again.
    ''' </summary>
    Private Sub Appreciation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Validate()
        Me.ListeBindingSource.EndEdit()
        Me.CouleurTableAdapter.Update(Me.MonnaieDBDataSet.Couleur)
        Accueil.RafraichirListeAppreciation()
    End Sub
End Class
