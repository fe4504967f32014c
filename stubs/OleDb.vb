' Stands in for System.Data.OleDb with the Microsoft Jet provider (Access .mdb files), which Mono lacks:
' the same class names hand the work to SQLite (Mono.Data.Sqlite) on the file named by "Data Source=".
' Jet's LIKE (% _ [list], any case) and LEN are registered as SQLite functions.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
        LongVarBinary = 205
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection
        Friend Inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetLike))
            SqliteFunction.RegisterFunction(GetType(JetLen))
        End Sub

        Public Overrides Property ConnectionString As String = ""

        Public Overrides Sub Open()
            ' Only Data Source is read from the connection string. Provider and every other
            ' keyword are ignored, whereas the real OleDbConnection hands them to the named
            ' provider.
            Dim chemin = Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            chemin = chemin.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory).Replace("\", "/")
            Inner = New SqliteConnection("Data Source=" & chemin & ";FailIfMissing=True")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close() : Inner = Nothing
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String = ""
        ''' <summary>
        ''' DataSource stays empty even while open, whereas the real OleDbConnection reports the
        ''' file named by Data Source in its connection string.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""
        Public Overrides Sub ChangeDatabase(databaseName As String)
        End Sub
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is dropped, and the transaction returned is SQLite's own, not an
            ' OleDbTransaction. Before Open, Inner is Nothing and this throws
            ' NullReferenceException, where OleDb throws InvalidOperationException.
            Return Inner.BeginTransaction()
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand
        Friend ReadOnly Inner As New SqliteCommand()
        Private cnx As OleDbConnection

        Public Overrides Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection(Inner.Parameters)

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return cnx
            End Get
            Set(value As DbConnection)
                cnx = CType(value, OleDbConnection)
            End Set
        End Property

        Private Function Pret() As SqliteCommand
            If Inner.Connection IsNot cnx.Inner Then Inner.Connection = cnx.Inner
            Return Inner
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Pret().ExecuteReader())
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Pret().ExecuteReader(behavior)
        End Function
        Public Overrides Function ExecuteNonQuery() As Integer
            Return Pret().ExecuteNonQuery()
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Return Pret().ExecuteScalar()
        End Function

        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property DesignTimeVisible As Boolean
        ' None: the data adapter saves each row with ExecuteNonQuery and reads the rows it changed.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
        Public Overrides Sub Cancel()
        End Sub
        Public Overrides Sub Prepare()
        End Sub
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Inner.CreateParameter()
        End Function
    End Class

    ' Jet binds the ? markers by position: the SQLite parameters stay unnamed.
    Public Class OleDbParameter
        Friend ReadOnly Inner As SqliteParameter

        Public Sub New(name As String, type As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Dim typeSqlite = If(type = OleDbType.Integer, DbType.Int32, If(type = OleDbType.Date, DbType.DateTime, If(type = OleDbType.LongVarBinary, DbType.Binary, DbType.String)))
            Inner = New SqliteParameter(Nothing, typeSqlite, size, direction, precision, scale, sourceColumn, sourceVersion, sourceColumnNullMapping, value)
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly liste As SqliteParameterCollection

        Friend Sub New(liste As SqliteParameterCollection)
            Me.liste = liste
        End Sub

        ''' <summary>
        ''' Only an integer index is accepted, whereas OleDbParameterCollection also finds a
        ''' parameter by name. Count, Remove and the other collection members are absent.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As DbParameter
            Get
                Return liste(index)
            End Get
        End Property

        Public Sub Add(parameter As OleDbParameter)
            liste.Add(parameter.Inner)
        End Sub

        Public Function AddWithValue(name As String, value As Object) As DbParameter
            Return liste.AddWithValue(Nothing, value)
        End Function

        Public Sub Clear()
            liste.Clear()
        End Sub
    End Class

    ''' <summary>
    ''' Offers only HasRows, the integer indexer, Read and Close. Unlike OleDbDataReader, this is
    ''' not a DbDataReader, has no typed getters or column-name indexer, and does not implement
    ''' IDisposable, so it cannot go in a Using block.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly r As DbDataReader

        Friend Sub New(r As DbDataReader)
            Me.r = r
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return r(i)
            End Get
        End Property

        Public Function Read() As Boolean
            Return r.Read()
        End Function

        Public Sub Close()
            r.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' x LIKE pattern as Jet answers it: % any run, _ one character, [abc] [a-z] [!a] one of a list, any case.
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
            Dim motif = Convert.ToString(args(0), CultureInfo.InvariantCulture)
            Dim re As New Text.StringBuilder("^")
            Dim i = 0
            While i < motif.Length
                Dim c = motif(i)
                Dim fin = If(c = "["c, motif.IndexOf("]"c, i + 2), -1)
                If c = "%"c Then
                    re.Append(".*")
                ElseIf c = "_"c Then
                    re.Append(".")
                ElseIf fin > 0 Then
                    re.Append("[")
                    For j = i + 1 To fin - 1
                        Dim k = motif(j)
                        re.Append(If(k = "!"c AndAlso j = i + 1, "^", If(k = "-"c OrElse Char.IsLetterOrDigit(k), k.ToString(), "\" & k)))
                    Next
                    re.Append("]")
                    i = fin
                Else
                    re.Append(Regex.Escape(c.ToString()))
                End If
                i += 1
            End While
            Dim texte = Convert.ToString(args(1), CultureInfo.InvariantCulture)
            Return If(Regex.IsMatch(texte, re.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant), 1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetLen
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return CLng(Convert.ToString(args(0), CultureInfo.InvariantCulture).Length)
        End Function
    End Class

End Namespace
