Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Drives the running Collec main window through its dialogs. Every test shares one window and one
''' set of saved settings, and tests run one at a time, so a test that changes an option sets it
''' back at its end.
''' </summary>
Public Class OptionsTests
    ' Starts what shows the dialog T and returns it once it is shown.
    Private Function Ouvrir(Of T As Form)(declencheur As Action) As T
        ' Lancer queues the trigger without waiting. If the trigger shows a modal dialog, Sur
        ' would not return until that dialog closed, so the test could never reach it.
        Lancer(declencheur)
        Dim dialogue As T = Nothing
        Attendre(Function()
                     ' Only a visible form counts, so a T that has been created but not yet shown
                     ' is not returned too early.
                     dialogue = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
                     Return dialogue IsNot Nothing
                 End Function)
        Return dialogue
    End Function

    ''' <summary>
    ''' Opens Options from the menu, applies the changes on the UI thread and confirms with OK. It
    ''' returns the closed dialog so a test can still read its controls.
    ''' </summary>
    Private Function Options(modifier As Action(Of Collec.Options)) As Collec.Options
        Dim a = Fenetre()
        Dim o = Ouvrir(Of Collec.Options)(Sub() a.ToolStripMenuItem12.PerformClick())
        Sur(Sub() modifier(o))
        Repondre(DialogResult.OK)
        Return o
    End Function

    Private Sub Cocher(o As Collec.Options, titre As String, coche As Boolean)
        ' IndexOf gives -1 for a title that is not in the list, and SetItemChecked then throws, so
        ' a wrong title fails the test.
        o.CheckedListBoxChamps.SetItemChecked(o.CheckedListBoxChamps.Items.IndexOf(titre), coche)
    End Sub

    <Fact>
    Public Sub Options_ChampCacheThemeCouleurLibelle()
        Dim a = Fenetre()
        Options(Sub(o)
                    Cocher(o, "Réalisateur", False)
                    o.ComboBoxTheme.SelectedIndex = 3
                    o.BoutonsCouleur(0).Tag = CStr(Color.Navy.ToArgb)
                    o.CasesCouleur(0).Checked = True
                    o.TextBoxesLibelle(6).Text = "Édition"
                End Sub)
        ' Or evaluates both sides, so the test fails if either field is still shown after its
        ' field is unchecked.
        Assert.False(Sur(Function() a.Realisateur.Visible Or a.TxtboxDiametre.Visible))
        ' Str adds a leading space to a positive number, so the key for field 3 is "HFR 3".
        Assert.Equal("False", GetSetting("SolriNix", "ListItem", "HFR 3"))
        Assert.Equal(Color.Navy.ToArgb, Sur(Function() a.BackColor.ToArgb))
        Assert.Equal("3", GetSetting("MlongP", "ListItem", "NTH"))
        Assert.Equal("Édition", Sur(Function() a.Label16.Text))
        Assert.Equal("Édition", Sur(Function() a.Particularité.HeaderText))
        ' Puts back the field, a theme, the colour and the label. An empty label text restores the
        ' default "Particularité :".
        Options(Sub(o)
                    Cocher(o, "Réalisateur", True)
                    o.ComboBoxTheme.SelectedIndex = 5
                    o.CasesCouleur(0).Checked = False
                    o.TextBoxesLibelle(6).Text = ""
                End Sub)
        Assert.True(Sur(Function() a.TxtboxDiametre.Visible))
        Assert.Equal("Particularité :", Sur(Function() a.Label16.Text))
    End Sub

    <Fact>
    Public Sub Options_CouleurOuThemeCorrompus()
        Fenetre()
        ' A theme that is not a number, and a colour that is not a number with its box ticked.
        SaveSetting("MlongP", "ListItem", "NTH", "abc")
        SaveSetting("MlongP", "ListItem", "CO1", "rouge")
        SaveSetting("MlongP", "ListItem", "CCO1", "1")
        Dim o = Options(Sub(x)
                        End Sub)
        ' The bad theme falls back to index 0. The bad colour is shown unticked and is saved back
        ' as an empty string.
        Assert.Equal(0, o.ComboBoxTheme.SelectedIndex)
        Assert.False(o.CasesCouleur(0).Checked)
        Assert.Equal("", GetSetting("MlongP", "ListItem", "CO1"))
        ' Leaves theme index 5 set, as the first test also does when it finishes.
        Options(Sub(x) x.ComboBoxTheme.SelectedIndex = 5)
    End Sub

    <Fact>
    Public Sub Options_ColonneCacheeGardeSaPlace()
        Dim a = Fenetre()
        Options(Sub(o)
                    Cocher(o, "Réalisateur", False)
                    ' PerformClick on a Button does nothing unless the button can be selected, and
                    ' a button on a tab page that is not shown cannot be.
                    o.TabControl1.SelectedTab = o.TabPage2
                    Dim i = o.CheckedListBoxChamps.Items.IndexOf("Genre")
                    o.CheckedListBoxChamps.SelectedIndex = i
                    ' Each click moves Genre up one place. Starting at index i, i clicks bring it
                    ' to the top.
                    For k = 1 To i
                        o.ButtonMonter.PerformClick()
                    Next
                End Sub)
        ' Genre's column is now first. Réalisateur, at column 3, moves down to position 4, as the
        ' expected list order Genre, Titre, Vu, Réalisateur shows.
        Assert.Equal("1", GetSetting("SolriNix", "ListItem", "POS 4"))
        Assert.Equal("4", GetSetting("SolriNix", "ListItem", "POS 3"))
        Assert.False(Sur(Function() a.Realisateur.Visible))
        Dim o2 = Options(Sub(o) Assert.Equal({"Genre", "Titre", "Vu", "Réalisateur"}, o.CheckedListBoxChamps.Items.Cast(Of String).Take(4).ToArray))
        ' The hidden field keeps its place in the list but stays unticked.
        Assert.False(o2.CheckedListBoxChamps.GetItemChecked(3))
        Sur(Sub()
                ' Restores position i and visibility for every column after column 0, then
                ' reapplies them.
                For i = 1 To a.MonnaieDataGridView.ColumnCount - 1
                    SaveSetting("SolriNix", "ListItem", "POS" & Str(i), CStr(i))
                    SaveSetting("SolriNix", "ListItem", "HFR" & Str(i), "True")
                Next
                a.initchamp()
            End Sub)
    End Sub

    <Fact>
    Public Sub Initchamp_MontreLOrdreEnregistre()
        Dim a = Fenetre()
        Dim n = Sur(Function() a.MonnaieDataGridView.ColumnCount)
        ' Writes a position for each column after 0, reapplies, and returns the column indexes in
        ' display order. With n = 4 and reversed positions 3, 2, 1, the order is 0, 3, 2, 1, which
        ' is (n - k) Mod n for k = 0 to 3.
        Dim ordre = Function(position As Func(Of Integer, Integer))
                        For i = 1 To n - 1
                            SaveSetting("SolriNix", "ListItem", "POS" & Str(i), CStr(position(i)))
                        Next
                        Sur(Sub() a.initchamp())
                        Return Sur(Function() a.MonnaieDataGridView.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Index).ToArray)
                    End Function
        ' The saved positions reversed: after column 0, the last column first.
        Assert.Equal(Enumerable.Range(0, n).Select(Function(k) (n - k) Mod n), ordre(Function(i) n - i))
        ' When each column is saved at its own index, the display order matches the column order.
        Assert.Equal(Enumerable.Range(0, n), ordre(Function(i) i))
    End Sub

    <Fact>
    Public Sub Options_LectureSeuleRefuseLesModifications()
        Dim a = Fenetre()
        Options(Sub(o) o.CheckBoxLectureSeulePrets.Checked = True)
        ' And evaluates every part, so all three controls must be locked.
        Assert.True(Sur(Function() a.TextBoxParticularite.ReadOnly And a.MonnaieDataGridView.ReadOnly And Not a.PaysComboBox.Enabled))
        ' The loan date stays editable while read-only is on.
        Assert.False(Sur(Function() a.TextBoxDatePret.ReadOnly))
        ' Turns the option back off for the tests that follow.
        Options(Sub(o) o.CheckBoxLectureSeulePrets.Checked = False)
        Assert.False(Sur(Function() a.TextBoxParticularite.ReadOnly Or a.MonnaieDataGridView.ReadOnly))
    End Sub

    <Fact>
    Public Sub ListeDesGenres_AjouterRenommerSupprimer()
        Dim a = Fenetre()
        Dim editer = Function(action As Action(Of Collec.Matière))
                         Dim m = Ouvrir(Of Collec.Matière)(Sub() a.Button12.PerformClick())
                         Sur(Sub() action(m))
                         Repondre(DialogResult.OK)
                         ' After OK, returns the texts of the genre combo box.
                         Return Sur(Function() a.MatièreComboBox.Items.Cast(Of Object).Select(Function(x) a.MatièreComboBox.GetItemText(x)).ToArray)
                     End Function
        ' The entry chosen in the list, the name typed, the button clicked.
        Dim cliquer = Sub(m As Collec.Matière, choisi As String, nom As String, bouton As Button)
                          m.ListBoxValeurs.SelectedIndex = m.ListBoxValeurs.FindStringExact(choisi)
                          m.TextBoxValeur.Text = nom
                          bouton.PerformClick()
                      End Sub
        Dim genres = editer(Sub(m)
                                cliquer(m, "", "Giallo", m.ButtonAjouter)
                                ' A blank name must not add an empty genre.
                                cliquer(m, "", " ", m.ButtonAjouter)
                            End Sub)
        Assert.Contains("Giallo", genres)
        Assert.DoesNotContain("", genres)
        genres = editer(Sub(m)
                            ' An empty new name is refused, so Giallo survives until the second
                            ' rename turns it into Polar.
                            cliquer(m, "Giallo", "", m.ButtonRenommer)
                            cliquer(m, "Giallo", "Polar", m.ButtonRenommer)
                        End Sub)
        Assert.Equal({False, True, False}, {genres.Contains("Giallo"), genres.Contains("Polar"), genres.Contains("")})
        Assert.DoesNotContain("Polar", editer(Sub(m) cliquer(m, "Polar", "", m.ButtonSupprimer)))
    End Sub

    <Fact>
    Public Sub FiltreSimples_NeMontreQueLesFichesTrouvees()
        Dim a = Fenetre()
        Dim f = Ouvrir(Of Collec.FiltreSimples)(Sub() a.ToolStripMenuItem11.PerformClick())
        Sur(Sub()
                f.ComboBoxChamp.SelectedItem = "Titre"
                ' Of the two demo films, only Metropolis has "metro" in its title, so the
                ' lowercase text still matches it.
                f.ComboBoxValeur.Text = "metro"
            End Sub)
        Repondre(DialogResult.OK)
        Assert.Equal(1, Sur(Function() a.MonnaieBindingSource.Count))
        Assert.Equal("Titre", Collec.Module1.CHAMPS_FILTRE_RECAP)
        ' Shows every record again for later tests.
        Sur(Sub() a.AfficherTout())
    End Sub

    <Fact>
    Public Sub Filtres_CumulentLesCriteres()
        Dim a = Fenetre()
        Dim f = Ouvrir(Of Collec.Filtres)(Sub() a.ToolStripButton12.PerformClick())
        Sur(Sub()
                f.ComboBoxChamp1.SelectedItem = "Titre"
                f.TextBoxValeur1.Text = "r"
                f.ComboBoxChamp2.SelectedItem = "Pays"
                f.TextBoxValeur2.Text = "Royaume"
            End Sub)
        Repondre(DialogResult.OK)
        ' Both demo titles contain "r", but only Brazil's country, Royaume-Uni, contains
        ' "Royaume". The criteria combine, so only Brazil remains.
        Assert.Equal("Brazil", Sur(Function() a.MonnaieBindingSource.Current("Particularite")))
        Assert.Equal(1, Sur(Function() a.MonnaieBindingSource.Count))
        ' "Réappliquer la dernière recherche" filters again.
        Sur(Sub() a.AfficherTout())
        ' Reapplying the saved search gives the same single record.
        Sur(Sub() a.RéappliquerDerniereRechercheToolStripMenuItem.PerformClick())
        Assert.Equal(1, Sur(Function() a.MonnaieBindingSource.Count))
        Sur(Sub() a.AfficherTout())
    End Sub

    <Fact>
    Public Sub DeplacerLesChamps_EnregistreEtRetablit()
        Dim a = Fenetre()
        Dim souris = Sub(nom As String, x As Integer)
                         ' Calls the control's protected mouse handler directly on the UI thread.
                         ' This raises the event with a position relative to the combo box, with
                         ' no real mouse involved.
                         GetType(Control).GetMethod(nom, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(a.PaysComboBox, {New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0)})
                     End Sub
        Dim gauche = Sur(Function() a.PaysComboBox.Left)
        Sur(Sub()
                ' The menu item toggles move mode. A drag from x = 5 to x = 35 should shift the
                ' combo box right by 30 pixels and save its new left.
                a.ToolStripMenuItem22.PerformClick()
                souris("OnMouseDown", 5)
                souris("OnMouseMove", 35)
                souris("OnMouseUp", 35)
                a.ToolStripMenuItem22.PerformClick()
            End Sub)
        Assert.False(Sur(Function() a.ToolStripMenuItem22.Checked))
        Assert.Equal(gauche + 30, Sur(Function() a.PaysComboBox.Left))
        Assert.Equal(CStr(gauche + 30), GetSetting("SolriNix", "PaysComboBox", "left"))
        Dim o = Ouvrir(Of Collec.Options)(Sub() a.ToolStripMenuItem12.PerformClick())
        Sur(Sub()
                o.TabControl1.SelectedTab = o.TabPage3
                ' The reset acts at once: the control moves back and its setting is removed, even
                ' though the dialog is then cancelled.
                o.ButtonReinitialiserPositions.PerformClick()
            End Sub)
        Repondre(DialogResult.Cancel)
        Assert.Equal(gauche, Sur(Function() a.PaysComboBox.Left))
        Assert.Equal("", GetSetting("SolriNix", "PaysComboBox", "left"))
    End Sub
End Class
