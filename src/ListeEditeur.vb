''' <summary>
''' The list editors Matière, Appreciation, Pays, FrmCategorie and Devises: the entries of one lookup table
''' in a list box (Mono's DataGridView throws when its new row is committed). Ajouter and Renommer take the
''' name typed, an empty one is not stored; Enregistrer writes the table, then Accueil's list is read again.
''' </summary>
Public MustInherit Class ListeEditeur
    Private ReadOnly Adaptateur As MonnaieDBDataSetTableAdapters.ListeTableAdapter
    Private ReadOnly Table As DataTable
    Private ReadOnly Rafraichir As Action

    Protected Sub New(ByVal Titre As String, ByVal Nom As String, ByVal Adaptateur As MonnaieDBDataSetTableAdapters.ListeTableAdapter, ByVal Rafraichir As Action)
        InitializeComponent()
        Me.Text = Titre
        Me.Adaptateur = Adaptateur
        Me.Table = New MonnaieDBDataSet().Tables(Nom)
        Me.Rafraichir = Rafraichir
        ListBoxValeurs.DisplayMember = Nom
        ListBoxValeurs.DataSource = Table
    End Sub

    ''' <summary>
    ''' Each opening shows the rows of the table as they are in the database.
    ''' </summary>
    Private Sub ListeEditeur_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Adaptateur.Connection.ConnectionString = CNXSTRING
        Adaptateur.Fill(Table)
    End Sub

    Private Sub ListBoxValeurs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxValeurs.SelectedIndexChanged
        TextBoxValeur.Text = ListBoxValeurs.Text
    End Sub

    Private Sub ButtonAjouter_Click(sender As Object, e As EventArgs) Handles ButtonAjouter.Click
        If Trim(TextBoxValeur.Text) <> "" Then Table.Rows.Add(Nothing, Trim(TextBoxValeur.Text))
    End Sub

    Private Sub ButtonRenommer_Click(sender As Object, e As EventArgs) Handles ButtonRenommer.Click
        If Trim(TextBoxValeur.Text) <> "" And ListBoxValeurs.SelectedItem IsNot Nothing Then ListBoxValeurs.SelectedItem.Row(1) = Trim(TextBoxValeur.Text)
    End Sub

    Private Sub ButtonSupprimer_Click(sender As Object, e As EventArgs) Handles ButtonSupprimer.Click
        If ListBoxValeurs.SelectedItem IsNot Nothing Then ListBoxValeurs.SelectedItem.Delete()
    End Sub

    Private Sub ListeEditeur_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Adaptateur.Update(Table)
        Rafraichir()
    End Sub
End Class
