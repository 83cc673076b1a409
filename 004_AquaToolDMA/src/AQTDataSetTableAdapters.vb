Namespace AQTDataSetTableAdapters

    ''' <summary>
    ''' Lo común a todos los TableAdapters: la conexión, Fill/GetData de la consulta principal, Update
    ''' de las filas cambiadas por su clave y la copia de las filas de un escenario en otro. Cada
    ''' adaptador da su tabla, las columnas que escribe (en el orden de su Insert) y sus consultas.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class AdaptadorTabla(Of T As {DataTable, New})
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Table name and comma-separated column lists from the derived adapter. They are pasted
        ''' into the SQL text as they stand, while row values travel as positional "?" parameters
        ''' built by Comando.
        ''' </summary>
        Private ReadOnly mTabla As String
        Private ReadOnly mColumnas As String
        ''' <summary>
        ''' Nothing when the table has no autonumber column. Lista then returns mColumnas alone.
        ''' </summary>
        Private ReadOnly mAuto As String
        ''' <summary>
        ''' Nothing means ClavesDe takes the keys from the DataTable's primary key plus
        ''' CodEscenario.
        ''' </summary>
        Private ReadOnly mClaves As String
        Private ReadOnly mElemento As String
        Private ReadOnly mContaminante As String
        ''' <summary>
        ''' Only its ConnectionString is read. Abrir opens a separate connection for each operation
        ''' and closes it when that operation ends.
        ''' </summary>
        Private mConnection As OleDb.OleDbConnection

        ''' <param name="Columnas">Columnas que se escriben, en el orden de Insert.</param>
        ''' <param name="Auto">Columna autonumérica: se lee pero no se escribe ni se copia.</param>
        ''' <param name="Claves">Claves de Update; por defecto la clave primaria de la tabla más CodEscenario.</param>
        ''' <param name="Elemento">Columna del código del elemento, la que filtra BorrarElemento.</param>
        ''' <param name="Contaminante">Columna del código del contaminante, la que filtra BorrarContaminante.</param>
        Protected Sub New(ByVal Tabla As String, ByVal Columnas As String, Optional ByVal Auto As String = Nothing, Optional ByVal Claves As String = Nothing, _
                          Optional ByVal Elemento As String = "CodElemento", Optional ByVal Contaminante As String = "TipoContam")
            mTabla = Tabla
            mColumnas = Columnas
            mAuto = Auto
            mClaves = Claves
            mElemento = Elemento
            mContaminante = Contaminante
            ' True by default, so Fill replaces the table's rows rather than appending to them.
            ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' The getter creates an empty connection on first access so that Abrir can always read a
        ''' ConnectionString. Callers are expected to assign a configured connection.
        ''' </summary>
        Public Property Connection() As OleDb.OleDbConnection
            Get
                If mConnection Is Nothing Then mConnection = New OleDb.OleDbConnection
                Return mConnection
            End Get
            Set(ByVal value As OleDb.OleDbConnection)
                mConnection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean

        ''' <summary>
        ''' The autonumber column goes first so that reads include it while writes skip it. For
        ''' example, Auto "Id" and Columnas "A, B" give "Id, A, B".
        ''' </summary>
        Protected ReadOnly Property Lista() As String
            Get
                If mAuto Is Nothing Then Return mColumnas
                Return mAuto & ", " & mColumnas
            End Get
        End Property

        ''' <summary>
        ''' Overridable so that a derived adapter can add its own WHERE or ORDER BY. The default
        ''' reads every row of the table.
        ''' </summary>
        Protected Overridable ReadOnly Property Consulta() As String
            Get
                Return "SELECT " & Lista & " FROM " & mTabla
            End Get
        End Property

        Public Overridable Function Fill(ByVal dataTable As T) As Integer
            Return Llenar(dataTable, Consulta)
        End Function

        Public Overridable Function GetData() As T
            Return Datos(Consulta)
        End Function

        ''' <summary>
        ''' Rows are copied to an array first because the array overload calls AcceptChanges on each
        ''' row. That call removes Deleted rows from the collection, which would change it while it
        ''' is being enumerated.
        ''' </summary>
        Public Function Update(ByVal dataTable As T) As Integer
            Dim filas(dataTable.Rows.Count - 1) As DataRow
            dataTable.Rows.CopyTo(filas, 0)
            Return Update(filas)
        End Function

        Public Function Update(ByVal dataRow As DataRow) As Integer
            Return Update(New DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Each Added, Modified or Deleted row gets its own statement, all on one open connection,
        ''' and the affected counts are summed. There is no transaction, so rows written before an
        ''' exception are already accepted and are not sent again.
        ''' </summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Dim columnas() As String = Partir(mColumnas)
            Dim n As Integer = 0
            Using con As OleDb.OleDbConnection = Abrir()
                For Each fila As DataRow In dataRows
                    ' Keys come from mClaves when the adapter gives them, otherwise from the row's
                    ' own table.
                    Dim claves() As String = ClavesDe(fila.Table)
                    Dim sql As String
                    Dim valores As New List(Of Object)
                    Select Case fila.RowState
                        Case DataRowState.Added
                            sql = SqlInsert()
                            valores.AddRange(columnas.Select(Function(c) fila(c)))
                        Case DataRowState.Modified
                            ' For example, columns "A, B" and keys "Id, CodEscenario" give UPDATE
                            ' T SET A = ?, B = ? WHERE Id = ? AND CodEscenario = ?. The values
                            ' below are added in that same order because OleDb binds parameters by
                            ' position.
                            sql = "UPDATE " & mTabla & " SET " & String.Join(" = ?, ", columnas) & " = ? WHERE " & String.Join(" = ? AND ", claves) & " = ?"
                            valores.AddRange(columnas.Select(Function(c) fila(c)))
                            ' The Original version locates the stored row even when a key value
                            ' has been edited.
                            valores.AddRange(claves.Select(Function(c) fila(c, DataRowVersion.Original)))
                        Case DataRowState.Deleted
                            sql = "DELETE FROM " & mTabla & " WHERE " & String.Join(" = ? AND ", claves) & " = ?"
                            ' A Deleted row only keeps its Original version, so the current
                            ' version cannot be read here.
                            valores.AddRange(claves.Select(Function(c) fila(c, DataRowVersion.Original)))
                        Case Else
                            Continue For
                    End Select
                    ' Each row is accepted right after its own statement runs, even if that
                    ' statement affected no rows.
                    n += Comando(con, sql, valores.ToArray).ExecuteNonQuery()
                    fila.AcceptChanges()
                Next
            End Using
            Return n
        End Function

        ''' <summary>
        ''' Copia las filas del escenario origen en el escenario nuevo; la columna autonumérica la da
        ''' la base de datos.
        ''' </summary>
        Public Overridable Function CopiarDesdeEscenario(ByVal nuevo As Integer, ByVal origen As Integer) As Integer
            ' CodEscenario in the SELECT list becomes "?", so nuevo fills the copied rows'
            ' scenario and origen fills the WHERE. For example, "CodEscenario, CodElemento, Valor"
            ' gives SELECT ?, CodElemento, Valor FROM T WHERE CodEscenario = ?.
            Dim origenes = Partir(mColumnas).Select(Function(c) If(String.Equals(c, "CodEscenario", StringComparison.OrdinalIgnoreCase), "?", c))
            Return Ejecutar("INSERT INTO " & mTabla & " (" & mColumnas & ") SELECT " & String.Join(", ", origenes) & _
                            " FROM " & mTabla & " WHERE CodEscenario = ?", nuevo, origen)
        End Function

        Public Function BorrarEscenario(ByVal CodEscenario As Integer) As Integer
            Return Ejecutar("DELETE FROM " & mTabla & " WHERE CodEscenario = ?", CodEscenario)
        End Function

        Public Function BorrarElemento(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As Integer
            ' Parameters follow the order of the "?" marks: first the scenario, then the code
            ' compared against the column named by mElemento.
            Return Ejecutar("DELETE FROM " & mTabla & " WHERE CodEscenario = ? AND " & mElemento & " = ?", CodEscenario, CodElemento)
        End Function

        Public Function BorrarContaminante(ByVal CodEscenario As Integer, ByVal IdCont As Integer) As Integer
            Return Ejecutar("DELETE FROM " & mTabla & " WHERE CodEscenario = ? AND " & mContaminante & " = ?", CodEscenario, IdCont)
        End Function

        ''' <summary>
        ''' Values must be in the same order as mColumnas, one for each "?" in SqlInsert.
        ''' </summary>
        Protected Function Insertar(ByVal ParamArray valores() As Object) As Integer
            Return Ejecutar(SqlInsert(), valores)
        End Function

        ''' <summary>Consulta de las columnas del adaptador con el filtro y orden dados.</summary>
        Protected Function Seleccion(ByVal filtro As String, ByVal ParamArray valores() As Object) As T
            ' filtro goes right after the table name, so it may carry WHERE and ORDER BY clauses;
            ' its "?" marks take valores in order.
            Return Datos("SELECT " & Lista & " FROM " & mTabla & " " & filtro, valores)
        End Function

        ''' <summary>
        ''' Lista de elección: las filas del filtro (cuyo único parámetro es el escenario) y la fila constante de
        ''' "ninguno" del escenario, con los valores dados, para los campos que guardan -1 cuando no hay elección.
        ''' </summary>
        Protected Function ConNinguno(ByVal filtro As String, ByVal ninguno As String, ByVal orden As String, ByVal CodEscenario As Integer, _
                                      ByVal ParamArray valores() As Object) As T
            ' Parameter order: CodEscenario for the single "?" in filtro, then valores for the "?"
            ' marks inside the ninguno select list, then CodEscenario again for the Escenario row.
            ' ninguno must list as many columns as Lista for UNION ALL to work.
            Dim todos As New List(Of Object) From {CodEscenario}
            todos.AddRange(valores)
            todos.Add(CodEscenario)
            Return Datos("SELECT " & Lista & " FROM " & mTabla & " WHERE " & filtro & " UNION ALL SELECT " & ninguno & _
                         " FROM Escenario WHERE CodEscenario = ? ORDER BY " & orden, todos.ToArray)
        End Function

        Protected Function Datos(ByVal sql As String, ByVal ParamArray valores() As Object) As T
            ' A fresh table per call, so clearing inside Llenar finds nothing to remove.
            Dim tabla As New T
            Llenar(tabla, sql, valores)
            Return tabla
        End Function

        Protected Function Llenar(ByVal tabla As T, ByVal sql As String, ByVal ParamArray valores() As Object) As Integer
            If ClearBeforeFill Then tabla.Clear()
            Using con As OleDb.OleDbConnection = Abrir()
                Dim adaptador As New OleDb.OleDbDataAdapter
                adaptador.SelectCommand = Comando(con, sql, valores)
                ' Returns the number of rows the adapter added or refreshed. The Using block
                ' closes the connection once the fill is done.
                Return adaptador.Fill(tabla)
            End Using
        End Function

        Protected Function Ejecutar(ByVal sql As String, ByVal ParamArray valores() As Object) As Integer
            Using con As OleDb.OleDbConnection = Abrir()
                Return Comando(con, sql, valores).ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Valor de una consulta escalar; Nothing si no hay fila o es nulo.</summary>
        Protected Function Escalar(ByVal sql As String, ByVal ParamArray valores() As Object) As Object
            Using con As OleDb.OleDbConnection = Abrir()
                Dim valor As Object = Comando(con, sql, valores).ExecuteScalar()
                If TypeOf valor Is DBNull Then Return Nothing
                Return valor
            End Using
        End Function

        Protected Shared Function Entero(ByVal valor As Object) As Integer?
            If valor Is Nothing Then Return Nothing
            ' CInt throws when the value is not numeric.
            Return CInt(valor)
        End Function

        Private Function SqlInsert() As String
            ' One "?" per written column; for example, "A, B" gives VALUES (?, ?).
            Return "INSERT INTO " & mTabla & " (" & mColumnas & ") VALUES (" & String.Join(", ", Partir(mColumnas).Select(Function(c) "?")) & ")"
        End Function

        Private Function ClavesDe(ByVal tabla As DataTable) As String()
            If mClaves IsNot Nothing Then Return Partir(mClaves)
            Dim claves As List(Of String) = tabla.PrimaryKey.Select(Function(c) c.ColumnName).ToList
            ' For example, a primary key of {CodElemento} on a table that has CodEscenario gives
            ' the keys CodElemento, CodEscenario.
            If tabla.Columns.Contains("CodEscenario") AndAlso Not claves.Contains("CodEscenario") Then claves.Add("CodEscenario")
            Return claves.ToArray
        End Function

        Private Function Abrir() As OleDb.OleDbConnection
            ' The Connection object itself is never opened; each caller disposes the copy through
            ' Using.
            Dim con As New OleDb.OleDbConnection(Connection.ConnectionString)
            con.Open()
            Return con
        End Function

        Private Shared Function Comando(ByVal con As OleDb.OleDbConnection, ByVal sql As String, ByVal valores() As Object) As OleDb.OleDbCommand
            Dim cmd As New OleDb.OleDbCommand(sql)
            cmd.Connection = con
            For Each valor As Object In valores
                ' Nothing is sent as DBNull.Value so that it becomes SQL NULL. The names are all
                ' "?" because only the order counts.
                cmd.Parameters.AddWithValue("?", If(valor, DBNull.Value))
            Next
            Return cmd
        End Function

        Private Shared Function Partir(ByVal columnas As String) As String()
            ' Trimming turns "A, B" into {"A", "B"}, which match DataRow column names.
            Return columnas.Split(","c).Select(Function(c) c.Trim).ToArray
        End Function

    End Class

End Namespace
