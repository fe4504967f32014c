Public Class ChangerChemin

    Private Sub ChangerChemin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextBoxChemin.Text = CHEMIN_BASE
    End Sub

    Private Sub ButtonParcourir_Click(sender As Object, e As EventArgs) Handles ButtonParcourir.Click
        FolderBrowserDialog1.SelectedPath = TextBoxChemin.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBoxChemin.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ' The new folder is kept in CHB; init_accueil_load checks it again and copies the base there if needed.
    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        CHEMIN_BASE = Trim(TextBoxChemin.Text)
        SaveSetting("MlongP", "ListItem", "CHB", CHEMIN_BASE)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
