Public Class Pays

    ''' <summary>
    ''' Each opening shows the rows of the Pays table as they are in the database.
    ''' </summary>
    Private Sub Pays_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.PaysTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.PaysTableAdapter.Fill(Me.MonnaieDBDataSet.Pays)
    End Sub

    ''' <summary>
    ''' Enregistrer writes the added, changed and deleted rows, then Accueil's list is read again.
    ''' </summary>
    Private Sub Pays_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Validate()
        Me.ListeBindingSource.EndEdit()
        Me.PaysTableAdapter.Update(Me.MonnaieDBDataSet.Pays)
        Accueil.RafraichirListePublic()
    End Sub
End Class
