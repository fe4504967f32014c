Option Strict Off
Option Explicit On

Namespace MonnaieDBDataSetTableAdapters
    
    Partial Public Class MonnaieTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim colonnes() As String = New String() {"Seq", "COL_TYPE", "Pays", "Devises", "Valeur estimée", "Matière", "Epoque", "Notes",  _
                    "Avers", "NbTirage", "Qtite", "Diametre", "Poid", "Position", "Possession", "Categorie",  _
                    "DateAcquisition", "Particularite", "Etat", "Percee", "Graveur", "Perso", "Classeur",  _
                    "CommPerso", "Aacheter", "Prété", "PrétéLe", "Année", "Chemin", "Perso5", "Page",  _
                    "Rangee", "Perso1", "Date1"}
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Monnaie"
            For Each colonne As String In colonnes
                tableMapping.ColumnMappings.Add(colonne, colonne)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `Monnaie` WHERE ((`Seq` = ?) AND (`COL_TYPE` = ?))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Monnaie` (`Seq`, `COL_TYPE`, `Pays`, `Devises`, `Valeur estimée`, `" &
                "Matière`, `Epoque`, `Notes`, `Avers`, `NbTirage`, `Qtite`, `Diametre`, `Poid`, `" &
                "Position`, `Possession`, `Categorie`, `DateAcquisition`, `Particularite`, `Etat`" &
                ", `Percee`, `Graveur`, `Perso`, `Classeur`, `CommPerso`, `Aacheter`, `Prété`, `P" &
                "rétéLe`, `Année`, `Chemin`, `Perso5`, `Page`, `Rangee`, `Perso1`, `Date1`) VALUE" &
                "S (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," &
                " ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Monnaie` SET `Seq` = ?, `COL_TYPE` = ?, `Pays` = ?, `Devises` = ?, `Vale" &
                "ur estimée` = ?, `Matière` = ?, `Epoque` = ?, `Notes` = ?, `Avers` = ?, `NbTirag" &
                "e` = ?, `Qtite` = ?, `Diametre` = ?, `Poid` = ?, `Position` = ?, `Possession` = " &
                "?, `Categorie` = ?, `DateAcquisition` = ?, `Particularite` = ?, `Etat` = ?, `Per" &
                "cee` = ?, `Graveur` = ?, `Perso` = ?, `Classeur` = ?, `CommPerso` = ?, `Aacheter" &
                "` = ?, `Prété` = ?, `PrétéLe` = ?, `Année` = ?, `Chemin` = ?, `Perso5` = ?, `Pag" &
                "e` = ?, `Rangee` = ?, `Perso1` = ?, `Date1` = ? WHERE ((`Seq` = ?) AND (`COL_TYP" &
                "E` = ?))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            For Each colonne As String In colonnes
                Me._adapter.InsertCommand.Parameters.Add(Me.Parametre(colonne, Global.System.Data.DataRowVersion.Current))
                Me._adapter.UpdateCommand.Parameters.Add(Me.Parametre(colonne, Global.System.Data.DataRowVersion.Current))
            Next
            For Each colonne As String In New String() {"Seq", "COL_TYPE"}
                Me._adapter.UpdateCommand.Parameters.Add(Me.Parametre(colonne, Global.System.Data.DataRowVersion.Original))
                Me._adapter.DeleteCommand.Parameters.Add(Me.Parametre(colonne, Global.System.Data.DataRowVersion.Original))
            Next
        End Sub
        
        Private Function Parametre(ByVal colonne As String, ByVal version As Global.System.Data.DataRowVersion) As Global.System.Data.OleDb.OleDbParameter
            Dim type As Global.System.Data.OleDb.OleDbType = Global.System.Data.OleDb.OleDbType.VarWChar
            Select Case colonne
                Case "Seq", "Qtite", "Position", "Possession", "Percee", "Aacheter", "Prété"
                    type = Global.System.Data.OleDb.OleDbType.[Integer]
                Case "DateAcquisition", "PrétéLe", "Date1"
                    type = Global.System.Data.OleDb.OleDbType.[Date]
                Case "Avers"
                    type = Global.System.Data.OleDb.OleDbType.LongVarBinary
            End Select
            Return New Global.System.Data.OleDb.OleDbParameter(If(version = Global.System.Data.DataRowVersion.Original, "Original_", "") & colonne.Replace(" ", "_"), type, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), colonne, version, false, Nothing)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\DataMoviesDB.mdb"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByCOLLECTYPE(ByVal dataTable As MonnaieDBDataSet.MonnaieDataTable, ByVal COL_TYPE As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (COL_TYPE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(COL_TYPE,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByParticularite(ByVal dataTable As MonnaieDBDataSet.MonnaieDataTable, ByVal Particularite As String, ByVal Classeur As String, ByVal COL_TYPE As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (Particularite Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Particularite,String)
            End If
            If (Classeur Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Classeur,String)
            End If
            If (COL_TYPE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(COL_TYPE,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function CountCollecType(ByVal COL_TYPE As String) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (COL_TYPE Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(COL_TYPE,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function CountDeMonnaie() As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MonnaieDBDataSet.MonnaieDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(36) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Seq, COL_TYPE, Pays, Devises, [Valeur estimée], Matière, Epoque, Notes" &
                ", Avers, NbTirage, Qtite, Diametre, Poid, [Position], Possession, Categorie, " & vbCrLf &
                "                         DateAcquisition, Particularite, Etat, Percee, Graveur, Perso, Classeur" &
                ", CommPerso, Aacheter, Prété, PrétéLe, Année, Chemin, Perso5, Page, Rangee,Pe" &
                "rso1, Date1" & vbCrLf &
                "FROM            Monnaie"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT COUNT(*) FROM Monnaie where (COL_TYPE LIKE ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT COUNT(*) FROM Monnaie"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM `Monnaie`"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM `Monnaie` WHERE (`COL_TYPE` = ?) "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Année LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Année", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Année", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Categorie LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Categorie", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Categorie", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Classeur LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Classeur", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Classeur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (COL_TYPE LIKE ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Devises LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Devises", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Devises", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Diametre LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Diametre", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Diametre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Percee LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Percee", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Percee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT        t1.Seq, t1.COL_TYPE, t1.Pays, t1.Devises, t1.[Val faciale], t1.A" &
                "nnée, t1.[Valeur estimée], t1.Matière, t1.Epoque, t1.Notes, t1.Avers, t1.Revers," &
                " t1.Qtite, t1.NbTirage, t1.Diametre, t1.Chemin, t1.Poid, t1.Page, t1.Rangee, t1.[" &
                "Position], " & vbCrLf &
                "                         t1.Possession, t1.Categorie, t1.DateAcquisition, t1.Particul" &
                "arite, t1.Etat, t1.Percee, t1.Graveur, t1.Perso, t1.Classeur, t1.PrixAchat, t1.P" &
                "erso1, t1.Perso2, t1.Perso3, t1.Perso4, t1.Perso5, t1.Num1, t1.Num2, t1.Im1, t1." &
                "Im2, t1.Date1, " & vbCrLf &
                "                         t1.[Valeur estiméeNC], t1.[Valeur estiméeO], t1.Pr" &
                "ixAchatNC, t1.PrixAchatO, t1.QtiteNC, t1.QtiteO, t1.CommPerso, t1.Aacheter, t1.P" &
                "rété, t1.PrétéLe" & vbCrLf &
                "FROM            Monnaie t1," & vbCrLf &
                "                             (SELECT        Perso1, COUNT(*) AS COMPTEUR" & vbCrLf &
                "                               FROM            Monnaie" & vbCrLf &
                "                               WHERE        (COL_TYPE LIKE ?)" & vbCrLf &
                "                               GROUP BY Perso1" & vbCrLf &
                "                               HAVING         (COUNT(*) > 1)) t2" & vbCrLf &
                "WHERE        (t1.Perso1 LIKE t2.Perso1) AND (t1.COL_TYPE LIKE ?) AND (LE" &
                "N(t2.Perso1) > 0)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.VarWChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT        t1.Seq, t1.COL_TYPE, t1.Pays, t1.Devises, t1.[Val faciale], t1.A" &
                "nnée, t1.[Valeur estimée], t1.Matière, t1.Epoque, t1.Notes, t1.Avers, t1.Revers," &
                " t1.Qtite, t1.NbTirage, t1.Diametre, t1.Chemin, t1.Poid, t1.Page, t1.Rangee, t1.[" &
                "Position], " & vbCrLf &
                "                         t1.Possession, t1.Categorie, t1.DateAcquisition, t1.Particul" &
                "arite, t1.Etat, t1.Percee, t1.Graveur, t1.Perso, t1.Classeur, t1.PrixAchat, t1.P" &
                "erso1, t1.Perso2, t1.Perso3, t1.Perso4, t1.Perso5, t1.Num1, t1.Num2, t1.Im1, t1." &
                "Im2, t1.Date1, " & vbCrLf &
                "                         t1.[Valeur estiméeNC], t1.[Valeur estiméeO], t1.Pr" &
                "ixAchatNC, t1.PrixAchatO, t1.QtiteNC, t1.QtiteO, t1.CommPerso, t1.Aacheter, t1.P" &
                "rété, t1.PrétéLe" & vbCrLf &
                "FROM            Monnaie t1," & vbCrLf &
                "                             (SELECT        Particularite, COUNT(*) AS COMPTEUR" & vbCrLf &
                "                               FROM            Monnaie" & vbCrLf &
                "                               WHERE        (COL_TYPE LIKE ?) AND (NOT (Part" &
                "icularite LIKE '%[[]%'))" & vbCrLf &
                "                               GROUP BY Particularite" & vbCrLf &
                "                               HAVING         (COUNT(*) > 1)) t2" & vbCrLf &
                "WHERE     (t1.Particularite LIKE t2.Particularite) AND (t1.COL_TYPE LIKE ?) AND (LEN(t2.Particularite" &
                ") > 0)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.VarWChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT        t1.Seq, t1.COL_TYPE, t1.Pays, t1.Devises, t1.[Val faciale], t1.A" &
                "nnée, t1.[Valeur estimée], t1.Matière, t1.Epoque, t1.Notes, t1.Avers, t1.Revers," &
                " t1.Qtite, t1.NbTirage, t1.Diametre, t1.Chemin, t1.Poid, t1.Page, t1.Rangee, t1.[" &
                "Position], " & vbCrLf &
                "                         t1.Possession, t1.Categorie, t1.DateAcquisition, t1.Particul" &
                "arite, t1.Etat, t1.Percee, t1.Graveur, t1.Perso, t1.Classeur, t1.PrixAchat, t1.P" &
                "erso1, t1.Perso2, t1.Perso3, t1.Perso4, t1.Perso5, t1.Num1, t1.Num2, t1.Im1, t1." &
                "Im2, t1.Date1, " & vbCrLf &
                "                         t1.[Valeur estiméeNC], t1.[Valeur estiméeO], t1.Pr" &
                "ixAchatNC, t1.PrixAchatO, t1.QtiteNC, t1.QtiteO, t1.CommPerso, t1.Aacheter, t1.P" &
                "rété, t1.PrétéLe" & vbCrLf &
                "FROM            Monnaie t1," & vbCrLf &
                "                             (SELECT        Particularite, Année, COUNT(*) AS COMPTEUR" & vbCrLf &
                "                               FROM            Monnaie" & vbCrLf &
                "                               WHERE        (COL_TYPE LIKE ?) AND (NOT " &
                "(Particularite LIKE '%[[]%'))" & vbCrLf &
                "                               GROUP BY Particularite, Année" & vbCrLf &
                "                               HAVING         (COUNT(*) > 1)) t2" & vbCrLf &
                "WHERE        (t1.Particularite LIKE t2.Particularite) AND (t1.Particularite <> '') AND (" &
                "t2.Particularite <> '') AND (t1.Année LIKE t2.Année OR" & vbCrLf &
                "                         t1.Année IS NULL AND t2.Année IS NULL) AND (t1.COL_TYPE LIKE ?)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.VarWChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Perso1 LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Perso1", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Perso1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Epoque LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Epoque", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Epoque", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE ((Particularite LIKE ?) OR (Classeur LIKE ?)) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Particularite", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Particularite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Classeur", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Classeur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Pays LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Pays", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Pays", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Année LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Année", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Année", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Possession LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Possession", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Possession", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Prété LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Prété", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Prété", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Etat LIKE ?) AND (Possession LIKE ? OR Possession LIKE ?) AND (Mat" &
                "ière LIKE ?) AND (Epoque LIKE ?) AND (Année LIKE ?) AND (Percee LIKE ? OR Perce" &
                "e LIKE ?) AND (NbTirage LIKE ?) AND (Categorie LIKE ?) AND (Diametre LIKE ?) AND " &
                "(COL_TYPE LIKE ?)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Etat", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Etat", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Possession", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Possession", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Possession1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Possession", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Matière", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Matière", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Epoque", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Epoque", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Année", Global.System.Data.OleDb.OleDbType.WChar, 51, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Année", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Percee", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Percee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Percee1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Percee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NbTirage", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NbTirage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Categorie", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Categorie", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Diametre", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Diametre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Seq LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie WHERE (Matière LIKE ?) AND (COL_TYPE LIKE ?)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Matière", Global.System.Data.OleDb.OleDbType.WChar, 201, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Matière", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT Aacheter, Année, Avers, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, D" &
                "ate1, DateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTira" &
                "ge, Notes, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Pos" &
                "ition], Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Mo" &
                "nnaie ORDER BY [Valeur estimée] DESC"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "INSERT INTO Monnaie" & vbCrLf &
                "                         (Seq, COL_TYPE, Particularite, Pays, Categorie, Matière," &
                " Etat, Notes, NbTirage, Graveur, Epoque, Diametre, Classeur, Qtite, Possession, " &
                "DateAcquisition, " & vbCrLf &
                "                         [Valeur estimée], Année, Poid, Page, Rangee,Perso5,P" &
                "ercee,Perso1,Aacheter,CommPerso,Chemin)" & vbCrLf &
                "VALUES        (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
                "?, ?, ?, ?, ?, ?, ?)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Particularite", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Particularite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Pays", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Pays", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Categorie", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Categorie", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Matière", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Matière", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Etat", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Etat", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Notes", Global.System.Data.OleDb.OleDbType.WChar, 4000, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NbTirage", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NbTirage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Graveur", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Graveur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Epoque", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Epoque", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Diametre", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Diametre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Classeur", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Classeur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Qtite", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Qtite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Possession", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Possession", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DateAcquisition", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DateAcquisition", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Valeur_estimée", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Valeur estimée", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Année", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Année", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Poid", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Poid", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Page", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Page", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Rangee", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Rangee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Perso5", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Perso5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Percee", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Percee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Perso1", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Perso1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Aacheter", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Aacheter", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommPerso", Global.System.Data.OleDb.OleDbType.WChar, 4000, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CommPerso", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Chemin", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Chemin", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "INSERT INTO Monnaie" & vbCrLf &
                "                         (Seq, COL_TYPE, Particularite, Pays, Categorie, Matière," &
                " Etat, Notes, NbTirage, Graveur, Epoque, Diametre, Classeur, Qtite, Possession,  " & vbCrLf &
                "                         [Valeur estimée], Année, Poid, Page, Rangee,Perso5,Percee,Pe" &
                "rso1,Aacheter,CommPerso,Chemin)" & vbCrLf &
                "VALUES        (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
                "?, ?, ?, ?, ?, ?)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Particularite", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Particularite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Pays", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Pays", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Categorie", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Categorie", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Matière", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Matière", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Etat", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Etat", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Notes", Global.System.Data.OleDb.OleDbType.WChar, 4000, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NbTirage", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NbTirage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Graveur", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Graveur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Epoque", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Epoque", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Diametre", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Diametre", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Classeur", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Classeur", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Qtite", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Qtite", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Possession", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Possession", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Valeur_estimée", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Valeur estimée", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Année", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Année", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Poid", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Poid", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Page", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Page", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Rangee", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Rangee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Perso5", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Perso5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Percee", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Percee", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Perso1", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Perso1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Aacheter", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Aacheter", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CommPerso", Global.System.Data.OleDb.OleDbType.WChar, 4000, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CommPerso", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Chemin", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Chemin", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT Aacheter, Année, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, Date1, D" &
                "ateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTirage, Not" &
                "es, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Position],"
            Me._commandCollection(29).CommandText = Me._commandCollection(29).CommandText & " Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Monnaie WHERE (COL_" &
                "TYPE LIKE ?) ORDER BY Seq"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(30) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT Aacheter, Année, COL_TYPE, Categorie, Chemin, Classeur, CommPerso, Date1, D" &
                "ateAcquisition, Devises, Diametre, Epoque, Etat, Graveur, Matière, NbTirage, Not" &
                "es, Page, Particularite, Pays, Percee, Perso, Perso1, Perso5, Poid, [Position],"
            Me._commandCollection(30).CommandText = Me._commandCollection(30).CommandText & " Possession, Prété, PrétéLe, Qtite, Rangee, Seq, [Valeur estimée] FROM Monnaie WHERE (COL_" &
                "TYPE LIKE ?) ORDER BY Particularite, Seq"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(31) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "UPDATE    Monnaie" & vbCrLf &
                "SET             Seq = ?, COL_TYPE = ?" & vbCrLf &
                "WHERE     (Seq = ? AND Particularite = ? AND COL_TYPE LIKE ?)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Particularite", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Particularite", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(32) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "UPDATE    Monnaie" & vbCrLf &
                "SET             Seq = ?, COL_TYPE = ?, Num1=1" & vbCrLf &
                "WHERE   "
            Me._commandCollection(32).CommandText = Me._commandCollection(32).CommandText & "  (Seq = ? AND Particularite = ? AND COL_TYPE LIKE ? AND Num1=0)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Particularite", Global.System.Data.OleDb.OleDbType.WChar, 200, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Particularite", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(33) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "UPDATE    Monnaie" & vbCrLf &
                "SET             Num1=0" & vbCrLf &
                "WHERE   " &
                "  (COL_TYPE LIKE ?)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(34) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "UPDATE    Monnaie" & vbCrLf &
                "SET             COL_TYPE = ?" & vbCrLf &
                "WHERE    " &
                " (COL_TYPE LIKE ?)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(35) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT     MAX(Seq) AS Expr1" & vbCrLf &
                "FROM         Monnaie where (`COL_TYPE` = " &
                "?) " & vbCrLf
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(36) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT COUNT(*) FROM Monnaie WHERE  (Seq = ? AND COL_TYPE LIKE ?)"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Seq", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Seq", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(36).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("COL_TYPE", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "COL_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
    End Class
    
End Namespace
