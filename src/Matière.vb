Public Class Matière

    ''' <summary>
    ''' Each opening shows the rows of the Matière table as they are in the database.
    ''' </summary>
    Private Sub Matière_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.MatièreTableAdapter.Connection.ConnectionString = CNXSTRING
        Me.MatièreTableAdapter.Fill(Me.MonnaieDBDataSet.Matière)
    End Sub

    ''' <summary>
    ''' Enregistrer writes the added, changed and deleted rows, then Accueil's list is read again.
    ''' </summary>
    Private Sub Matière_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me.Validate()
        Me.ListeBindingSource.EndEdit()
        Me.MatièreTableAdapter.Update(Me.MonnaieDBDataSet.Matière)
        Accueil.RafraichirListeGenre()
    End Sub
End Class
