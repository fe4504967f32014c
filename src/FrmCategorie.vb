Public Class FrmCategorie

    ''' <summary>
    ''' Each opening shows the rows of the Categorie table as they are in the database.
    ''' </summary>
    Private Sub FrmCategorie_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.CategorieTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.CategorieTableAdapter.Fill(Me.MonnaieDBDataSet.Categorie)
    End Sub

    ''' <summary>
    ''' Enregistrer writes the added, changed and deleted rows, then Accueil's list is read again.
    ''' </summary>
    Private Sub FrmCategorie_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Validate()
        Me.ListeBindingSource.EndEdit()
        Me.CategorieTableAdapter.Update(Me.MonnaieDBDataSet.Categorie)
        Accueil.RafraichirListeSupport()
    End Sub
End Class
