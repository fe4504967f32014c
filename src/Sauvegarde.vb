Public Class Sauvegarde

    ' Dossier des sauvegardes (réglage DSV) : par défaut Sauvegardes, dans le dossier de la base.
    Private Function Dossier() As String
        Return GetSetting("MlongP", "ListItem", "DSV", CHEMIN_BASE & "\Sauvegardes")
    End Function

    ''' <summary>
    ''' Copies DataMoviesDB.mdb into the backup folder under the date and time (Prefixe "auto_" for
    ''' the automatic ones) and returns the copy's name.
    ''' </summary>
    Public Function SauvegarderLaBase(Optional ByVal Prefixe As String = "") As String
        IO.Directory.CreateDirectory(Dossier())
        Dim nom As String = "DataMoviesDB_" & Prefixe & Now.ToString("yyyyMMdd_HHmmss") & ".mdb"
        IO.File.Copy(CHEMIN_BASE & "\DataMoviesDB.mdb", Dossier() & "\" & nom, True)
        Return nom
    End Function

    ''' <summary>
    ''' At the program's close, when the setting SVA asks for it: a backup, of which only the NSV
    ''' latest automatic ones are kept.
    ''' </summary>
    Public Sub SauvegardeAutomatique()
        If GetSetting("MlongP", "ListItem", "SVA", "0") <> "1" Then Exit Sub
        Try
            SauvegarderLaBase("auto_")
            For Each ancienne As String In IO.Directory.GetFiles(Dossier(), "DataMoviesDB_auto_*.mdb").OrderByDescending(Function(f) f).Skip(CInt(GetSetting("MlongP", "ListItem", "NSV", "5")))
                IO.File.Delete(ancienne)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ' The newest first: the automatic ones are sorted with the others by their date.
    Private Sub ListerSauvegardes()
        ListBoxSauvegardes.Items.Clear()
        If IO.Directory.Exists(Dossier()) Then
            ListBoxSauvegardes.Items.AddRange(IO.Directory.GetFiles(Dossier(), "DataMoviesDB_*.mdb").Select(Function(f) IO.Path.GetFileName(f)).OrderByDescending(Function(f) f.Replace("auto_", "")).ToArray())
        End If
        If ListBoxSauvegardes.Items.Count > 0 Then ListBoxSauvegardes.SelectedIndex = 0
    End Sub

    Private Sub Sauvegarde_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        MontrerOngletChoisi(TabControl1)
        TextBoxDossier.Text = Dossier()
        CheckBoxAuto.Checked = (GetSetting("MlongP", "ListItem", "SVA", "0") = "1")
        NumericUpDownNombre.Value = CInt(GetSetting("MlongP", "ListItem", "NSV", "5"))
        ListerSauvegardes()
    End Sub

    Private Sub TextBoxDossier_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDossier.TextChanged
        SaveSetting("MlongP", "ListItem", "DSV", Trim(TextBoxDossier.Text))
        ListerSauvegardes()
    End Sub

    Private Sub ButtonParcourir_Click(sender As Object, e As EventArgs) Handles ButtonParcourir.Click
        FolderBrowserDialog1.SelectedPath = TextBoxDossier.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBoxDossier.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub CheckBoxAuto_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAuto.CheckedChanged
        SaveSetting("MlongP", "ListItem", "SVA", If(CheckBoxAuto.Checked, "1", "0"))
    End Sub

    Private Sub NumericUpDownNombre_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownNombre.ValueChanged
        ' InitializeComponent's Value = 5 comes before the form is shown: only the user's choice is saved.
        If Not Visible Then Exit Sub
        SaveSetting("MlongP", "ListItem", "NSV", NumericUpDownNombre.Value.ToString)
    End Sub

    Private Sub ButtonSauvegarder_Click(sender As Object, e As EventArgs) Handles ButtonSauvegarder.Click
        Dim nom As String
        Try
            Accueil.SaveEnregistrement()
            nom = SauvegarderLaBase()
        Catch ex As Exception
            MsgBox("Sauvegarde impossible : " & ex.Message, MsgBoxStyle.Exclamation, "Sauvegarde")
            Exit Sub
        End Try
        ListerSauvegardes()
        MsgBox("La base a été sauvegardée sous " & nom & ".", MsgBoxStyle.Information, "Sauvegarde")
    End Sub

    ' The records are read again without saving the displayed ones over the restored base.
    Private Sub ButtonRestaurer_Click(sender As Object, e As EventArgs) Handles ButtonRestaurer.Click
        Dim nom As String = ListBoxSauvegardes.Text
        If nom = "" OrElse Not IO.File.Exists(Dossier() & "\" & nom) Then
            MsgBox("Sauvegarde introuvable : choisissez une sauvegarde de la liste.", MsgBoxStyle.Exclamation, "Restauration")
            ListerSauvegardes()
            Exit Sub
        End If
        If MsgBox("La base actuelle sera remplacée par la sauvegarde " & nom & ". Continuer ?", MsgBoxStyle.YesNo, "Restauration") <> MsgBoxResult.Yes Then Exit Sub
        Try
            Accueil.SaveEnregistrement()
            IO.File.Copy(Dossier() & "\" & nom, CHEMIN_BASE & "\DataMoviesDB.mdb", True)
        Catch ex As Exception
            MsgBox("Restauration impossible : " & ex.Message, MsgBoxStyle.Exclamation, "Restauration")
            Exit Sub
        End Try
        Accueil.AfficherToutRapide(False)
        MsgBox("La sauvegarde " & nom & " a été restaurée.", MsgBoxStyle.Information, "Restauration")
    End Sub
End Class
