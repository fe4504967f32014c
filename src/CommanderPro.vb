Public Class CommanderPro

    ' Opens the shop's page, then asks the billing service: nothing here changes the licence state.
    Private Sub ButtonCommander_Click(sender As Object, e As EventArgs) Handles ButtonCommander.Click
        ShellExecute(0, "open", GetSetting("MlongP", "ListItem", "URL_COMMANDE", "http://127.0.0.1:8750/commander"), "", "", SW_SHOWNORMAL)
        If Not CommandePayee() Then MsgBox("Aucun paiement n'a été reçu : cette version reste une version d'évaluation, limitée en nombre de fiches.", MsgBoxStyle.Information, "Commander")
    End Sub
End Class
