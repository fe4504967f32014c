' Stands in for Microsoft Excel driven through its interop (Microsoft.Office.Interop.Excel, Microsoft.Office.Core),
' which this machine lacks, under the names export_excel (Accueil.ExportExcel.vb) uses: Excel.* and Office.MsoTriState.
' Cells are kept per worksheet; when Excel is made visible, each workbook's sheet is written as tab-separated
' text to <DOSSIER_EXCEL setting>\Classeur<n>-<yyyyMMdd-HHmmss-fff>.txt. Formatting is only stored.
Imports System.IO

Namespace Global.Microsoft.Office.Core

    Public Enum MsoTriState
        msoFalse = 0
        msoCTrue = 1
    End Enum

End Namespace

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlVAlign
        xlVAlignCenter = -4108
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        Public UserControl As Boolean

        Public WriteOnly Property Visible As Boolean
            Set(value As Boolean)
                If value Then Workbooks.Liste.ForEach(Sub(wb) wb.ActiveSheet.Ecrire(wb.Fichier))
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Liste As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim wb As New Workbook With {.Fichier = "Classeur" & (Liste.Count + 1) & Now.ToString("-yyyyMMdd-HHmmss-fff") & ".txt"}
            Liste.Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet
        Friend Fichier As String
    End Class

    Public Class Worksheet
        Private ReadOnly Plages As New Dictionary(Of String, Range)
        Public ReadOnly Property Shapes As New Shapes

        Private Function Plage(cle As String, ligne As Integer, colonne As Integer) As Range
            ' Left and Top come from a fixed grid of 48 by 15 points, set when the cell is first
            ' reached. In Excel they follow the real column widths and row heights, so here
            ' ColumnWidth and RowHeight move nothing: cell (3,2) always sits at Left 48, Top 30.
            If Not Plages.ContainsKey(cle) Then Plages(cle) = New Range With {.Row = ligne, .Column = colonne, .Left = (colonne - 1) * 48, .Top = (ligne - 1) * 15}
            Return Plages(cle)
        End Function

        Public ReadOnly Property Range(adresse As String) As Range
            Get
                ' The address is not parsed. Range("A1") is its own entry with Row 0, never the
                ' same object as Cells(1,1) as it is in Excel, and its Value is left out of the
                ' written text.
                Return Plage(adresse, 0, 0)
            End Get
        End Property

        ' Cells(i) alone is the i-th cell of row 1.
        Public ReadOnly Property Cells(ligne As Integer, Optional colonne As Integer = 0) As Range
            Get
                If colonne = 0 Then colonne = ligne : ligne = 1
                Return Plage(ligne & "," & colonne, ligne, colonne)
            End Get
        End Property

        Public ReadOnly Property Rows(ligne As Integer) As Range
            Get
                Return Plage("L" & ligne, 0, 0)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return Plage("C", 0, 0)
            End Get
        End Property

        ' As Excel saves tab-separated text: a leading apostrophe is not part of the value; a field holding a tab,
        ' line break or quote goes between quotes.
        Friend Sub Ecrire(fichier As String)
            Dim dossier = GetSetting("MlongP", "ListItem", "DOSSIER_EXCEL", Path.Combine(Path.GetTempPath(), "Collec-Excel"))
            Dim remplies = Plages.Values.Where(Function(p) p.Row > 0 AndAlso p.Value IsNot Nothing).ToList()
            Dim colonnes = Enumerable.Range(1, If(remplies.Any(), remplies.Max(Function(p) p.Column), 0))
            Dim lignes = Enumerable.Range(1, If(remplies.Any(), remplies.Max(Function(p) p.Row), 0)).Select(Function(l) String.Join(vbTab, colonnes.Select(Function(c) Texte(l, c))))
            Directory.CreateDirectory(dossier)
            File.WriteAllLines(Path.Combine(dossier, fichier), lignes)
        End Sub

        Private Function Texte(ligne As Integer, colonne As Integer) As String
            Dim p As Range = Nothing
            If Not Plages.TryGetValue(ligne & "," & colonne, p) OrElse p.Value Is Nothing Then Return ""
            Dim s As String = p.Value.ToString()
            If s.StartsWith("'") Then s = s.Substring(1)
            If s.IndexOfAny({ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, """"c}) >= 0 Then s = """" & s.Replace("""", """""") & """"
            Return s
        End Function
    End Class

    Public Class Range
        Friend Row, Column As Integer
        Public Left, Top, ColumnWidth, RowHeight As Double
        Public Value, HorizontalAlignment As Object
        Public MergeCells As Boolean
        Public ReadOnly Font As New Font
        Public ReadOnly Interior As New Interior
        Public ReadOnly Borders As Border() = Enumerable.Range(0, 13).Select(Function(i) New Border).ToArray()

        Public Sub Merge(Optional Across As Boolean = False)
            MergeCells = True
        End Sub

        Public Sub [Select]()
        End Sub

        Public Sub AutoFit()
        End Sub
    End Class

    Public Class Font
        Public Bold As Boolean
        Public Color As Object
    End Class

    Public Class Interior
        Public Color As Object
    End Class

    Public Class Border
        Public LineStyle As Object
    End Class

    Public Class Shapes
        Friend ReadOnly Images As New List(Of String)

        Public Sub AddPicture(Filename As String, LinkToFile As Global.Microsoft.Office.Core.MsoTriState, SaveWithDocument As Global.Microsoft.Office.Core.MsoTriState, Left As Single, Top As Single, Width As Single, Height As Single)
            Images.Add(Filename)
        End Sub
    End Class

End Namespace
