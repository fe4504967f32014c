Option Strict Off
Option Explicit On

Partial Public Class MonnaieDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonnaieDataTable
        Inherits Global.System.Data.TypedTableBase(Of MonnaieRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MonnaieRowChanging As MonnaieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MonnaieRowChanged As MonnaieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MonnaieRowDeleting As MonnaieRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MonnaieRowDeleted As MonnaieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMonnaieRow(ByVal row As MonnaieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMonnaieRow( _
                    ID As Integer,  _
                    Pays As String,  _
                    Devises As String,  _
                    Matière As String,  _
                    Notes As String,  _
                    Avers() As Byte,  _
                    Position As Integer,  _
                    Categorie As String,  _
                    DateAcquisition As Date,  _
                    Particularite As String,  _
                    Etat As String,  _
                    Graveur As String,  _
                    Perso As String,  _
                    Classeur As String,  _
                    Qtite As Integer,  _
                    Epoque As String,  _
                    NbTirage As String,  _
                    Poid As String,  _
                    Possession As Integer,  _
                    Percee As Integer,  _
                    Diametre As String,  _
                    Valeur_estimée As String,  _
                    COL_TYPE As String,  _
                    Seq As Integer,  _
                    CommPerso As String,  _
                    Aacheter As Integer,  _
                    Prété As Integer,  _
                    PrétéLe As Date,  _
                    Année As String,  _
                    Page As String,  _
                    Rangee As String,  _
                    Chemin As String,  _
                    Perso5 As String,  _
                    Perso1 As String,  _
                    Date1 As Date) As MonnaieRow
            Dim rowMonnaieRow As MonnaieRow = CType(Me.NewRow,MonnaieRow)
            Dim columnValuesArray() As Object = New Object() {ID, Pays, Devises, Matière, Notes, Avers, Position, Categorie, DateAcquisition, Particularite, Etat, Graveur, Perso, Classeur, Qtite, Epoque, NbTirage, Poid, Possession, Percee, Diametre, Valeur_estimée, COL_TYPE, Seq, CommPerso, Aacheter, Prété, PrétéLe, Année, Page, Rangee, Chemin, Perso5, Perso1, Date1}
            rowMonnaieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonnaieRow)
            Return rowMonnaieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonnaieDataTable = CType(MyBase.Clone,MonnaieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonnaieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPays = MyBase.Columns("Pays")
            Me.columnDevises = MyBase.Columns("Devises")
            Me.columnMatière = MyBase.Columns("Matière")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnAvers = MyBase.Columns("Avers")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnCategorie = MyBase.Columns("Categorie")
            Me.columnDateAcquisition = MyBase.Columns("DateAcquisition")
            Me.columnParticularite = MyBase.Columns("Particularite")
            Me.columnEtat = MyBase.Columns("Etat")
            Me.columnGraveur = MyBase.Columns("Graveur")
            Me.columnPerso = MyBase.Columns("Perso")
            Me.columnClasseur = MyBase.Columns("Classeur")
            Me.columnQtite = MyBase.Columns("Qtite")
            Me.columnEpoque = MyBase.Columns("Epoque")
            Me.columnNbTirage = MyBase.Columns("NbTirage")
            Me.columnPoid = MyBase.Columns("Poid")
            Me.columnPossession = MyBase.Columns("Possession")
            Me.columnPercee = MyBase.Columns("Percee")
            Me.columnDiametre = MyBase.Columns("Diametre")
            Me.columnValeur_estimée = MyBase.Columns("Valeur estimée")
            Me.columnCOL_TYPE = MyBase.Columns("COL_TYPE")
            Me.columnSeq = MyBase.Columns("Seq")
            Me.columnCommPerso = MyBase.Columns("CommPerso")
            Me.columnAacheter = MyBase.Columns("Aacheter")
            Me.columnPrété = MyBase.Columns("Prété")
            Me.columnPrétéLe = MyBase.Columns("PrétéLe")
            Me.columnAnnée = MyBase.Columns("Année")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnRangee = MyBase.Columns("Rangee")
            Me.columnChemin = MyBase.Columns("Chemin")
            Me.columnPerso5 = MyBase.Columns("Perso5")
            Me.columnPerso1 = MyBase.Columns("Perso1")
            Me.columnDate1 = MyBase.Columns("Date1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPays = New Global.System.Data.DataColumn("Pays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPays)
            Me.columnDevises = New Global.System.Data.DataColumn("Devises", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevises)
            Me.columnMatière = New Global.System.Data.DataColumn("Matière", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatière)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnAvers = New Global.System.Data.DataColumn("Avers", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvers)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnCategorie = New Global.System.Data.DataColumn("Categorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategorie)
            Me.columnDateAcquisition = New Global.System.Data.DataColumn("DateAcquisition", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAcquisition)
            Me.columnParticularite = New Global.System.Data.DataColumn("Particularite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticularite)
            Me.columnEtat = New Global.System.Data.DataColumn("Etat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtat)
            Me.columnGraveur = New Global.System.Data.DataColumn("Graveur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGraveur)
            Me.columnPerso = New Global.System.Data.DataColumn("Perso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerso)
            Me.columnClasseur = New Global.System.Data.DataColumn("Classeur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseur)
            Me.columnQtite = New Global.System.Data.DataColumn("Qtite", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtite)
            Me.columnEpoque = New Global.System.Data.DataColumn("Epoque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEpoque)
            Me.columnNbTirage = New Global.System.Data.DataColumn("NbTirage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbTirage)
            Me.columnPoid = New Global.System.Data.DataColumn("Poid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoid)
            Me.columnPossession = New Global.System.Data.DataColumn("Possession", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPossession)
            Me.columnPercee = New Global.System.Data.DataColumn("Percee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercee)
            Me.columnDiametre = New Global.System.Data.DataColumn("Diametre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiametre)
            Me.columnValeur_estimée = New Global.System.Data.DataColumn("Valeur estimée", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValeur_estimée)
            Me.columnCOL_TYPE = New Global.System.Data.DataColumn("COL_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOL_TYPE)
            Me.columnSeq = New Global.System.Data.DataColumn("Seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeq)
            Me.columnCommPerso = New Global.System.Data.DataColumn("CommPerso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommPerso)
            Me.columnAacheter = New Global.System.Data.DataColumn("Aacheter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAacheter)
            Me.columnPrété = New Global.System.Data.DataColumn("Prété", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrété)
            Me.columnPrétéLe = New Global.System.Data.DataColumn("PrétéLe", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrétéLe)
            Me.columnAnnée = New Global.System.Data.DataColumn("Année", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnée)
            Me.columnPage = New Global.System.Data.DataColumn("Page", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPage)
            Me.columnRangee = New Global.System.Data.DataColumn("Rangee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangee)
            Me.columnChemin = New Global.System.Data.DataColumn("Chemin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemin)
            Me.columnPerso5 = New Global.System.Data.DataColumn("Perso5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerso5)
            Me.columnPerso1 = New Global.System.Data.DataColumn("Perso1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerso1)
            Me.columnDate1 = New Global.System.Data.DataColumn("Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1)
            Me.columnPays.MaxLength = 200
            Me.columnDevises.MaxLength = 50
            Me.columnMatière.MaxLength = 200
            Me.columnNotes.MaxLength = 4000
            Me.columnCategorie.MaxLength = 200
            Me.columnParticularite.MaxLength = 200
            Me.columnEtat.MaxLength = 200
            Me.columnGraveur.MaxLength = 50
            Me.columnPerso.MaxLength = 50
            Me.columnClasseur.MaxLength = 200
            Me.columnEpoque.MaxLength = 50
            Me.columnNbTirage.MaxLength = 255
            Me.columnPoid.MaxLength = 255
            Me.columnDiametre.MaxLength = 200
            Me.columnValeur_estimée.MaxLength = 50
            Me.columnCOL_TYPE.MaxLength = 50
            Me.columnSeq.AllowDBNull = false
            Me.columnCommPerso.MaxLength = 4000
            Me.columnAnnée.MaxLength = 50
            Me.columnPage.MaxLength = 50
            Me.columnRangee.MaxLength = 200
            Me.columnChemin.MaxLength = 255
            Me.columnPerso5.MaxLength = 200
            Me.columnPerso1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMonnaieRow() As MonnaieRow
            Return CType(Me.NewRow,MonnaieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonnaieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonnaieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MonnaieRowChanged(Me, New MonnaieRowChangeEvent(CType(e.Row,MonnaieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MonnaieRowChanging(Me, New MonnaieRowChangeEvent(CType(e.Row,MonnaieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MonnaieRowDeleted(Me, New MonnaieRowChangeEvent(CType(e.Row,MonnaieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MonnaieRowDeleting(Me, New MonnaieRowChangeEvent(CType(e.Row,MonnaieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMonnaieRow(ByVal row As MonnaieRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MonnaieDBDataSet = New MonnaieDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MonnaieDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub MonnaieDataTable_MonnaieRowChanging(ByVal sender As System.Object, ByVal e As MonnaieRowChangeEvent) Handles Me.MonnaieRowChanging
            
        End Sub
        
        Private Sub MonnaieDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.PossessionColumn.ColumnName) Then
                
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaysRow)
        
        Private columnSeq As Global.System.Data.DataColumn
        
        Private columnPays As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pays"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaysRow
            Get
                Return CType(Me.Rows(index),PaysRow)
            End Get
        End Property
        
    End Class
    
End Class
