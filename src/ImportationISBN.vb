Public Class ImportationISBN

    Public Sub Reset_Champs()
        For Each t As TextBox In {TxtTitre, TextActeurs, TextParution, TxtRealisateur, TextPrix, TextURL, TextEAN}
            t.Text = ""
        Next
        For Each c As CheckBox In {CheckImage, CheckTitre, CheckActeurs, CheckDateParution, CheckRealisateur, CheckPrix, CheckLien, CheckEAN}
            c.Checked = False
        Next
    End Sub
End Class
