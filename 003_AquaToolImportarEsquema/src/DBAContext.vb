''' <summary>
''' Tablas de un escenario de un modelo (.bda). Cada tabla se lee la primera vez que se pide, con el
''' CodEscenario que haya en ese momento, y se devuelve siempre la misma instancia.
''' </summary>
Public Class DBAContext

    Private Conexion As String
    ''' <summary>
    ''' The scenario code is bound as the only parameter of the per-scenario queries in DameTabla,
    ''' MaxAlarmas and MaxCurvasModulacion.
    ''' </summary>
    Private mCodEscenario As Integer
    Private mEscenarios As DataTable
    ''' <summary>
    ''' This cache is keyed by table name. DameTabla also places that name directly into the SQL
    ''' text, and here every caller passes a fixed literal.
    ''' </summary>
    Private Tablas As New Dictionary(Of String, DataTable)
    ''' <summary>
    ''' The value -1 means not read yet. DameMaximo gives 0 for an empty table, so that 0 is cached
    ''' and the query is not run again.
    ''' </summary>
    Private mMaxCodElemento, mMaxAlarmas, mMaxCurvasModulacion As Integer

    Public Sub New(ByVal BaseDatos As String, ByVal CodEscenario As Integer)
        ' The connection string names the Jet 4.0 OLE DB provider and the .bda path. Each read and
        ' each insert opens its own connection from it, and the Using block closes it, so no
        ' connection stays open between calls.
        Conexion = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & BaseDatos
        mCodEscenario = CodEscenario
        mMaxCodElemento = -1
        mMaxAlarmas = -1
        mMaxCurvasModulacion = -1
    End Sub

    ''' <summary>
    ''' Changing the scenario also leaves any maximum already computed unchanged. MaxAlarmas and
    ''' MaxCurvasModulacion keep the value from the earlier scenario.
    ''' </summary>
    Public Property CodEscenario() As Integer
        Get
            Return mCodEscenario
        End Get
        Set(ByVal value As Integer)
            mCodEscenario = value
        End Set
    End Property

    ' Los máximos se calculan una sola vez: ActualizaGrafo vuelve a leer MaxCodElemento después de
    ' haber insertado los elementos importados.
    Public ReadOnly Property MaxCodElemento() As Integer
        Get
            ' This query has no scenario filter, so the maximum covers TAuxEscElem rows of every
            ' scenario in the file. A code above it is unused by any scenario. For example, if
            ' scenario 1 reaches 40 and scenario 2 reaches 55, the result is 55.
            If mMaxCodElemento < 0 Then mMaxCodElemento = DameMaximo("SELECT MAX(CodElemento) FROM TAuxEscElem", Nothing)
            Return mMaxCodElemento
        End Get
    End Property

    Public ReadOnly Property MaxAlarmas() As Integer
        Get
            ' The scenario is taken as it is on the first read. For example, if the scenario holds
            ' alarms 3 and 7, the result is 7 and it stays cached.
            If mMaxAlarmas < 0 Then mMaxAlarmas = DameMaximo("SELECT MAX(CodElemento) FROM IndicAlarma WHERE CodEscenario=?", mCodEscenario)
            Return mMaxAlarmas
        End Get
    End Property

    Public ReadOnly Property MaxCurvasModulacion() As Integer
        Get
            If mMaxCurvasModulacion < 0 Then mMaxCurvasModulacion = DameMaximo("SELECT MAX(id) FROM MC_curvasModulacion WHERE CodEscenario=?", mCodEscenario)
            Return mMaxCurvasModulacion
        End Get
    End Property

    Public ReadOnly Property Escenarios() As DataTable
        Get
            ' Escenarios is unfiltered as well: it lists every scenario in the file. Passing
            ' Nothing means no parameter is added to the query.
            If mEscenarios Is Nothing Then mEscenarios = LeerTabla("SELECT * FROM Escenario", Nothing)
            Return mEscenarios
        End Get
    End Property

    Public ReadOnly Property Elementos() As DataTable
        Get
            ' Elementos holds only the current scenario's rows, while MaxCodElemento looks across
            ' all scenarios.
            Return DameTabla("TAuxEscElem")
        End Get
    End Property

    Public ReadOnly Property AcuifAEPozos() As DataTable
        Get
            Return DameTabla("AcuifAEPozos")
        End Get
    End Property

    Public ReadOnly Property AcuifAutovalores() As DataTable
        Get
            Return DameTabla("AcuifAutovalores")
        End Get
    End Property

    Public ReadOnly Property Acuiferos() As DataTable
        Get
            Return DameTabla("Acuiferos")
        End Get
    End Property

    Public ReadOnly Property AcuifEstadoInicial() As DataTable
        Get
            Return DameTabla("AcuifEstadoInicial")
        End Get
    End Property

    Public ReadOnly Property AcuifMatrizdePaso() As DataTable
        Get
            Return DameTabla("AcuifMatrizdePaso")
        End Get
    End Property

    Public ReadOnly Property Aportacion() As DataTable
        Get
            Return DameTabla("Aportacion")
        End Get
    End Property

    Public ReadOnly Property BombeosAdic() As DataTable
        Get
            Return DameTabla("BombeosAdic")
        End Get
    End Property

    Public ReadOnly Property CentralHidro() As DataTable
        Get
            Return DameTabla("CentralHidro")
        End Get
    End Property

    Public ReadOnly Property Conducciones() As DataTable
        Get
            Return DameTabla("Conducciones")
        End Get
    End Property

    Public ReadOnly Property DemandaCons() As DataTable
        Get
            Return DameTabla("DemandaCons")
        End Get
    End Property

    Public ReadOnly Property ElemRetorno() As DataTable
        Get
            Return DameTabla("ElemRetorno")
        End Get
    End Property

    Public ReadOnly Property Embalses() As DataTable
        Get
            Return DameTabla("Embalses")
        End Get
    End Property

    Public ReadOnly Property IndicAlarma() As DataTable
        Get
            Return DameTabla("IndicAlarma")
        End Get
    End Property

    Public ReadOnly Property MC_CondInicial() As DataTable
        Get
            Return DameTabla("MC_CondInicial")
        End Get
    End Property

    Public ReadOnly Property MC_ctmt1Orden() As DataTable
        Get
            Return DameTabla("MC_ctmt1Orden")
        End Get
    End Property

    Public ReadOnly Property MC_curvasModulacion() As DataTable
        Get
            Return DameTabla("MC_curvasModulacion")
        End Get
    End Property

    Public ReadOnly Property MC_Depuracion() As DataTable
        Get
            Return DameTabla("MC_Depuracion")
        End Get
    End Property

    Public ReadOnly Property MC_DGConducciones() As DataTable
        Get
            Return DameTabla("MC_DGConducciones")
        End Get
    End Property

    Public ReadOnly Property MC_DGEmbalses() As DataTable
        Get
            Return DameTabla("MC_DGEmbalses")
        End Get
    End Property

    Public ReadOnly Property MC_OxigenoDisuelto() As DataTable
        Get
            Return DameTabla("MC_OxigenoDisuelto")
        End Get
    End Property

    Public ReadOnly Property MC_TAuxArchivos() As DataTable
        Get
            Return DameTabla("MC_TAuxArchivos")
        End Get
    End Property

    Public ReadOnly Property MC_TAuxCargaContDifusa() As DataTable
        Get
            Return DameTabla("MC_TAuxCargaContDifusa")
        End Get
    End Property

    Public ReadOnly Property MC_TAuxUmbralAlarma() As DataTable
        Get
            Return DameTabla("MC_TAuxUmbralAlarma")
        End Get
    End Property

    Public ReadOnly Property MC_Temperatura() As DataTable
        Get
            Return DameTabla("MC_Temperatura")
        End Get
    End Property

    Public ReadOnly Property RecargaArtif() As DataTable
        Get
            Return DameTabla("RecargaArtif")
        End Get
    End Property

    Public ReadOnly Property RK_Estadisticas() As DataTable
        Get
            Return DameTabla("RK_Estadisticas")
        End Get
    End Property

    Public ReadOnly Property TAuxAccElem() As DataTable
        Get
            Return DameTabla("TAuxAccElem")
        End Get
    End Property

    Public ReadOnly Property TAuxArchivos() As DataTable
        Get
            Return DameTabla("TAuxArchivos")
        End Get
    End Property

    Public ReadOnly Property TAuxGeomEmb() As DataTable
        Get
            Return DameTabla("TAuxGeomEmb")
        End Get
    End Property

    Public ReadOnly Property TAuxIAEmbalses() As DataTable
        Get
            Return DameTabla("TAuxIAEmbalses")
        End Get
    End Property

    Public ReadOnly Property TAuxIAVolCoef() As DataTable
        Get
            Return DameTabla("TAuxIAVolCoef")
        End Get
    End Property

    Public ReadOnly Property TAuxInfoAnex() As DataTable
        Get
            Return DameTabla("TAuxInfoAnex")
        End Get
    End Property

    Public ReadOnly Property TAuxMensualHistor() As DataTable
        Get
            Return DameTabla("TAuxMensualHistor")
        End Get
    End Property

    Public ReadOnly Property TAuxMensualMedio() As DataTable
        Get
            Return DameTabla("TAuxMensualMedio")
        End Get
    End Property

    Public ReadOnly Property TAuxParCont() As DataTable
        Get
            Return DameTabla("TAuxParCont")
        End Get
    End Property

    Public ReadOnly Property TomaDemanda() As DataTable
        Get
            Return DameTabla("TomaDemanda")
        End Get
    End Property

    Private Function DameTabla(ByVal Tabla As String) As DataTable
        If Not Tablas.ContainsKey(Tabla) Then
            ' OLE DB binds the ? placeholder by position, not by the @p0 name given in LeerTabla.
            ' So the one value passed here fills the single placeholder.
            Tablas(Tabla) = LeerTabla("SELECT * FROM " & Tabla & " WHERE CodEscenario=?", mCodEscenario)
            ' TableName becomes the INSERT target in UpdateDataTable. A cached table can therefore
            ' be written back just by passing the DataTable.
            Tablas(Tabla).TableName = Tabla
        End If
        Return Tablas(Tabla)
    End Function

    Private Function LeerTabla(ByVal sSql As String, ByVal Valor As Object) As DataTable
        Dim DT As New DataTable
        Using MiConexion As New OleDb.OleDbConnection(Conexion)
            Dim da As New OleDb.OleDbDataAdapter(sSql, MiConexion)
            ' With no value, the SQL must have no placeholder, as in Escenarios.
            If Valor IsNot Nothing Then da.SelectCommand.Parameters.AddWithValue("@p0", Valor)
            ' El esquema dice qué columnas numera la base de datos. Las claves no se comprueban en
            ' memoria: las filas importadas traen sus propios id autonuméricos.
            da.MissingSchemaAction = MissingSchemaAction.AddWithKey
            MiConexion.Open()
            ' With AddWithKey, Fill also copies the primary key and the AutoIncrement flags from
            ' the schema. UpdateDataTable relies on those flags to leave autonumber columns out of
            ' the INSERT.
            da.Fill(DT)
        End Using
        ' Clearing the constraints removes the primary key that AddWithKey added. The
        ' AutoIncrement flag on each column is kept, so the columns still show which values the
        ' database assigns.
        DT.Constraints.Clear()
        Return DT
    End Function

    Private Function DameMaximo(ByVal sSql As String, ByVal Valor As Object) As Integer
        Dim DT As DataTable = LeerTabla(sSql, Valor)
        ' MAX sobre una tabla vacía devuelve NULL.
        If IsDBNull(DT.Rows(0).Item(0)) Then Return 0
        ' The query returns a single row with a single column. CInt converts whatever numeric type
        ' the provider gives back.
        Return CInt(DT.Rows(0).Item(0))
    End Function

    ''' <summary>
    ''' Inserta en la base de datos las filas añadidas a la tabla; las columnas autonuméricas las
    ''' numera la base de datos.
    ''' </summary>
    Public Sub UpdateDataTable(ByVal dt As DataTable)
        ' Columns are filtered by the schema's AutoIncrement flag. For example, columns id
        ' (autonumber), CodEscenario and Valor give INSERT INTO T ([CodEscenario],[Valor]) VALUES
        ' (?,?). The brackets allow column names that contain spaces or reserved words.
        Dim Columnas As List(Of DataColumn) = dt.Columns.Cast(Of DataColumn).Where(Function(c) Not c.AutoIncrement).ToList
        Dim sSql As String = "INSERT INTO " & dt.TableName & " ([" & String.Join("],[", Columnas.Select(Function(c) c.ColumnName)) & _
            "]) VALUES (" & String.Join(",", Columnas.Select(Function(c) "?")) & ")"

        Using MiConexion As New OleDb.OleDbConnection(Conexion)
            MiConexion.Open()
            ' Only rows in the Added state are sent. Modified or deleted rows produce no statement
            ' here, and AcceptChanges below still clears their state.
            For Each dr As DataRow In dt.Select("", "", DataViewRowState.Added)
                ' A new command is built for each row. Parameters are added in the same order as
                ' the column list, because the ? placeholders are bound by position and the names
                ' are ignored.
                Dim com As New OleDb.OleDbCommand(sSql, MiConexion)
                For Each c As DataColumn In Columnas
                    com.Parameters.AddWithValue("@" & c.ColumnName, dr(c))
                Next
                ' Each row runs as its own statement, with no transaction. If one row fails, the
                ' rows before it stay in the database, and the exception skips AcceptChanges, so
                ' every added row remains in the Added state.
                com.ExecuteNonQuery()
            Next
        End Using
        ' Inserted rows become Unchanged, so a second call does not insert them again. The
        ' autonumber values the database assigned are not read back into these rows.
        dt.AcceptChanges()
    End Sub

End Class
