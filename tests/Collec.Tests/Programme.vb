Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts Collec as its users do: its main form Accueil (the default instance of My.Forms) on a UI thread
' of its own, with the data folder (setting CHB) in a new temporary folder and no other saved setting.
Public Module Programme
    Public Const DEMO As String = "films demo"
    Public Dossier As String
    Public UrlEditeur As String
    Private Instance As Collec.Accueil
    Private Echec As String

    Public Function Fenetre() As Collec.Accueil
        If Instance IsNot Nothing Then Return Instance
        If Echec IsNot Nothing Then Throw New InvalidOperationException(Echec)
        Dossier = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Dossier)
        For Each application In {"MlongP", "SolriNix"}
            Try
                DeleteSetting(application)
            Catch
            End Try
        Next
        SaveSetting("MlongP", "ListItem", "CHB", Dossier)
        ' The maker's server: a free port of this machine, where nothing answers unless a test starts it.
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        UrlEditeur = "http://127.0.0.1:" & CType(libre.LocalEndpoint, Net.IPEndPoint).Port & "/"
        libre.Stop()
        SaveSetting("MlongP", "ListItem", "URLPHP", UrlEditeur)
        ' The collection the evaluation version opens holds two films.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataMoviesDB.mdb"), Path.Combine(Dossier, "DataMoviesDB.mdb"))
        Dim cnx = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Dossier & "\DataMoviesDB.mdb"
        Dim films As New Collec.MonnaieDBDataSetTableAdapters.MonnaieTableAdapter()
        Dim sequence As New Collec.MonnaieDBDataSetTableAdapters.SequenceTableAdapter()
        films.Connection.ConnectionString = cnx
        sequence.Connection.ConnectionString = cnx
        sequence.CreerNewCollection(2, DEMO, "")
        films.InsertDepuisExcel_2SansDate(1, DEMO, "Brazil", "Tous publics", "DVD", "Science-fiction", "Royaume-Uni", "", "", "", "", "", "", 1, 0, "12", "1985", "", "", "", "", 0, "", 0, "", "")
        films.InsertDepuisExcel_2SansDate(2, DEMO, "Metropolis", "Tous publics", "DVD", "Science-fiction", "Allemagne", "", "", "", "", "", "", 1, 0, "10", "1927", "", "", "", "", 0, "", 0, "", "")
        Dim ui As New Thread(Sub()
                                 Dim formes = GetType(Collec.Accueil).Assembly.GetType("Collec.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
                                 Dim f As Collec.Accueil = formes.GetType().GetProperty("Accueil").GetValue(formes)
                                 AddHandler f.Shown, Sub() Instance = f
                                 Application.Run(f)
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Try
            Attendre(Function() Instance IsNot Nothing)
        Catch ex As TimeoutException
            ' What stopped the start: the dialogs open then.
            Echec = "Accueil not shown; open: " & String.Join(" | ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & " '" & f.Text & "'"))
            Throw New TimeoutException(Echec)
        End Try
        Return Instance
    End Function

    Public Sub Attendre(condition As Func(Of Boolean))
        Dim fin = Date.Now.AddSeconds(30)
        Do Until condition()
            If Date.Now > fin Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Sub

    ' Runs on the UI thread and waits; Lancer does not wait, for what shows a dialog.
    Public Function Sur(Of T)(action As Func(Of T)) As T
        Return Instance.Invoke(action)
    End Function

    Public Sub Sur(action As Action)
        Instance.Invoke(action)
    End Sub

    Public Function Lancer(action As Action) As IAsyncResult
        Return Instance.BeginInvoke(action)
    End Function

    ' Answers the dialog the program shows (a MsgBox, an InputBox or a form) as a user would, with the
    ' text typed in its first text box, and returns its message.
    Public Function Repondre(resultat As DialogResult, Optional texte As String = Nothing) As String
        Dim dialogue As Form = Nothing
        Attendre(Function()
                     dialogue = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                     Return dialogue IsNot Nothing AndAlso dialogue.Visible
                 End Function)
        Dim message As String = ""
        dialogue.Invoke(Sub()
                            Dim champ = dialogue.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                            message = If(champ Is Nothing, String.Join(vbLf, dialogue.Controls.OfType(Of Label).Select(Function(l) l.Text)), champ.GetValue(dialogue))
                            If texte IsNot Nothing Then dialogue.Controls.OfType(Of TextBox).First().Text = texte
                            dialogue.DialogResult = resultat
                        End Sub)
        Attendre(Function() Not dialogue.Visible)
        Return message
    End Function
End Module
