Imports System.IO
Imports System.Net

''' <summary>
''' When the form loads, it proposes a file in My Documents named after the current collection. On
''' Générer it saves the current record and loads that collection's records from the database into a
''' separate table. It then builds the page from that table.
''' </summary>
Public Class Export_Catalogue

    Private Sub Export_Catalogue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxFichier.Text = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Catalogue " & Accueil.NOM_COLLEC_COURANTE & ".html")
    End Sub

    ' Writes the records of the current collection, with the grid's visible columns in its order, as an HTML
    ' table into the file named, and opens it.
    Private Sub ButtonGenerer_Click(sender As Object, e As EventArgs) Handles ButtonGenerer.Click
        Accueil.SaveEnregistrement()
        Dim films As New MonnaieDBDataSet.MonnaieDataTable
        Accueil.MonnaieTableAdapter.FillByCOLLECTYPE(films, Accueil.NOM_COLLEC_COURANTE)
        ' Unbound columns are dropped because their DataPropertyName is not in the table, and
        ' DisplayIndex keeps the on-screen order.
        Dim colonnes = Accueil.MonnaieDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible AndAlso films.Columns.Contains(c.DataPropertyName)).OrderBy(Function(c) c.DisplayIndex).ToList()
        ' Names and values are HTML-encoded, so a "<" in a title shows as text.
        Dim html As New Text.StringBuilder("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>" & WebUtility.HtmlEncode(Accueil.NOM_COLLEC_COURANTE) & "</title></head><body><h1>" & WebUtility.HtmlEncode(Accueil.NOM_COLLEC_COURANTE) & "</h1>" & vbLf & "<table border=""1""><tr>")
        colonnes.ForEach(Sub(c) html.Append("<th>" & WebUtility.HtmlEncode(c.HeaderText) & "</th>"))
        ' An empty filter selects every row, sorted by Seq.
        For Each film As DataRow In films.Select("", "Seq")
            ' Each row closes the previous one, the header row first; the final "</tr>" appended
            ' at the write closes the last row.
            html.Append("</tr>" & vbLf & "<tr>")
            For Each c In colonnes
                Dim valeur = film(c.DataPropertyName)
                ' Checkbox columns print Oui only for the text "1" and Non otherwise.
                Dim texte = If(TypeOf c Is DataGridViewCheckBoxColumn, If(valeur.ToString() = "1", "Oui", "Non"), If(TypeOf valeur Is Date, CDate(valeur).ToShortDateString(), valeur.ToString()))
                html.Append("<td>" & WebUtility.HtmlEncode(texte) & "</td>")
            Next
        Next
        ' If the write fails, the error is shown and the form stays open, and the page is never
        ' opened.
        Try
            File.WriteAllText(TextBoxFichier.Text, html.Append("</tr></table></body></html>").ToString())
        Catch ex As Exception
            MsgBox("Catalogue impossible : " & ex.Message, MsgBoxStyle.Exclamation, "Générer le catalogue")
            Exit Sub
        End Try
        Accueil.LancerPageWeb3(TextBoxFichier.Text)
        Close()
    End Sub
End Class
