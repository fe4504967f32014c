Imports System.IO
Imports System.Net
Imports System.Windows.Forms

' Backups, compaction, the internet import window, the links and the maker's server. The links go to the
' xdg-open stand-in and the server is the stand-in serveur-editeur: both from stubs/, first on PATH.
Public Class MaintenanceTests
    Implements IDisposable
    ''' <summary>
    ''' The window under test; Dispose undoes each test's changes to DEMO and to the server setting.
    ''' </summary>
    Private ReadOnly A As Collec.Accueil = Fenetre()

    Public Sub New()
        ' A new path under temp for DSV that does not exist yet, so Restauration_SansSauvegarde
        ' finds no earlier backup there.
        SaveSetting("MlongP", "ListItem", "DSV", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        ' Record 1, Brazil, is current at the start of each test.
        Sur(Sub() A.NaviguerVersFiche(1))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Serveur rewrites URLPHP, so it goes back to UrlEditeur; then records added above 2, such
        ' as the ISBN import's, are removed and the counter is set to 2.
        SaveSetting("MlongP", "ListItem", "URLPHP", UrlEditeur)
        Sur(Sub()
                Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                For Each f In t.Where(Function(r) r.Seq > 2).ToList()
                    f.Delete()
                Next
                A.MonnaieTableAdapter.Update(t)
                A.SequenceTableAdapter.MettreAJourSequence(2, DEMO)
                A.AfficherTout(False)
            End Sub)
    End Sub

    ''' <summary>
    ''' Titles only, in Seq order, read fresh from the database.
    ''' </summary>
    Private Function Base() As String
        Return Sur(Function()
                       Dim t As New Collec.MonnaieDBDataSet.MonnaieDataTable()
                       A.MonnaieTableAdapter.FillByCOLLECTYPE(t, DEMO)
                       Return String.Join(",", t.OrderBy(Function(f) f.Seq).Select(Function(f) f("Particularite").ToString))
                   End Function)
    End Function

    ''' <summary>
    ''' Starts the command without waiting for it and polls until a form of type T is open and
    ''' visible, then returns that form.
    ''' </summary>
    Private Function Ouvert(Of T As Form)(commande As Action) As T
        Lancer(commande)
        Dim f As T = Nothing
        Attendre(Function()
                     f = Application.OpenForms.OfType(Of T).FirstOrDefault()
                     Return f IsNot Nothing AndAlso f.Visible
                 End Function)
        Return f
    End Function

    ' The message shown over a dialog: the dialog stays the last modal form until it appears.
    Private Function Message(resultat As DialogResult) As String
        ' The message box's form is matched by type name, because the dialog under it is modal and
        ' visible too.
        Attendre(Function() Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible))
        Return Repondre(resultat)
    End Function

    Private Sub AucunDialogue()
        ' The absence of a dialog cannot be waited for, so a fixed delay comes before the check.
        Threading.Thread.Sleep(2500)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) f.Modal AndAlso f.Visible))
    End Sub

    ' The stand-in server on a free port, announcing the given version.
    Private Function Serveur(version As String) As Process
        ' Port 0 lets the system pick a free port; the listener is stopped so the server can bind
        ' that port.
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The server gets the port and the version to announce, and URLPHP points at it before the
        ' test waits for connections to succeed.
        Dim p = Process.Start(New ProcessStartInfo("serveur-editeur", port & " " & version) With {.UseShellExecute = False})
        SaveSetting("MlongP", "ListItem", "URLPHP", "http://127.0.0.1:" & port & "/")
        Attendre(Function()
                     Try
                         Using c As New Sockets.TcpClient("127.0.0.1", port)
                         End Using
                         Return True
                     Catch
                         Return False
                     End Try
                 End Function)
        Return p
    End Function

    <Fact>
    Public Sub Sauvegarde_LaRestaurationRameneLesFiches()
        ' Opened from the backups item, the window shows tab 0; the restore item opens it on tab
        ' 1.
        Dim s = Ouvert(Of Collec.Sauvegarde)(Sub() A.SauvegardesAutomatiquesToolStripMenuItem.PerformClick())
        Assert.Equal(0, Sur(Function() s.TabControl1.SelectedIndex))
        Lancer(Sub() s.ButtonSauvegarder.PerformClick())
        ' Backup, change and save, then restore: Yes confirms, OK acknowledges, and Cancel closes
        ' the window, after which both the database and the screen show Brazil again.
        Assert.StartsWith("La base a été sauvegardée", Message(DialogResult.OK))
        Sur(Sub()
                A.TextBoxParticularite.Text = "Brazil (modifié)"
                A.SaveEnregistrement()
            End Sub)
        Assert.Equal("Brazil (modifié),Metropolis", Base())
        Lancer(Sub()
                   s.TabControl1.SelectTab(1)
                   s.ButtonRestaurer.PerformClick()
               End Sub)
        Message(DialogResult.Yes)
        Assert.Contains("restaurée", Message(DialogResult.OK))
        Repondre(DialogResult.Cancel)
        Assert.Equal("Brazil,Metropolis", Base())
        Assert.Equal("Brazil", Sur(Function() A.TextBoxParticularite.Text))
    End Sub

    <Fact>
    Public Sub Restauration_SansSauvegarde()
        Dim s = Ouvert(Of Collec.Sauvegarde)(Sub() A.RestaurerLaBaseDeDonnéeToolStripMenuItem.PerformClick())
        Assert.Equal(1, Sur(Function() s.TabControl1.SelectedIndex))
        Lancer(Sub() s.ButtonRestaurer.PerformClick())
        Assert.StartsWith("Sauvegarde introuvable", Message(DialogResult.OK))
        Repondre(DialogResult.Cancel)
        Assert.Equal("Brazil,Metropolis", Base())
    End Sub

    <Fact>
    Public Sub Compactage_GardeLesFiches()
        ' Compaction must keep both records.
        Lancer(Sub() Collec.Compacter_la_Base(True, False))
        Assert.Equal("La base de données a été compactée.", Repondre(DialogResult.OK))
        Assert.Equal("Brazil,Metropolis", Base())
    End Sub

    <Fact>
    Public Sub ChoixSite_SOuvreSurLOngletDeSaCommande()
        ' Each command opens ChoixSite on its own tab, and the title search is filled from the
        ' current record.
        Dim c = Ouvert(Of Collec.ChoixSite)(Sub() A.ImportDepuisInternetToolStripMenuItem.PerformClick())
        Assert.Same(c.TabPage2, Sur(Function() c.TabControl1.SelectedTab))
        Repondre(DialogResult.Cancel)
        c = Ouvert(Of Collec.ChoixSite)(Sub() A.ChercherViaLeTitre.PerformClick())
        Assert.Same(c.TabPage1, Sur(Function() c.TabControl1.SelectedTab))
        Assert.Equal("Brazil", Sur(Function() c.TextBoxTitre.Text))
        Repondre(DialogResult.Cancel)
        c = Ouvert(Of Collec.ChoixSite)(Sub() A.ToolStripButton_ImportScan.PerformClick())
        Assert.Same(c.TabPage3, Sur(Function() c.TabControl1.SelectedTab))
        Repondre(DialogResult.Cancel)
    End Sub

    ' The lookup service's key is not provided: the lookup ends in its "unavailable" message.
    <Fact>
    Public Sub RechercheEAN_AvecSeparateurs()
        Dim c = Ouvert(Of Collec.ChoixSite)(Sub() A.ChercherFromISBNMenu.PerformClick())
        Sur(Sub()
                c.TextBoxEan.Text = "3 333297-872025"
                c.ButtonValider.PerformClick()
            End Sub)
        ' Spaces and hyphens are removed before the lookup: "3 333297-872025" becomes
        ' "3333297872025", 13 digits.
        Assert.Equal("3333297872025", Sur(Function() c.TextBoxEan.Text))
        Assert.Equal("Temporairement indisponible", Sur(Function() c.lbResultScan.Text))
        Repondre(DialogResult.Cancel)
    End Sub

    <Fact>
    Public Sub ImportationISBN_CreeLaFicheConfirmee()
        Sur(Sub()
                ' The import window is built directly; the checked title and EAN produce a new
                ' record that becomes current, with its EAN on screen.
                Dim i As New Collec.ImportationISBN()
                i.TxtTitre.Text = "Alien"
                i.CheckTitre.Checked = True
                i.TextEAN.Text = "5039036007429"
                i.CheckEAN.Checked = True
                i.Show()
                i.ButtonImporter.PerformClick()
                i.Close()
            End Sub)
        Assert.Equal("Brazil,Metropolis,Alien", Base())
        Assert.Equal("5039036007429", Sur(Function() A.TextBoxEAN.Text))
    End Sub

    <Fact>
    Public Sub Liens_VersLeNavigateurEtLaMessagerie()
        ' Lines already in the log are counted first, so only lines written by this test are
        ' compared.
        Dim journal = If(Environment.GetEnvironmentVariable("XDG_OPEN_JOURNAL"), "/tmp/xdg-open-collec.txt")
        Dim debut = If(File.Exists(journal), File.ReadAllLines(journal).Length, 0)
        For Each commande As ToolStripItem In {A.AmazoncomToolStripMenuItem, A.CHAPITRECOMToolStripMenuItem, A.FRANCELOISIRSCOMToolStripMenuItem, A.SommaireToolStripMenuItem, A.SupportTechniqueToolStripMenuItem}
            ' Each command must add one line before the next runs, so the lines match the order of
            ' the commands.
            Sur(Sub() commande.PerformClick())
            Attendre(Function() File.Exists(journal) AndAlso File.ReadAllLines(journal).Length > debut)
            debut += 1
        Next
        ' The picture has no public click method, so Control.OnClick is called through reflection.
        Sur(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(A.PictureSite, {EventArgs.Empty}))
        Attendre(Function() File.ReadAllLines(journal).Length > debut)
        ' debut was raised five times, so Skip(debut - 5) starts at the first line this test
        ' wrote, and the six expected lines are exactly the test's own.
        Assert.Equal({"https://www.amazon.com/s?k=Brazil", "https://www.chapitre.com/search?q=Brazil", "https://www.franceloisirs.com/recherche?q=Brazil",
                      "http://127.0.0.1:8089/aide/", "mailto:auteur@localhost?Subject=Collec%20-%20support%20technique", "http://127.0.0.1:8089/"}, File.ReadAllLines(journal).Skip(debut - 5))
    End Sub

    <Fact>
    Public Sub MiseAJour_SeuleUneVersionPlusRecenteEstAnnoncee()
        Using p = Serveur("99.0")
            Lancer(Sub() A.MiseÀJourToolStripMenuItem.PerformClick())
            ' A higher version is announced, and the message names it.
            Assert.StartsWith("Une nouvelle version (99.0) est disponible", Repondre(DialogResult.OK))
            p.Kill()
        End Using
        Using p = Serveur("1.40.0.0")
            ' No dialog is expected for this version, so the click runs directly and the pause
            ' then checks that nothing appeared.
            Sur(Sub() A.MiseÀJourToolStripMenuItem.PerformClick())
            AucunDialogue()
            p.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub ServeurInjoignable_RienNeChange()
        ' The server is killed at once, leaving URLPHP pointing at a port where nothing answers.
        Using p = Serveur("99.0")
            p.Kill()
        End Using
        Sur(Sub() A.MiseÀJourToolStripMenuItem.PerformClick())
        A.Test_BlocageConnecteurs()
        AucunDialogue()
        ' After the failed check, the internet import command stays enabled and no dialog appears.
        Assert.True(Sur(Function() A.ImportDepuisInternetToolStripMenuItem.Enabled))
    End Sub
End Class
