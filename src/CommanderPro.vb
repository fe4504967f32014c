Public Class CommanderPro

    ' Only opens the shop's page: nothing here changes the licence state.
    Private Sub ButtonCommander_Click(sender As Object, e As EventArgs) Handles ButtonCommander.Click
        Try
            Process.Start(GetSetting("MlongP", "ListItem", "URL_COMMANDE", "http://127.0.0.1:8750/commander"))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Commander")
        End Try
    End Sub
End Class
