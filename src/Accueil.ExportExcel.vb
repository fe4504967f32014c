' Exports the rows of MonnaieDataGridView to a new Excel workbook through COM automation, and
' handles the form's date, quantity and value inputs. The export menu handler first fills
' ORDRE_EXCEL from OrdreChamp, so sheet positions follow the grid's on-screen column order.
' export_excel then writes a title, a header row and every row whose column 0 reaches NumMin, for
' each column flagged in COLONNES_A_EXPORTER, with an optional picture per row. The thread culture
' is switched to en-US for the export and set back to fr-FR afterwards. The other handlers keep
' the date picker and date text box in step and filter keystrokes in numeric boxes.
Option Explicit On
Option Strict Off

Imports System.Globalization
Imports System.IO

Partial Public Class Accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copied into QuantitéTextBox when CheckBoxPossession is checked, unless it holds the literal
    ''' "None".
    ''' </summary>
    Public NBEXEMPLAIRES_DEFAUT As String
    ''' <summary>
    ''' Indexed by grid column number, not display position; True means export_excel writes that
    ''' column.
    ''' </summary>
    Public COLONNES_A_EXPORTER() As Boolean
    Public NOM_COLLEC_COURANTE As String

    ''' <summary>
    ''' While this or LECTURE_SEULE_PRETS is set, picker changes are not copied into TxtBoxDateAcq.
    ''' </summary>
    Public LECTURE_SEULE As Boolean
    Public LECTURE_SEULE_PRETS As Boolean

    ''' <summary>
    ''' Maps each sheet position to a grid column number and must hold at least Columns.Count
    ''' entries before export_excel runs.
    ''' </summary>
    Public ORDRE_EXCEL() As Integer

    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents MonnaieDataGridView As DataGridView
    Friend WithEvents AversPictureBox As PictureBox
    Friend WithEvents QuantitéTextBox As TextBox
    Friend WithEvents CheckBoxPossession As CheckBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents TxtBoxDateAcq As TextBox


#Region "PARTIE 7 export, PropertyChanged"

    ''' <summary>
    ''' Layout: the title is in merged A1:G1, headers are in row 2, and data starts in row 3. When
    ''' expImage is set, column A holds the pictures and the data shifts one column right.
    ''' HauteurImage sets the picture row height and picture size. Only rows whose column 0 value is
    ''' at least NumMin are exported.
    ''' </summary>
    Sub export_excel(ByVal expImage As Boolean, ByVal HauteurImage As Integer, ByVal NumMin As Integer)
        Dim wapp As Excel.Application
        Dim wSheet As Excel.Worksheet
        Dim wb As Excel.Workbook
        Dim data As String
        ' Replaces commas in column 19 so decimals use a period.
        Dim ZeSeparateur As String = "."

        Dim i As Integer
        Dim c As Integer

        Dim X As Integer
        Dim Y As Integer
        Dim Img As Image
        Dim Chemin As String
        ' Column offset of 1 when pictures take column A.
        Dim decal As Integer = 0
        ' Sheet row of the header; it becomes 2 after the title is written.
        Dim decalY2 As Integer = 1

        If expImage Then decal = 1

        ' en-US is set for the whole export and set back to fr-FR before the failure message and
        ' at the end.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture("en-US")

        Try
            ' A failed start is retried once before the user is told to check or repair Office.
            wapp = New Excel.Application

        Catch ex1 As Exception
            Try
                wapp = New Excel.Application
            Catch ex2 As Exception
                Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture("fr-FR")

                MsgBox("Vérifiez si Excel est correctement installé sur votre PC." & vbCrLf & vbCrLf & "Si oui, il est probablement nécessaire de réparer votre suite Office" & vbCrLf & "par le panneau de configuration de Windows, rubrique 'Programmes et fonctionnalités' :" & vbCrLf & "-Cliquez sur le nom 'Microsoft Office', puis sur 'Modifier'." & vbCrLf & "-Cliquez sur l'option 'Réparer', puis sur 'Continuer'.", MsgBoxStyle.Information, "Excel ne répond pas")

                Exit Sub
            End Try
        End Try

        If expImage Then
            ' Pictures are written to an "sc" folder under the temp path, created if absent;
            ' Chemin is only set in this case.
            If My.Computer.FileSystem.DirectoryExists(Path.GetTempPath & "sc") = False Then
                Dim df As DirectoryInfo = New DirectoryInfo(Path.GetTempPath)
                df.CreateSubdirectory("sc")
            End If
            Chemin = Path.GetTempPath & "sc"
        End If

        Try

            wapp.Visible = True

            wb = wapp.Workbooks.Add()
            wSheet = wb.ActiveSheet

            ' Title formatting sits in its own Try so a formatting failure does not stop the
            ' export.
            wSheet.Range("A1:G1").Merge(False)
            Try
                wSheet.Cells(1, 1).Value = NOM_COLLEC_COURANTE
                wSheet.Cells(1, 1).font.bold = True
                wSheet.Cells(1, 1).font.color = ColorTranslator.ToOle(Color.Brown)
                wSheet.Cells(1, 1).horizontalAlignment = Excel.XlVAlign.xlVAlignCenter

            Catch ex3 As Exception

            End Try
            decalY2 += 1

            Dim c2 As Integer
            c = 0
            For i = 0 To MonnaieDataGridView.Columns.Count - 1
                ' The position i selects the grid column and its number the export flag; with
                ' ORDRE_EXCEL = {4, 0, ...}, position 0 writes grid column 4 if
                ' COLONNES_A_EXPORTER(4) is set. Both arrays need at least Columns.Count entries.
                c2 = ORDRE_EXCEL(i)
                ' The header loop must match the data loop below, so both advance c only for
                ' flagged columns.
                If COLONNES_A_EXPORTER(c2) Then

                    wSheet.Cells(decalY2, c + 1 + decal).Value = MonnaieDataGridView.Columns(c2).HeaderText
                    Try
                        wSheet.Cells(decalY2, c + 1 + decal).font.bold = True
                        wSheet.Cells(decalY2, c + 1 + decal).Interior.Color = ColorTranslator.ToOle(Color.Chartreuse)
                        wSheet.Cells(decalY2, c + 1 + decal).Borders(8).LineStyle = 1
                        wSheet.Cells(decalY2, c + 1 + decal).Borders(7).LineStyle = 1
                        wSheet.Cells(decalY2, c + 1 + decal).Borders(10).LineStyle = 1
                        wSheet.Cells(decalY2, c + 1 + decal).Borders(9).LineStyle = 1

                    Catch ex4 As Exception

                    End Try
                    c += 1
                End If
            Next
            wSheet.Rows(1).select()
            Dim c3 As Integer
            Dim j As Integer = 0
            For i = 0 To MonnaieDataGridView.Rows.Count - 1
                ' Rows below NumMin are skipped without leaving gaps, because j counts only
                ' written rows. Row j goes to sheet row j+1+decalY2, so the first exported row
                ' lands on row 3.
                If MonnaieDataGridView(0, i).Value >= NumMin Then


                    c = 0

                    If expImage Then
                        ' With HauteurImage 100, each row is 100 points high and column A is 14
                        ' wide.
                        wSheet.Rows(j + 1 + decalY2).RowHeight = HauteurImage
                        wSheet.Cells(1).ColumnWidth = HauteurImage * 0.14
                    Else
                        wSheet.Rows(j + 1 + decalY2).RowHeight = 15
                    End If

                    For i2 As Integer = 0 To MonnaieDataGridView.Columns.Count - 1
                        c3 = ORDRE_EXCEL(i2)
                        If COLONNES_A_EXPORTER(c3) Then
                            Try
                                ' A null cell value makes ToString throw; the error is passed to
                                ' EnvoyerPHP2 and an empty string is written instead.
                                data = MonnaieDataGridView(c3, i).Value.ToString
                            Catch ex As Exception
                                EnvoyerPHP2("EXCEL_ERREUR_cellule", ex.Message)
                                data = ""
                            End Try

                            ' For these columns "1" becomes "Oui" and "0" becomes "Non"; other
                            ' values pass unchanged.
                            If c3 = 2 Or c3 = 16 Or c3 = 21 Or c3 = 22 Then
                                If data = "1" Then data = "Oui"
                                If data = "0" Then data = "Non"

                            End If

                            If expImage Then
                                ' The picture is placed once per row, only when the column at
                                ' position 0 is flagged for export.
                                If i2 = 0 Then
                                    Try
                                        ' This restyles the header cell in column decal, which is
                                        ' A2, each time a row is processed.
                                        wSheet.Cells(decalY2, decal).font.bold = True
                                        wSheet.Cells(decalY2, decal).Interior.Color = ColorTranslator.ToOle(Color.LightGray)
                                        wSheet.Cells(decalY2, decal).Borders(8).LineStyle = 1
                                        wSheet.Cells(decalY2, decal).Borders(7).LineStyle = 1
                                        wSheet.Cells(decalY2, decal).Borders(10).LineStyle = 1
                                        wSheet.Cells(decalY2, decal).Borders(9).LineStyle = 1

                                    Catch ex4 As Exception

                                    End Try
                                    ' The row is made current before AversPictureBox and IDTextBox
                                    ' are read, so those controls must show the current row's
                                    ' data.
                                    MonnaieDataGridView.CurrentCell = MonnaieDataGridView.Rows(i).Cells(0)
                                    MonnaieDataGridView.CurrentRow.Selected = True

                                    If AversPictureBox.Image IsNot Nothing Then
                                        Img = AversPictureBox.Image
                                        ' The file is named after the ID, so rows sharing an ID
                                        ' overwrite the same file. A failed save is ignored and
                                        ' surfaces as an AddPicture error.
                                        Dim saveFile As String = Chemin & "\" & IDTextBox.Text & ".jpg"

                                        Try
                                            Img.Save(saveFile, Drawing.Imaging.ImageFormat.Jpeg)
                                        Catch ex1 As Exception

                                        End Try

                                        ' The picture is placed in column c+1, which is A at this
                                        ' point. With HauteurImage 100 it is offset 2+1.61 points
                                        ' from the cell's left edge and drawn 71×100.
                                        X = wSheet.Cells(j + 1 + decalY2, c + 1).left + 2 + HauteurImage * 0.14 * 0.115
                                        Y = wSheet.Cells(j + 1 + decalY2, c + 1).top
                                        Try
                                            ' The picture is embedded in the workbook rather than
                                            ' linked to the temp file.
                                            wSheet.Shapes.AddPicture(saveFile, Office.MsoTriState.msoFalse, Office.MsoTriState.msoCTrue, X, Y, 0.71 * HauteurImage, HauteurImage)
                                        Catch ex2 As Exception
                                            EnvoyerPHP2("EXCEL_ERREUR_wsheet.Shapes", ex2.Message)
                                        End Try
                                    End If
                                End If
                            End If
                            ' A leading apostrophe makes Excel keep the value as text.
                            If c3 = 17 Then data = "'" & data

                            ' Values longer than 6 characters are reformatted to yyyy-MM-dd under
                            ' the en-US culture. If parsing fails, the text is left as it was.
                            If c3 = 18 Or c3 = 24 Or c3 = 25 Then
                                If data.Length > 6 Then
                                    Try
                                        data = Date.Parse(data).ToString("yyyy-MM-dd")
                                    Catch ex As Exception

                                    End Try

                                End If

                            End If

                            If c3 = 19 Then
                                data = data.Replace(",", ZeSeparateur)
                            End If

                            ' If Excel rejects the value, the cell is set to empty so the row
                            ' continues.
                            Try
                                wSheet.Cells(j + 1 + decalY2, c + 1 + decal).value = data
                            Catch ex As Exception
                                wSheet.Cells(j + 1 + decalY2, c + 1 + decal).value = ""
                            End Try
                            Try
                                wSheet.Cells(j + 1 + decalY2, c + 1 + decal).Borders(7).LineStyle = 1
                                wSheet.Cells(j + 1 + decalY2, c + 1 + decal).Borders(10).LineStyle = 1
                                wSheet.Cells(j + 1 + decalY2, c + 1 + decal).Borders(9).LineStyle = 1

                            Catch ex2 As Exception

                            End Try
                            ' Advancing only on exported columns keeps data aligned with the
                            ' header written above.
                            c += 1
                        End If

                    Next
                    j += 1

                End If
            Next

            Try
                wSheet.Columns.AutoFit()
            Catch ex As Exception

            End Try

            wapp.Visible = True
            ' Hands the Excel instance to the user, so it stays open after this method returns.
            wapp.UserControl = True

            ' Records "E" under the TEXP key via SaveSetting, but only when the export finished
            ' without an exception.
            SaveSetting("SolriNix", "ListItem", "TEXP", "E")

        Catch ex1 As Exception
            ' Any failure inside the export is passed to EnvoyerPHP2, and the partly filled
            ' workbook stays open.
            EnvoyerPHP2("EXCEL_ERREUR", ex1.Message)
        End Try

        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture("fr-FR")
    End Sub

    Private Sub ExporterVersExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExporterVersExcelToolStripMenuItem.Click
        ' Position i of the export takes the grid column displayed at i; COLONNES_A_EXPORTER, from initchamp, is indexed by column number.
        ORDRE_EXCEL = Enumerable.Range(0, MonnaieDataGridView.ColumnCount).Select(Function(i) OrdreChamp(i)).ToArray()
        ' No pictures and NumMin 0, so every row whose column 0 value is at least 0 is exported;
        ' the height argument only applies to pictures.
        export_excel(False, 100, 0)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        ' Opens the Options dialog modally.
        Options.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        ' Shows the on-screen position of grid column 3.
        MsgBox(MonnaieDataGridView.Columns(3).DisplayIndex)
    End Sub

    Private Sub DateTimePicker1_Enter(sender As Object, e As EventArgs) Handles DateTimePicker1.Enter
        ' Non-date text leaves the picker unchanged. Setting Value raises ValueChanged when the
        ' date differs, which writes the text back unless a read-only flag is set.
        If IsDate(TxtBoxDateAcq.Text) Then

            DateTimePicker1.Value = CDate(TxtBoxDateAcq.Text)

        Else

        End If
    End Sub

    Private Sub DateTimePicker1_RegionChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub DateTimePicker1_ValueChanged_1(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If LECTURE_SEULE Or LECTURE_SEULE_PRETS Then Exit Sub
        ' WriteValue pushes the new text to the bound data source immediately instead of waiting
        ' for validation.
        Me.TxtBoxDateAcq.Text = DateTimePicker1.Text
        TxtBoxDateAcq.DataBindings("Text").WriteValue()
    End Sub

    Private Sub TxtBoxDateAcq_TextChanged(sender As Object, e As EventArgs)
        ' Whitespace-only text is reduced to an empty string.
        If (Trim(TxtBoxDateAcq.Text) = "") Then
            TxtBoxDateAcq.Text = ""
        End If


    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens the path with its associated program through the shell "open" verb; a blank path
        ' does nothing.
        If Trim(TextBoxChemin.Text) <> "" Then ShellExecute(0, "open", Trim(TextBoxChemin.Text), "", "", SW_SHOWNORMAL)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MonnaieBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles MonnaieBindingSource.AddingNew
    End Sub


    Private Sub MonnaieBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles MonnaieBindingSource.CurrentChanged
    End Sub

    Private Sub MonnaieDataGridView_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles MonnaieDataGridView.RowsRemoved
    End Sub

    Private Sub MonnaieDataGridView_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles MonnaieDataGridView.UserAddedRow
    End Sub
#End Region
    Private Sub Valeur_estiméeTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ' Each of these buttons calls SaveEnregistrement before showing its dialog modally.
        SaveEnregistrement()
        Devises.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        SaveEnregistrement()

        FrmCategorie.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        SaveEnregistrement()

        Appreciation.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        SaveEnregistrement()

        Matière.ShowDialog()
    End Sub

    Private Sub CheckBoxPossession_CheckedChanged(sender As Object, e As EventArgs)
        ' Unchecking clears the quantity; checking fills in the default quantity.
        If Me.CheckBoxPossession.Checked = False Then
            Me.QuantitéTextBox.Text = ""
        Else
            If Not NBEXEMPLAIRES_DEFAUT = "None" Then Me.QuantitéTextBox.Text = NBEXEMPLAIRES_DEFAUT
        End If
    End Sub

    Private Sub QuantitéTextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Control characters such as Backspace and digits 0–9 (codes 48–57) pass. Any other key is
        ' blocked and a message is shown.
        If Asc(e.KeyChar) < 32 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Seuls les caractères numériques sont acceptés dans ce champ.", MsgBoxStyle.Information, "Ma Vidéothèque Pro")
        End If
    End Sub

    Private Sub QuantitéTextBox_TextChanged(sender As Object, e As EventArgs)
        If (Trim(Me.QuantitéTextBox.Text) = "") Then Me.QuantitéTextBox.Text = ""

        Try
            If Val(Me.QuantitéTextBox.Text) > 0 Then
            Else
            End If
        Catch ex1 As Exception
        End Try
    End Sub

    Private Sub ValeurFacialeTextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) < 32 Then
            ' Digits, comma (44) and period (46) are accepted; control characters pass.
            e.Handled = False
        ElseIf Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Or Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46 Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("Seuls les caractères numériques sont acceptés dans ce champ.", MsgBoxStyle.Information, "Ma Vidéothèque Pro")
        End If
        ' A comma is turned into a period, so only one separator form reaches the text.
        If Asc(e.KeyChar) = 44 Then e.KeyChar = "."

        ' A separator is refused when the box is empty or already has a period after its first
        ' character. Typing "," into "12.5" becomes ".", finds IndexOf 2 and is blocked.
        If (Asc(e.KeyChar) = 44 Or Asc(e.KeyChar) = 46) And (CType(sender, TextBox).Text.IndexOf(".") > 0 Or CType(sender, TextBox).Text = "") Then
            e.Handled = True
        End If
    End Sub

    Private Sub ValeurFacialeTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Valeur_facialeTextBox_TextChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Returns the grid column number whose DisplayIndex equals numColonne. For example, if column
    ''' 3 is shown first, OrdreChamp(0) is 3.
    ''' </summary>
    Public Function OrdreChamp(ByVal numColonne As Integer) As Integer
        OrdreChamp = 0
        ' The search starts at column 1, so a position with no match, including one held by column
        ' 0, returns 0.
        For i As Integer = 1 To MonnaieDataGridView.ColumnCount - 1

            If MonnaieDataGridView.Columns(i).DisplayIndex = numColonne Then
                OrdreChamp = i
                Exit For
            End If
        Next


    End Function

    ''' <summary>
    ''' Same search as OrdreChamp, but against saved positions instead of live DisplayIndex values;
    ''' 0 is returned when nothing matches.
    ''' </summary>
    Public Function OrdreChamp3(ByVal numColonne As Integer) As Integer
        OrdreChamp3 = 0
        For i As Integer = 1 To MonnaieDataGridView.ColumnCount - 1

            ' Str adds a leading space for positive numbers, so column 3 reads the key "POS 3",
            ' with a default of 0 when the key is missing.
            If Val(GetSetting("SolriNix", "ListItem", "POS" & Str(i), "0")) = numColonne Then
                OrdreChamp3 = i
                Exit For
            End If
        Next


    End Function
End Class
