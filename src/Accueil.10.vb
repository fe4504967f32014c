Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    Public CHAMPS_FILTRE As String
    Public VALEUR_FILTRE As String

    Public DERNIERE_RECHERCHE As String

    Public NUMCOURANT As Integer

    Friend WithEvents MonnaieDBDataSet As MonnaieDBDataSet
    Friend WithEvents MonnaieTableAdapter As MonnaieDBDataSetTableAdapters.MonnaieTableAdapter

    ' -------------------------------------
    ' PICTUREBOX de recherche rapide
    ' -------------------------------------

    Private Sub PictureBoxSearch_DoubleClick(sender As Object, e As EventArgs) Handles PictureBoxSearch.DoubleClick
        ' Closing the search box clears it and shows the collection name again.
        TextBoxSearch.Visible = False
        TextBoxSearch.Text = ""

        TextBoxCollecCourante.Text = NOM_COLLEC_COURANTE


    End Sub

    Private Sub SetPlaceholder(tb As TextBox, placeholder As String)
        tb.Text = placeholder
        tb.ForeColor = Color.Gray
    End Sub


    Private Sub TextBoxSearch_GotFocus(sender As Object, e As EventArgs) Handles TextBoxSearch.GotFocus
        ' Grey text marks the placeholder, so typed text that matches the placeholder words is not
        ' cleared.
        If TextBoxSearch.ForeColor = Color.Gray Then
            TextBoxSearch.Text = ""
            TextBoxSearch.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBoxSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxSearch.KeyDown
        ' Si le texte actuel est le placeholder (gris), on efface au début de la frappe
        If TextBoxSearch.ForeColor = Color.Gray Then
            TextBoxSearch.Text = ""
            TextBoxSearch.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBoxSearch_LostFocus(sender As Object, e As EventArgs) Handles TextBoxSearch.LostFocus
        If String.IsNullOrWhiteSpace(TextBoxSearch.Text) Then
            SetPlaceholder(TextBoxSearch, "Recherche rapide...")
        End If
    End Sub

    ' À CONSERVER ABSOLUMENT CET EVENT ! POUR LA RECHERCHE RAPIDE EN SAISIE LIBRE DANS LA ZONE DE TEXTE
    Private Sub TextBoxSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxSearch.KeyPress
        ' Vérifiez si la touche enfoncée est "Enter"
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True  ' Empêche le bip système.

            Dim TexteRecherche = Trim(TextBoxSearch.Text)

            ' Lancer la recherche
            If TexteRecherche.Length > 1 Then
                rechercheRapide(TexteRecherche)
            End If
        End If
    End Sub

    Private Sub rechercheRapide(TexteRecherche As String)

        ' conserver le numéro courant avant de le risquer de perdre dans la requete
        Try
            ' Saves the current record number before the refill replaces the rows; if there is no
            ' current row or its Num cannot be read, -1 is kept.
            Me.NUMCOURANT = CInt(Val((MonnaieDataGridView.CurrentRow.Cells("Num").Value.ToString())))
        Catch ex As Exception
            Me.NUMCOURANT = -1
        End Try

        ' Wraps the text in LIKE wildcards and turns spaces into wildcards, so the words must
        ' appear in order with anything between them, e.g. "5 francs" gives "%5%francs%".
        TexteRecherche = "%" & Trim(TexteRecherche) & "%"
        '     "% confédérés %" pour chercher tout ceci:

        TexteRecherche = TexteRecherche.Replace(" ", "%") ' pour chercher tout ceci:    confédérés { une_chaine :   hors-collecection } Constantin les 5 francs Bonnes  centimes
        ' dans la table monnaie
        TexteRecherche = TexteRecherche.Replace("[", "%")
        TexteRecherche = TexteRecherche.Replace("]", "%")


        DERNIERE_RECHERCHE = "simple"


        ' pour l'affichage de la dernière rercherche dans l'onglet de recherche classique ou multicritères
        CHAMPS_FILTRE = "Titre"
        ' Stores the wildcard pattern, not the text as typed.
        VALEUR_FILTRE = TexteRecherche

        Try
            Me.MonnaieTableAdapter.FillByParticularite(Me.MonnaieDBDataSet.Monnaie, TexteRecherche, TexteRecherche, NOM_COLLEC_COURANTE)

        Catch ex As Exception
            ' si TexteRecherche ne renferme aucun caractère ayant une valeur numérique --> Erreur !
            Me.MonnaieTableAdapter.FillByParticularite(Me.MonnaieDBDataSet.Monnaie, TexteRecherche, TexteRecherche, NOM_COLLEC_COURANTE)
        End Try

        Me.MonnaieTableAdapter.Dispose()

        ' Goes back to the saved record after the reload; receives -1 when no row was selected.
        Me.NaviguerVersFiche(Me.NUMCOURANT)

        maj_total()

    End Sub

    Private Sub GénérerCatalogueHtmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GénérerCatalogueHtmlToolStripMenuItem.Click
        Export_Catalogue.ShowDialog()
    End Sub


End Class
