Public Class Devises

    ''' <summary>
    ''' Each opening shows the rows of the Devises table as they are in the database.
    ''' </summary>
    Private Sub Devises_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.DevisesTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.DevisesTableAdapter.Fill(Me.MonnaieDBDataSet.Devises)
    End Sub

    ''' <summary>
    ''' Enregistrer writes the added, changed and deleted rows, then Accueil's list is read again.
    ''' </summary>
    Private Sub Devises_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Validate()
        Me.ListeBindingSource.EndEdit()
        Me.DevisesTableAdapter.Update(Me.MonnaieDBDataSet.Devises)
        Accueil.DevisesTableAdapter.Fill(Accueil.MonnaieDBDataSet.Devises)
    End Sub
End Class
