' Stands in for the Jet OLE DB provider (System.Data.OleDb with Provider=Microsoft.Jet.OLEDB.4.0), which
' Mono does not have. The project database (.bda) is a SQLite file: every call is handed on to SQLite
' through Mono.Data.Sqlite, after turning the Jet syntax the program sends into SQLite syntax.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbException
        Inherits DbException

        Friend Sub New(ByVal ex As Exception)
            MyBase.New(ex.Message, ex)
        End Sub
    End Class

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim csb As New DbConnectionStringBuilder()
                csb.ConnectionString = _connectionString
                If Not csb.ContainsKey("Data Source") Then Return ""
                ' The path comes back with each backslash turned into a slash, unlike
                ' System.Data.OleDb, which returns the Data Source value as written in the
                ' connection string.
                Return CStr(csb("Data Source")).Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' Gives the SQLite library version, even on a closed connection, whereas
                ' OleDbConnection.ServerVersion gives the provider's version and throws
                ' InvalidOperationException when the connection is closed.
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("La conexión ya está abierta.")
            Dim csb As New SqliteConnectionStringBuilder()
            csb.DataSource = DataSource
            csb.FailIfMissing = True
            _sqlite = New SqliteConnection(csb.ConnectionString)
            Try
                _sqlite.Open()
            Catch ex As SqliteException
                _sqlite.Dispose()
                _sqlite = Nothing
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        ' The state is read from the SQLite connection each time, so there is nothing to refresh.
        Public Sub ResetState()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions cannot be had here: BeginTransaction always throws
            ' NotSupportedException, whereas OleDbConnection starts a transaction on the provider.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub

        ''' <summary>
        ''' DbType, Size and the other settings below are only stored; ValorSqlite binds by the
        ''' runtime type of Value. Unlike OleDbParameter, DbType does not follow the type of a Value
        ''' that is set.
        ''' </summary>
        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        ' The value as SQLite takes it: Nothing and DBNull as NULL.
        Friend Function ValorSqlite() As Object
            If Value Is Nothing OrElse IsDBNull(Value) Then Return DBNull.Value
            If TypeOf Value Is Boolean Then Return If(CBool(Value), 1, 0)
            ' SQLite would take a Decimal as text written in the current culture.
            If TypeOf Value Is Decimal Then Return CDbl(Value)
            ' A Single goes in as the Double of its shortest decimal form, the same Double a literal in
            ' the SQL text gives, so that a value read back from a single column compares equal.
            If TypeOf Value Is Single Then Return Double.Parse(CSng(Value).ToString("R", Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture)
            Return Value
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _lista As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _lista.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _lista.Add(CType(value, OleDbParameter))
            Return _lista.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                _lista.Add(p)
            Next
        End Sub

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _lista(index)
            End Get
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _lista.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _lista
            End Get
        End Property

        Public Overrides Sub Clear()
            _lista.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _lista.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _lista.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _lista.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _lista.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _lista(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _lista(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _lista(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _sqlite As SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        ''' <summary>
        ''' CommandTimeout is stored but never handed to the SQLite command, unlike OleDbCommand,
        ''' which passes it to the provider.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean = True
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Prepare does nothing, and each execution builds a new SQLite command from CommandText,
        ''' whereas OleDbCommand.Prepare prepares the command on the provider.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
            If _sqlite IsNot Nothing Then _sqlite.Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using c As SqliteCommand = PreparaSqlite()
                    Return c.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Using c As SqliteCommand = PreparaSqlite()
                    Return c.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                ' The SQLite command is kept until the next execution, while its reader is read.
                If _sqlite IsNot Nothing Then _sqlite.Dispose()
                _sqlite = PreparaSqlite()
                Return _sqlite.ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        ' Builds the SQLite command for the current text and parameters: each ? takes the parameter of
        ' the same position, as OLE DB binds them.
        Private Function PreparaSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("La conexión no está abierta.")
            End If
            Dim numParametros As Integer
            Dim sql As String = JetSql.ASqlite(CommandText, numParametros)
            If numParametros > _parameters.Count Then
                Throw New OleDbException(New ArgumentException("No se han dado valores para uno o más parámetros requeridos."))
            End If
            Dim c As New SqliteCommand(sql, _connection.Sqlite)
            For i As Integer = 0 To numParametros - 1
                c.Parameters.Add(New SqliteParameter("@p" & (i + 1), _parameters(i).ValorSqlite()))
            Next
            Return c
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _sqlite IsNot Nothing Then
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

    ' Turns the Jet SQL the program sends into SQLite SQL.
    Friend NotInheritable Class JetSql

        Private Shared ReadOnly TiposJet As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"long", "INT"}, {"single", "REAL"}}

        Public Shared Function ASqlite(ByVal sql As String, ByRef numParametros As Integer) As String
            Dim sb As New StringBuilder(sql.Length + 16)
            Dim esDDL As Boolean = Regex.IsMatch(sql, "^\s*(create|alter)\s+table\b", RegexOptions.IgnoreCase)
            numParametros = 0
            Dim i As Integer = 0
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Select Case c
                    ' Quoted text and bracketed names are copied unchanged, so an & or ? inside
                    ' them is not translated. An unclosed quote or bracket copies the rest of the
                    ' text.
                    Case "'"c, """"c, "`"c, "["c
                        Dim cierre As Char = If(c = "["c, "]"c, c)
                        Dim fin As Integer = sql.IndexOf(cierre, i + 1)
                        If fin < 0 Then fin = sql.Length - 1
                        sb.Append(sql, i, fin - i + 1)
                        i = fin + 1
                    Case "&"c
                        ' Jet joins text with &, SQLite with ||.
                        sb.Append("||")
                        i += 1
                    Case "?"c
                        numParametros += 1
                        sb.Append("@p").Append(numParametros)
                        i += 1
                    Case Else
                        If Char.IsLetter(c) OrElse c = "_"c Then
                            Dim fin As Integer = i
                            Do While fin < sql.Length AndAlso (Char.IsLetterOrDigit(sql(fin)) OrElse sql(fin) = "_"c)
                                fin += 1
                            Loop
                            Dim palabra As String = sql.Substring(i, fin - i)
                            Dim tipo As String = Nothing
                            If esDDL AndAlso TiposJet.TryGetValue(palabra, tipo) Then
                                sb.Append(tipo)
                            ElseIf esDDL AndAlso palabra.Equals("default", StringComparison.OrdinalIgnoreCase) Then
                                sb.Append(palabra).Append(" "c)
                                Do While fin < sql.Length AndAlso (sql(fin) = " "c OrElse sql(fin) = "="c)
                                    fin += 1
                                Loop
                            Else
                                sb.Append(palabra)
                            End If
                            i = fin
                        Else
                            sb.Append(c)
                            i += 1
                        End If
                End Select
            Loop
            Return NombraExpresiones(sb.ToString())
        End Function

        ' Jet names each unnamed calculated column of a SELECT list Expr1000, Expr1001…; SQLite would name
        ' it after its text (Count(CodElemento)), so such columns get Jet's names as aliases.
        Private Shared Function NombraExpresiones(ByVal sql As String) As String
            Dim m As Match = Regex.Match(sql, "^\s*select\s+(distinct\s+)?", RegexOptions.IgnoreCase)
            If Not m.Success Then Return sql
            Dim sb As New StringBuilder(sql.Substring(0, m.Length))
            Dim nivel As Integer = 0, inicio As Integer = m.Length, numExpr As Integer = 1000
            For i As Integer = m.Length To sql.Length
                Dim fin As Boolean = i = sql.Length OrElse (nivel = 0 AndAlso Regex.IsMatch(sql.Substring(i), "^\s+from\b", RegexOptions.IgnoreCase))
                If fin OrElse (nivel = 0 AndAlso sql(i) = ","c) Then
                    Dim item As String = sql.Substring(inicio, i - inicio)
                    sb.Append(item)
                    ' Only items holding a parenthesis get an ExprNNNN alias, so a calculated
                    ' column without one, such as a+b, keeps the name SQLite gives it, whereas Jet
                    ' names every unnamed calculated column. Example: in "SELECT Count(x), Max(y)
                    ' m FROM t", Count(x) becomes Count(x) AS Expr1000. Max(y) m is left as it is,
                    ' because a word after the closing parenthesis counts as its alias.
                    If item.Contains("(") AndAlso Not Regex.IsMatch(item, "(\)|\sas)\s*\[?\w+\]?\s*$", RegexOptions.IgnoreCase) Then
                        sb.Append(" AS Expr").Append(numExpr)
                        numExpr += 1
                    End If
                    If fin Then
                        sb.Append(sql.Substring(i))
                        Exit For
                    End If
                    sb.Append(","c)
                    inicio = i + 1
                ElseIf sql(i) = "("c Then
                    nivel += 1
                ElseIf sql(i) = ")"c Then
                    nivel -= 1
                End If
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
