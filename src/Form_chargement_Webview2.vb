Public Class Form_chargement_Webview2

    ' Nothing to load here (no embedded browser): the window closes once shown.
    Private Sub Form_chargement_Webview2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Close()
    End Sub
End Class
