' Stands in for OpenOffice/LibreOffice Calc reached through its UNO service manager
' (CreateObject("com.sun.star.ServiceManager")), which this machine lacks: the members Export_OpenOffice
' (Accueil.ExportCalc.vb) and ImporterListeDepuisOffice (Accueil.ImportTableur.vb) call late bound. A sheet keeps its cells in an
' Excel stand-in worksheet (stubs/Excel.vb): a new document's sheet is written, as tab-separated text, to
' <DOSSIER_EXCEL setting>\Calc-<yyyyMMdd-HHmmss-fff>.txt each time a column's OptimalWidth is set (the export's
' last step); a loaded file gives the text of its first sheet (XLS, XLSX through ExcelDataReader; ODS from
' its content.xml). Formatting is ignored.
Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.InteropServices
Imports ExcelDataReader
Imports Feuille = Microsoft.Office.Interop.Excel.Worksheet

Namespace Calc

    <ProgId("com.sun.star.ServiceManager")>
    Public Class ServiceManager
        ' The only service asked for is com.sun.star.frame.Desktop.
        Public Function createInstance(nom As String) As Object
            Return New Desktop
        End Function

        Public Function Bridge_GetStruct(nom As String) As Object
            If nom.EndsWith("TableBorder") Then Return New TableBorder
            Return New BorderLine
        End Function
    End Class

    Public Class BorderLine
        Public Color, InnerLineWidth, OuterLineWidth, LineDistance As Integer
    End Class

    Public Class TableBorder
        Public IsTopLineValid, IsBottomLineValid, IsLeftLineValid, IsRightLineValid, IsHorizontalLineValid, IsVerticalLineValid As Integer
        Public TopLine, BottomLine, LeftLine, RightLine, HorizontalLine, VerticalLine As BorderLine
    End Class

    Public Class Desktop
        ' "private:factory/scalc" makes a new document; "file:///<path>" loads that file.
        Public Function loadComponentFromURL(url As String, cadre As String, recherche As Integer, proprietes As Object()) As Object
            Dim document As New Document
            If url.StartsWith("file:///") Then document.Lire(url.Substring(8)) Else document.Fichier = "Calc" & Now.ToString("-yyyyMMdd-HHmmss-fff") & ".txt"
            Return document
        End Function
    End Class

    ' The document with its one sheet also stands for the sheet list, the controller, the frame and the
    ' window that the callers go through.
    Public Class Document
        Private ReadOnly Feuille As New Feuille
        Friend Fichier As String

        Public Function getSheets() As Document
            Return Me
        End Function

        Public ReadOnly Property Sheets As Document
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property CurrentController As Document
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Frame As Document
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property ContainerWindow As Document
            Get
                Return Me
            End Get
        End Property

        Public Sub setVisible(visible As Boolean)
        End Sub

        ' Nothing stays open: loadComponentFromURL has read the file whole.
        Public Sub close(livrerLaPropriete As Boolean)
        End Sub

        Public Function getByIndex(index As Integer) As Document
            Return Me
        End Function

        Public Function getCellByPosition(colonne As Integer, ligne As Integer) As Cellule
            Return New Cellule With {.Plage = Feuille.Cells(ligne + 1, colonne + 1)}
        End Function

        Public Function getCellRangeByName(nom As String) As Cellule
            Return New Cellule With {.Plage = Feuille.Range(nom)}
        End Function

        Public Function Columns(index As Integer) As Document
            Return Me
        End Function

        Public WriteOnly Property OptimalWidth As Boolean
            Set(value As Boolean)
                If Fichier IsNot Nothing Then Feuille.Ecrire(Fichier)
            End Set
        End Property

        Friend Sub Lire(chemin As String)
            If Path.GetExtension(chemin).ToLower() = ".ods" Then
                Dim t As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:table:1.0"
                Dim x As XNamespace = "urn:oasis:names:tc:opendocument:xmlns:text:1.0"
                Using zip As New ZipArchive(File.OpenRead(chemin))
                    Dim ligne = 0
                    For Each r In XDocument.Load(zip.GetEntry("content.xml").Open()).Descendants(t + "table").First().Descendants(t + "table-row")
                        Dim cellules As New Dictionary(Of Integer, String), colonne = 0
                        For Each c In r.Elements().Where(Function(e) e.Name = t + "table-cell" OrElse e.Name = t + "covered-table-cell")
                            Dim texte = String.Join(vbLf, c.Elements(x + "p").Select(Function(p) p.Value))
                            Dim n = CInt(If(c.Attribute(t + "number-columns-repeated")?.Value, "1"))
                            If texte <> "" Then Enumerable.Range(colonne, n).ToList().ForEach(Sub(k) cellules(k) = texte)
                            colonne += n
                        Next
                        Dim repetitions = CInt(If(r.Attribute(t + "number-rows-repeated")?.Value, "1"))
                        If cellules.Count = 0 Then ligne += repetitions : Continue For
                        For k = 1 To repetitions
                            Remplir(ligne, cellules)
                            ligne += 1
                        Next
                    Next
                End Using
            Else
                Using flux = File.OpenRead(chemin), lecteur = ExcelReaderFactory.CreateReader(flux)
                    Dim ligne = 0
                    While lecteur.Read()
                        Remplir(ligne, Enumerable.Range(0, lecteur.FieldCount).ToDictionary(Function(c) c, Function(c) If(TypeOf lecteur.GetValue(c) Is Date, CDate(lecteur.GetValue(c)).ToShortDateString(), Convert.ToString(lecteur.GetValue(c)))))
                        ligne += 1
                    End While
                End Using
            End If
        End Sub

        Private Sub Remplir(ligne As Integer, cellules As Dictionary(Of Integer, String))
            For Each c In cellules.Where(Function(p) p.Value <> "")
                Feuille.Cells(ligne + 1, c.Key + 1).Value = c.Value
            Next
        End Sub
    End Class

    Public Class Cellule
        Friend Plage As Microsoft.Office.Interop.Excel.Range
        Public CharWeight As Integer
        Public tableBorder As TableBorder

        Public ReadOnly Property [String] As String
            Get
                Return Convert.ToString(Plage.Value)
            End Get
        End Property

        Public Sub SetString(texte As String)
            Plage.Value = texte
        End Sub

        Public Sub setPropertyValue(nom As String, valeur As Object)
        End Sub

        Public Sub merge(fusion As Boolean)
            Plage.Merge()
        End Sub
    End Class

End Namespace
