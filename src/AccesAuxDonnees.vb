Imports System.Data.OleDb

Public Module AccesAuxDonnees

    ' Dossier de la base et chaîne de connexion (fixés par init_accueil_load)
    Public CHEMIN_BASE As String
    Public CNXSTRING As String

    ''' <summary>
    ''' Compacte la base (VACUUM). AvecSauvegarde garde d'abord une copie du fichier ; AvecMessage
    ''' affiche le résultat.
    ''' </summary>
    Public Sub Compacter_la_Base(ByVal AvecMessage As Boolean, ByVal AvecSauvegarde As Boolean)
        Dim cnx As New OleDbConnection
        Try
            If AvecSauvegarde Then IO.File.Copy(CHEMIN_BASE & "\DataMoviesDB.mdb", CHEMIN_BASE & "\DataMoviesDB_avant_compactage.mdb", True)
            cnx.ConnectionString = CNXSTRING
            cnx.Open()
            Dim cmd As New OleDbCommand
            cmd.Connection = cnx
            cmd.CommandText = "VACUUM"
            cmd.ExecuteNonQuery()
            If AvecMessage Then MsgBox("La base de données a été compactée.", MsgBoxStyle.Information)
        Catch ex As Exception
            If AvecMessage Then MsgBox("Compactage impossible : " & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            cnx.Close()
        End Try
    End Sub

    ' Les crochets sont des jokers pour LIKE : remplacés par des parenthèses
    Public Function RemplacerCrochet(ByVal Texte As String) As String
        Return Replace(Replace(Texte, "[", "("), "]", ")")
    End Function

End Module
