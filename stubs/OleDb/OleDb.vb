' Stands in for the Jet OLE DB provider (System.Data.OleDb with Provider=Microsoft.Jet.OLEDB.4.0), which
' Mono does not have. The project database (.bda) is a SQLite file: every call is handed on to SQLite
' through Mono.Data.Sqlite, after turning the Jet syntax the program sends into SQLite syntax.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Enum OleDbType
        BigInt = 20
        Binary = 128
        [Boolean] = 11
        Currency = 6
        [Date] = 7
        [Decimal] = 14
        [Double] = 5
        Guid = 72
        [Integer] = 3
        LongVarBinary = 205
        LongVarWChar = 203
        Numeric = 131
        [Single] = 4
        SmallInt = 2
        UnsignedTinyInt = 17
        VarBinary = 204
        VarWChar = 202
        WChar = 130
    End Enum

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
                Dim ruta As String = CStr(csb("Data Source"))
                If ruta.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    ruta = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory) & "\" & ruta.Substring(15)
                End If
                Return ruta.Replace("\", "/")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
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
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            Dim anterior As ConnectionState = State
            _sqlite.Dispose()
            _sqlite = Nothing
            If anterior <> ConnectionState.Closed Then OnStateChange(New StateChangeEventArgs(anterior, ConnectionState.Closed))
        End Sub

        ' The state is read from the SQLite connection each time, so there is nothing to refresh.
        Public Sub ResetState()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("La conexión no está abierta.")
            Try
                Return New OleDbTransaction(Me, _sqlite.BeginTransaction())
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Public Shadows ReadOnly Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Try
                Sqlite.Commit()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Overrides Sub Rollback()
            Try
                Sqlite.Rollback()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _tipoFijado As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
                _tipoFijado = True
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Select Case _oleDbType
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Date : Return DbType.DateTime
                    Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Guid : Return DbType.Guid
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Date, DbType.DateTime : OleDbType = OleDbType.Date
                    Case DbType.Decimal : OleDbType = OleDbType.Decimal
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Guid : OleDbType = OleDbType.Guid
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Byte : OleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Binary : OleDbType = OleDbType.VarBinary
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _oleDbType = OleDbType.VarWChar
            _tipoFijado = False
        End Sub

        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object
        Public Overrides Property Precision() As Byte
        Public Overrides Property Scale() As Byte

        ' The value as SQLite takes it: Nothing and DBNull as NULL, and converted to the declared type
        ' when the caller set one.
        Friend Function ValorSqlite() As Object
            If Value Is Nothing OrElse IsDBNull(Value) Then Return DBNull.Value
            Dim v As Object = Value
            If _tipoFijado AndAlso Not TypeOf v Is Byte() Then
                Select Case DbType
                    Case DbType.String, DbType.Guid, DbType.Binary
                    Case DbType.Boolean : v = Convert.ToBoolean(v)
                    Case Else : v = Convert.ChangeType(v, SqliteTipo(DbType), Globalization.CultureInfo.CurrentCulture)
                End Select
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            ' SQLite would take a Decimal as text written in the current culture.
            If TypeOf v Is Decimal Then Return CDbl(v)
            ' A Single goes in as the Double of its shortest decimal form, the same Double a literal in
            ' the SQL text gives, so that a value read back from a single column compares equal.
            If TypeOf v Is Single Then Return Double.Parse(CSng(v).ToString("R", Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture)
            Return v
        End Function

        Private Shared Function SqliteTipo(ByVal tipo As DbType) As Type
            Select Case tipo
                Case DbType.Int64 : Return GetType(Long)
                Case DbType.Int32 : Return GetType(Integer)
                Case DbType.Int16 : Return GetType(Short)
                Case DbType.Byte : Return GetType(Byte)
                Case DbType.Single : Return GetType(Single)
                Case DbType.Double : Return GetType(Double)
                Case DbType.Decimal, DbType.Currency : Return GetType(Decimal)
                Case DbType.DateTime : Return GetType(DateTime)
                Case Else : Return GetType(String)
            End Select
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

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _lista(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _lista(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Return _lista(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _lista(IndexOf(parameterName)) = value
            End Set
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
        Private _transaction As OleDbTransaction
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

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText() As String = ""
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

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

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
            c.CommandTimeout = CommandTimeout
            If _transaction IsNot Nothing Then c.Transaction = _transaction.Sqlite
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

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' Turns the Jet SQL the program sends into SQLite SQL.
    Friend NotInheritable Class JetSql

        Private Shared ReadOnly TiposJet As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"long", "INT"}, {"integer", "INT"}, {"single", "REAL"}}

        Public Shared Function ASqlite(ByVal sql As String, ByRef numParametros As Integer) As String
            Dim sb As New StringBuilder(sql.Length + 16)
            Dim esDDL As Boolean = Regex.IsMatch(sql, "^\s*(create|alter)\s+table\b", RegexOptions.IgnoreCase)
            numParametros = 0
            Dim i As Integer = 0
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Select Case c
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
                            ' INTEGER PRIMARY KEY stays: it is SQLite's auto-numbered key.
                            If esDDL AndAlso TiposJet.TryGetValue(palabra, tipo) AndAlso
                                Not Regex.IsMatch(sql.Substring(fin), "^\s+primary\s+key\b", RegexOptions.IgnoreCase) Then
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
