''' <summary>
''' Offers recovery actions for a database the program cannot use, and each action that changes
''' something ends the program with End so that the next start picks up the change. The reset button
''' first keeps the current DataMoviesDB.mdb under a second name. It then copies the base from the
''' program's own folder over the current one. Any file error is shown, and the program keeps
''' running. The restore button opens Sauvegarde on its second tab, and the folder button quits only
''' when ChangerChemin returns OK.
''' </summary>
Public Class Secours

    ' The unreadable base is kept beside the new one as DataMoviesDB_endommagee.mdb.
    Private Sub ButtonBaseOrigine_Click(sender As Object, e As EventArgs) Handles ButtonBaseOrigine.Click
        If MsgBox("La base actuelle sera remplacée par la base vide fournie avec le programme." & vbCrLf & "Elle sera conservée sous le nom DataMoviesDB_endommagee.mdb. Continuer ?", MsgBoxStyle.YesNo, "Base de données") <> MsgBoxResult.Yes Then Exit Sub
        Try
            If My.Computer.FileSystem.FileExists(CHEMIN_BASE & "\DataMoviesDB.mdb") Then
                ' The copy overwrites any earlier kept copy, so only the latest damaged base
                ' survives.
                My.Computer.FileSystem.CopyFile(CHEMIN_BASE & "\DataMoviesDB.mdb", CHEMIN_BASE & "\DataMoviesDB_endommagee.mdb", True)
            End If
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\DataMoviesDB.mdb", CHEMIN_BASE & "\DataMoviesDB.mdb", True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Base de données")
            Exit Sub
        End Try
        MsgBox("La base fournie avec le programme est en place. Veuillez relancer l'application.", MsgBoxStyle.Information, "Base de données")
        End
    End Sub

    Private Sub ButtonRestaurer_Click(sender As Object, e As EventArgs) Handles ButtonRestaurer.Click
        Sauvegarde.TabControl1.SelectTab(1)
        Sauvegarde.ShowDialog()
    End Sub

    ' The adapters already hold the old folder: the new one is used at the next start.
    Private Sub ButtonChangerDossier_Click(sender As Object, e As EventArgs) Handles ButtonChangerDossier.Click
        If ChangerChemin.ShowDialog() = DialogResult.OK Then
            MsgBox("Le nouveau dossier sera utilisé au prochain démarrage. Veuillez relancer l'application.", MsgBoxStyle.Information, "Base de données")
            End
        End If
    End Sub

    Private Sub ButtonQuitter_Click(sender As Object, e As EventArgs) Handles ButtonQuitter.Click
        End
    End Sub
End Class
