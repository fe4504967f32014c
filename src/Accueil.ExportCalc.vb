' Part of the Accueil form. Its main job is exporting the rows of MonnaieDataGridView into a new
' OpenOffice Calc sheet through COM late binding: a title row, a yellow header row, then one text
' row per kept grid row. ORDRE_EXCEL sets the column order and COLONNES_A_EXPORTER decides which
' columns are written; ToolStripButton7 rebuilds ORDRE_EXCEL before each export. The rest are
' small helpers. Some toolbar and menu handlers open dialogs or delegate to other methods. One
' method opens a link through several fallbacks, others read the OS name, the default browser and
' the system bitness, and the Validated handlers trim combo box text.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Data.SqlTypes
Imports System.IO
Imports System.IO.Compression

Partial Public Class Accueil
    Inherits System.Windows.Forms.Form
    Friend WithEvents PaysComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DevisesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MatièreComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CouleurComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCategorie As ComboBox
    'Gestion des colonnes à exporter
    Public Sub Export_OpenOffice(ByVal NumMin As Integer)


        'http://www.eclipse.org/articles/article.php?file=Article-simple-OpenOffice-Apis/index.html


        '
        ' Connexion par des variables d'"objet"
        Dim serviceManager, desktop
        '
        ' Connection with open office
        Dim new_calc As Object
        ' Empty property list, so Calc opens the new document with default load options.
        Dim params() As Object = {}
        ' Sheet row 0 holds the title. This index is raised to 1 for the header row, and data rows
        ' are placed after it.
        Dim oRowIndex As Integer = 0

        ' CreateObject fails when OpenOffice's COM service manager is not registered. The user
        ' then gets the install message and the method leaves before any sheet exists.
        Try
            serviceManager = CreateObject("com.sun.star.ServiceManager")
            desktop = serviceManager.createInstance("com.sun.star.frame.Desktop")
            ' "private:factory/scalc" creates an empty spreadsheet, and "_blank" opens it in a new
            ' window.
            new_calc = desktop.loadComponentFromURL("private:factory/scalc", "_blank", 0, params)

        Catch e As Exception
            MsgBox("Cette fonction nécessite OpenOffice Calc." & vbCrLf & "Vérifiez que cette application est (correctement) installée. " & vbCrLf & "Dans le cas contraire, vous pouvez l'installer gratuitement depuis www.openoffice.org/fr/")


            Exit Sub
        End Try


        ' Any exception from here on ends the export with its message and leaves the partly filled
        ' sheet open.
        Try

            ' Select the Sheet
            Dim oSheet
            oSheet = new_calc.getsheets.getbyindex(0)
            ' Add the table title
            oSheet.getCellRangeByName("A1:G1").merge(True)

            ' Table title
            oSheet.getCellByPosition(0, 0).SetString(NOM_COLLEC_COURANTE)
            ' 150 is the bold value on Calc's font weight scale. The header cells use the same
            ' value.
            oSheet.getCellByPosition(0, 0).CharWeight = 150
            ' RGB treats any component above 255 as 255. Calc reads a colour as &HRRGGBB, the
            ' reverse of RGB's, so blue is given first and red last.
            oSheet.getcellbyposition(0, 0).setPropertyValue("CharColor", RGB(35, 50, 300))

            'Init du tableau
            oRowIndex = oRowIndex + 1
            ' Next free sheet column. It is reset for every data row.
            Dim iCountSheetCol As Integer = 0
            'Gestion des bordures
            Dim vBoarderLine As Object
            Dim vBorderLine_Inner As Object
            Dim vBorder As Object
            vBoarderLine = serviceManager.Bridge_GetStruct("com.sun.star.table.BorderLine")

            vBoarderLine.Color = RGB(255, 0, 0)
            vBoarderLine.InnerLineWidth = 0
            vBoarderLine.OuterLineWidth = 26
            vBoarderLine.LineDistance = 24
            ' vBorderLine_Inner keeps the struct's default fields. Every assignment that follows
            ' acts on vBoarderLine, so its final state (outer width 50, inner width 0, colour 0)
            ' is what the outer edges get.
            vBorderLine_Inner = serviceManager.Bridge_GetStruct("com.sun.star.table.BorderLine")
            vBoarderLine.Color = RGB(255, 0, 0)
            vBoarderLine.InnerLineWidth = 0
            vBoarderLine.OuterLineWidth = 0
            vBoarderLine.LineDistance = 0

            ' TableBorder describes all edges of a cell. The Is…Valid flags below tell Calc to
            ' apply each of the six lines.
            vBorder = serviceManager.Bridge_GetStruct("com.sun.star.table.TableBorder")

            vBoarderLine.OuterLineWidth = 50
            vBoarderLine.InnerLineWidth = 0
            vBoarderLine.Color = 0
            vBorder.IsTopLineValid = 1
            vBorder.IsBottomLineValid = 1
            vBorder.IsLeftLineValid = 1
            vBorder.IsRightLineValid = 1
            vBorder.IsHorizontalLineValid = 1
            vBorder.IsVerticalLineValid = 1

            vBorder.TopLine = vBoarderLine
            vBorder.BottomLine = vBoarderLine
            vBorder.LeftLine = vBoarderLine
            vBorder.RightLine = vBoarderLine
            vBorder.HorizontalLine = vBorderLine_Inner
            vBorder.VerticalLine = vBorderLine_Inner

            '     Output data to the table
            Dim oColIdxSource As Integer
            Dim i As Integer, j As Integer
            Dim s As String

            ' Writes the header on sheet row 1. Only selected source columns are written, and they
            ' are packed from column A with no gaps.
            For j = 0 To MonnaieDataGridView.Columns.Count - 1
                ' ORDRE_EXCEL maps output position j to a source grid column, and
                ' COLONNES_A_EXPORTER is indexed by that source column. Both arrays need at least
                ' Columns.Count entries.
                oColIdxSource = ORDRE_EXCEL(j)
                '     Output the header

                If COLONNES_A_EXPORTER(oColIdxSource) = True Then

                    ' Header text comes from the source column, not from position j, so it matches
                    ' the reordered data below.
                    oSheet.getCellByPosition(iCountSheetCol, oRowIndex).SetString(MonnaieDataGridView.Columns(oColIdxSource).HeaderText)

                    '     Apply special format to the header row
                    oSheet.getcellbyposition(iCountSheetCol, oRowIndex).SetPropertyValue("CellBackColor", RGB(249, 239, 66))
                    oSheet.getCellByPosition(iCountSheetCol, oRowIndex).CharWeight = 150
                    oSheet.getCellByPosition(iCountSheetCol, oRowIndex).tableBorder = vBorder

                    iCountSheetCol = iCountSheetCol + 1

                End If

            Next j
            ' Counts the rows actually written. Grid row k that passes the filter lands on sheet
            ' row k+1+oRowIndex. For example, the first kept row goes to index 2 (third row),
            ' right under the header.
            Dim iCountSheetOut As Integer = 0
            ' Only rows whose column 0 value is at least NumMin are written. Skipped rows leave no
            ' gap on the sheet.
            For i = 0 To MonnaieDataGridView.Rows.Count - 1
                '     Because each row may not get output, need to keep track of when that happens
                '     to preserve row formatting
                If MonnaieDataGridView(0, i).Value >= NumMin Then

                    ' iCountSheetCol advances only for exported columns, so exported columns stay
                    ' next to each other.
                    iCountSheetCol = 0
                    For j = 0 To MonnaieDataGridView.Columns.Count - 1
                        oColIdxSource = ORDRE_EXCEL(j)

                        If COLONNES_A_EXPORTER(oColIdxSource) = True Then


                            ' A cell whose Value is Nothing makes ToString throw. The outer Catch
                            ' then shows the message and stops the export with the sheet partly
                            ' filled.
                            s = MonnaieDataGridView(oColIdxSource, i).Value.ToString()
                            'Traitement des champs à cocher
                            If oColIdxSource = 2 Or oColIdxSource = 16 Or oColIdxSource = 21 Or oColIdxSource = 22 Then
                                ' Source columns 2, 16, 21 and 22 hold check-box values. Only the
                                ' exact strings "1" and "0" are translated; any other text is
                                ' written as it is.
                                If s = "1" Then s = "Oui"
                                If s = "0" Then s = "Non"
                            End If

                            If oColIdxSource = 18 Or oColIdxSource = 24 Or oColIdxSource = 25 Then
                                'Formatage date movement
                                If s.Length > 6 Then
                                    Try
                                        ' Columns 18, 24 and 25 are parsed with the current
                                        ' culture, and only when the text is longer than 6
                                        ' characters. The "/" in the format becomes the culture's
                                        ' date separator. If parsing fails, the original text is
                                        ' kept.
                                        s = DateTime.Parse(s).ToString("dd/MM/yyyy")
                                    Catch ex As Exception

                                    End Try
                                End If
                            End If

                            ' SetString stores every value as text, including numbers and dates,
                            ' so Calc treats them as strings.
                            oSheet.getCellByPosition(iCountSheetCol, iCountSheetOut + 1 + oRowIndex).SetString(s)
                            oSheet.getCellByPosition(iCountSheetCol, iCountSheetOut + 1 + oRowIndex).tableBorder = vBorder
                            iCountSheetCol = iCountSheetCol + 1

                        End If

                    Next j
                    '     Only increment the iCountSheetOut variable if the row was output.
                    iCountSheetOut = iCountSheetOut + 1

                End If
            Next i

            'AutoAjustement
            Dim n As Integer
            ' Autofits as many sheet columns as the grid has. This covers every exported column,
            ' since at most Columns.Count are written. The TEXP setting that follows is saved only
            ' when the whole export got this far.
            For n = 0 To MonnaieDataGridView.Columns.Count - 1

                oSheet.Columns(n).OptimalWidth = True

            Next n
            'Message
            SaveSetting("SolriNix", "ListItem", "TEXP", "O")


        Catch ex As Exception
            ' Any COM or grid error after the document opened ends here, and the Calc window stays
            ' open.
            MsgBox("L'export n'a pas pu être terminé :" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Export Calc")
        End Try


    End Sub

    Private Sub RenuméroterLaFicheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenuméroterLaFicheToolStripMenuItem.Click
        RenumFiche.ShowDialog()
    End Sub

    Private Sub ToutRenuméroterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToutRenuméroterToolStripMenuItem.Click
        Renumerotation.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies the selected records directly through copier_fiche_multiple, with no dialog, unlike
    ''' the neighbouring menu items.
    ''' </summary>
    Private Sub CopierDansLaBibliothèqueCouranteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopierDansLaBibliothèqueCouranteToolStripMenuItem.Click
        copier_fiche_multiple()
    End Sub

    Private Sub DéplacerDansUneAutreVidéothèqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DéplacerDansUneAutreVidéothèqueToolStripMenuItem.Click
        CopierVersAutreBiblio.ShowDialog()
    End Sub

    ''' <summary>
    ''' Tries three ways to open a link. First Process.Start uses the shell association, then the
    ''' chrome executable by name, then ShellExecute. A failure of the chrome attempt reaches the
    ''' outer Catch, and if ShellExecute also fails nothing is reported.
    ''' </summary>
    Public Sub LancerPageWeb3(ByVal lien As String)
        'Lancement de la page web localement
        Try
            Try
                Process.Start(lien)

            Catch ex As Exception
                Process.Start("chrome", lien)
            End Try

        Catch ex As Exception
            Try
                ShellExecute(0, "Open", lien, "", "", SW_SHOWNORMAL)
            Catch ex2 As Exception

            End Try


        End Try
    End Sub


    ''' <summary>
    ''' Returns the executable path of the default HTTP handler, or "" when it cannot be found. The
    ''' path is the text between the first two double quotes of its open command. For example, with
    ''' "C:\x\b.exe" -- "%1", Split on Chr(34) gives an empty string, then C:\x\b.exe, and element 1
    ''' is taken. A command without quotes makes index 1 throw, and the Catch returns "".
    ''' </summary>
    Function GetDefaultBrowserPath() As String
        Dim strDBP = ""
        Select Case getOSPlatForm2()
            Case "Vista", "Seven", "W8", "W10", "W11"
                Try
                    Dim buf As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice", "Progid", Nothing)
                    If Not buf Is Nothing Then
                        strDBP = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & buf & "\shell\open\command", "", Nothing)
                    End If
                    ' If the ProgId was missing, strDBP is still "". Split then gives one element,
                    ' index 1 throws, and the result is "".
                    strDBP = Split(strDBP, Chr(34))(1)
                    ' A path that does not exist on disk is also turned into "".
                    If My.Computer.FileSystem.FileExists(strDBP) = True Then
                    Else
                        strDBP = ""
                    End If
                Catch ex As Exception
                    strDBP = ""
                End Try


            Case "XP"
                Try
                    strDBP = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\http\shell\open\command", "", Nothing)
                    strDBP = Split(strDBP, Chr(34))(1)
                    If My.Computer.FileSystem.FileExists(strDBP) = True Then
                    Else
                        strDBP = ""
                    End If
                Catch ex As Exception
                    strDBP = ""
                End Try
            Case Else
                strDBP = ""

        End Select
        Return strDBP
    End Function
    ''' <summary>
    ''' Maps OSFullName to a short key. The tests run in order and a later match overwrites an
    ''' earlier one. A name containing "WINDOWS 10" ends as "W10" even though it also contains "7"
    ''' only by chance. Any name with the character 7 matches "Seven". No match returns "XX", which
    ''' GetDefaultBrowserPath handles in Case Else, and an exception returns "".
    ''' </summary>
    Function getOSPlatForm2() As String
        'On sait de toutes manières qu'on est au moins en vista
        Dim oSPlatForm As String = "XX"
        Try
            Dim n1 As String = My.Computer.Info.OSFullName
            If UCase(n1).Contains("XP") Then oSPlatForm = "XP"
            If UCase(n1).Contains("VISTA") Then oSPlatForm = "Vista"
            If UCase(n1).Contains("7") Or UCase(n1).Contains("SEVEN") Then oSPlatForm = "Seven"
            If UCase(n1).Contains("WINDOWS 8") Then oSPlatForm = "W8"
            If UCase(n1).Contains("WINDOWS 10") Then oSPlatForm = "W10"
            If UCase(n1).Contains("WINDOWS 11") Then oSPlatForm = "W11"
            Return oSPlatForm
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Returns "64" when a SysWOW64 folder sits in the parent of the System folder (the Windows
    ''' folder), "32" when it does not, and "inconnu" on an error. The result is a string, not a
    ''' number.
    ''' </summary>
    Public Function nbdeBits() As String
        Try
            'Détection du système windows 64 bits
            Dim s1 As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)
            Dim s2 As String = IO.Directory.GetParent(s1).ToString
            If My.Computer.FileSystem.DirectoryExists(s2 & "\SysWOW64") = True Then
                Return "64"
            Else
                Return "32"
            End If


        Catch ex As Exception
            Return "inconnu"
        End Try
    End Function
    Private Sub CouleurComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CouleurComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' VB's Trim removes only space characters, not tabs. Text is reassigned only when trimming
    ''' actually changes it.
    ''' </summary>
    Private Sub MatièreComboBox_Validated(sender As Object, e As EventArgs) Handles MatièreComboBox.Validated
        'Check s'il y a des espaces à gauche et à droite
        If MatièreComboBox.Text <> Trim(MatièreComboBox.Text) Then MatièreComboBox.Text = Trim(MatièreComboBox.Text)
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause. It runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub ComboBoxCategorie_Validated(sender As Object, e As EventArgs)
        'Check s'il y a des espaces à gauche et à droite
        If ComboBoxCategorie.Text <> Trim(ComboBoxCategorie.Text) Then ComboBoxCategorie.Text = Trim(ComboBoxCategorie.Text)
    End Sub
    Private Sub PaysComboBox_Validated(sender As Object, e As EventArgs) Handles PaysComboBox.Validated
        'Check s'il y a des espaces à gauche et à droite
        If PaysComboBox.Text <> Trim(PaysComboBox.Text) Then PaysComboBox.Text = Trim(PaysComboBox.Text)
    End Sub

    Private Sub CouleurComboBox_Validated(sender As Object, e As EventArgs) Handles CouleurComboBox.Validated
        'Check s'il y a des espaces à gauche et à droite
        If CouleurComboBox.Text <> Trim(CouleurComboBox.Text) Then CouleurComboBox.Text = Trim(CouleurComboBox.Text)
    End Sub

    Private Sub DevisesComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DevisesComboBox.SelectedIndexChanged

    End Sub

    Private Sub DevisesComboBox_Validated(sender As Object, e As EventArgs) Handles DevisesComboBox.Validated
        'Check s'il y a des espaces à gauche et à droite
        If DevisesComboBox.Text <> Trim(DevisesComboBox.Text) Then DevisesComboBox.Text = Trim(DevisesComboBox.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds ORDRE_EXCEL with exactly one OrdreChamp entry per grid column, as Export_OpenOffice
    ''' requires. It then exports with NumMin 0, which keeps every row whose column 0 value is 0 or
    ''' more.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        ORDRE_EXCEL = Enumerable.Range(0, MonnaieDataGridView.ColumnCount).Select(Function(i) OrdreChamp(i)).ToArray()
        Export_OpenOffice(0)
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        ImporterListeDepuisOffice()
    End Sub

    ''' <summary>
    ''' Runs the same action as ToolStripButton6, passing the same sender and event args through.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        ToolStripButton6_Click(sender, e)
    End Sub
End Class
