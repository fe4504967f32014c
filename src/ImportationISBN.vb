''' <summary>
''' Fills a new record in the main window from the values shown here. Reset_Champs empties every
''' text field and unticks every box. ButtonImporter_Click first makes Accueil create a record by
''' manual entry. It then copies only the ticked values into Accueil's fields, stores the image if
''' ticked, and saves.
''' </summary>
Public Class ImportationISBN

    Public Sub Reset_Champs()
        For Each t As TextBox In {TxtTitre, TextActeurs, TextParution, TxtRealisateur, TextPrix, TextURL, TextEAN}
            t.Text = ""
        Next
        For Each c As CheckBox In {CheckImage, CheckTitre, CheckActeurs, CheckDateParution, CheckRealisateur, CheckPrix, CheckLien, CheckEAN}
            c.Checked = False
        Next
    End Sub

    ' A new record of the current collection (as "Saisie manuelle", under its limits), with the
    ' ticked values in the fields that the spreadsheet import fills with them.
    Private Sub ButtonImporter_Click(sender As Object, e As EventArgs) Handles ButtonImporter.Click
        Dim nb As Integer = Accueil.MonnaieBindingSource.Count
        Accueil.SaisieManuelleToolStripMenuItem.PerformClick()
        ' An unchanged count means no record was created, so the method stops; copying now would
        ' overwrite whichever record is current.
        If Accueil.MonnaieBindingSource.Count = nb Then Exit Sub
        With Accueil
            If CheckTitre.Checked Then .TextBoxParticularite.Text = TxtTitre.Text
            If CheckActeurs.Checked Then .txtboxNbTirages.Text = TextActeurs.Text
            If CheckDateParution.Checked Then .txtBoxPosition.Text = TextParution.Text
            If CheckRealisateur.Checked Then .TxtboxDiametre.Text = TxtRealisateur.Text
            If CheckPrix.Checked Then .ValeurEstimeeTextBox.Text = TextPrix.Text
            If CheckLien.Checked Then .txtboxPoid.Text = TextURL.Text
            If CheckEAN.Checked Then .TextBoxEAN.Text = TextEAN.Text
            If CheckImage.Checked Then .EnregistrerImage(PictureBoxLivre.Image)
            .SaveEnregistrement()
        End With
    End Sub
End Class
