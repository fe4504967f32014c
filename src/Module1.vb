Public Module Module1

    ' Licence : version d'évaluation
    Public VCOMP As Boolean = False
    Public STATUTLICENCE As Integer = 1

    ' Valeurs par défaut d'une nouvelle fiche (réglages PoD, DD, CD, ED, DaD, SDEV)
    Public POSSESSION_DEFAUT As String
    Public PARTICULARITE_DEFAUT As String
    Public AACHETER_DEFAUT As String
    Public SUPPORT_DEFAUT As String
    Public DATE_DEFAUT As String
    Public SYMBOLE_DEVISE As String

    ' Affichage : thème, couleurs 1 à 9, police, échelle de l'écran, images
    Public NUMERO_THEME As Integer
    Public COULEUR(9) As String
    Public CHECK_COULEUR(9) As Boolean
    Public POLICE As String
    Public RX As Integer
    Public RY As Integer
    Public SCALEFACTORX As Single
    Public SCALEFACTORY As Single
    Public COEFVERTICAL As Single
    Public MODE_AFFICHAGE_IMAGE As String
    Public AFFICHAGE_BORDURE_IMAGE As Boolean
    Public BACK_COULEUR_IMAGE As String
    Public LIEN_VISIBLE As Boolean
    Public CACHERLABELJOURSPRET As Boolean

    ' État partagé entre les fenêtres
    Public CASE_LECTURE_SEULE_COCHEE As Boolean
    Public CASE_LECTURE_SEULE_PRETS_COCHEE As Boolean
    Public FLAG_SUP_ADD As Boolean
    Public STRINGSORT As String
    Public PROPOSER_OUVRIR_COLLECTION As Boolean
    Public CHAMPS_FILTRE_RECAP As String
    Public VALEUR_FILTRE_RECAP As String
    Public FrmRecap As Form

    Public Const SW_SHOWNORMAL As Integer = 1

    ''' <summary>
    ''' Tient lieu de l'API Windows ShellExecute : ouvre lpFile avec le programme associé du bureau
    ''' (xdg-open si le shell de Mono échoue). Renvoie plus de 32 en cas de succès, comme l'API.
    ''' </summary>
    Public Function ShellExecute(ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
        Try
            Try
                Process.Start(New ProcessStartInfo(lpFile) With {.UseShellExecute = True})
            Catch ex As ComponentModel.Win32Exception
                Process.Start(New ProcessStartInfo("xdg-open", """" & lpFile & """") With {.UseShellExecute = False})
            End Try
            Return 33
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Sub ContacterAuteur()
        Accueil.SendMail(GetSetting("MlongP", "ListItem", "MAILAUTEUR", "auteur@localhost"), , , Uri.EscapeDataString("Collec - support technique"))
    End Sub

    ' Aucune clé de licence validée (version d'évaluation)
    Public Function vval() As Boolean
        Return False
    End Function

    ' Limite des 85 fiches d'une licence non validée
    Public Sub Showmsgpi()
        If MsgBox("Cette version est limitée à 85 fiches, toutes vidéothèques confondues." & vbCrLf &
                  "Pour enlever cette limitation, vous devez acheter la version complète (nombre de fiches illimité)." & vbCrLf &
                  "Désirez vous acheter la version complète ?", MsgBoxStyle.YesNo, "Version d'évaluation") = MsgBoxResult.Yes Then
            CommanderPro.ShowDialog()
        End If
    End Sub

    ' Secret dissimulé dans l'original : non fourni
    Public Function FormatePrix() As String
        Return ""
    End Function

    ''' <summary>
    ''' Rapports au serveur de l'éditeur (adresse du réglage URLPHP), envoyés sans attendre ; une
    ''' erreur est ignorée.
    ''' </summary>
    Public Sub EnvoyerPHP2(ByVal Sujet As String, ByVal Message As String)
        EnvoyerRapport("rapport.php", "sujet", Sujet, "message", Message)
    End Sub

    Public Sub EnvoyerPHP_EAN(ByVal Statut As String, ByVal Source As String, ByVal Detail As String)
        EnvoyerRapport("rapport_ean.php", "statut", Statut, "source", Source, "detail", Detail)
    End Sub

    Private Sub EnvoyerRapport(ByVal Page As String, ByVal ParamArray Champs() As String)
        Try
            Dim url As String = GetSetting("MlongP", "ListItem", "URLPHP", "http://127.0.0.1:8089/") & Page
            Dim valeurs As New System.Collections.Specialized.NameValueCollection
            For i = 0 To Champs.Length - 2 Step 2
                valeurs.Add(Champs(i), Champs(i + 1))
            Next
            Threading.ThreadPool.QueueUserWorkItem(Sub(o)
                                                       Try
                                                           Using wc As New System.Net.WebClient
                                                               wc.UploadValues(url, valeurs)
                                                           End Using
                                                       Catch ex As Exception
                                                       End Try
                                                   End Sub)
        Catch ex As Exception
        End Try
    End Sub

    ' "€ 14,99" -> "14,99" : ne garde que chiffres et séparateurs
    Public Function enleverdevise(ByVal Prix As String) As String
        Dim res As String = ""
        For Each c As Char In Prix
            If Char.IsDigit(c) Or c = ","c Or c = "."c Then res &= c
        Next
        Return res
    End Function

    ' "2012-05-03T00:00:01Z" -> "2012"
    Public Function ConvertStringEnAnnee(ByVal Texte As String) As String
        Dim m = Text.RegularExpressions.Regex.Match(Texte, "\d{4}")
        Return If(m.Success, m.Value, "")
    End Function

    ' Lien de la fiche sans ses paramètres (après "?")
    Public Function tronquerlien(ByVal Lien As String) As String
        If InStr(Lien, "?") > 0 Then Lien = Left(Lien, InStr(Lien, "?") - 1)
        Return Lien
    End Function

    ' Espaces multiples réduits, espaces et virgules ôtés aux extrémités
    Public Function Trim2(ByVal Texte As String) As String
        Do While InStr(Texte, "  ") > 0
            Texte = Replace(Texte, "  ", " ")
        Loop
        Return Texte.Trim(" "c, ","c)
    End Function

    ' Fenêtre rouverte sur un autre onglet : Mono y laisse visible la page de l'ouverture précédente,
    ' seule celle de l'onglet choisi le reste
    Public Sub MontrerOngletChoisi(ByVal Onglets As TabControl)
        For Each page As TabPage In Onglets.TabPages
            If page IsNot Onglets.SelectedTab Then page.Hide()
        Next
    End Sub

End Module
