Namespace AQTDataSetTableAdapters

    Public Class EscenarioTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.EscenarioDataTable)

        Public Sub New()
            ' CodEscenario is given as the key column apart from the list, so Insert below takes
            ' no scenario code, and the new row's code is not chosen through this adapter.
            MyBase.New("Escenario", "NomModelo, NomEscenario, TipoModelo, CodNudoFinal, ArchTopo, PathEscenario, ArchAport, ArchResul, Agnio1, NumAgnios, " & _
                       "SimulaGescal, DatosAportacionesGesCal, DatosAportacionesSimGes, SimulaSimRisk, SimulaOptiges, DatosAportacionesOptiGes, " & _
                       "OTKByPass, OTKConducciones, OTKDemandas, OTTamOpti, OTNumOpti, OTPerDatosInt", "CodEscenario")
        End Sub

        Public Function GetDataByCodEscenario(ByVal CodEscenario As Integer) As AQTDataSet.EscenarioDataTable
            ' Returns a new table filtered on the key, whereas FillByCodEscenario loads rows into
            ' a table the caller already holds.
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function

        Public Function FillByCodEscenario(ByVal dataTable As AQTDataSet.EscenarioDataTable, ByVal CodEscenario As Integer) As Integer
            ' Builds the whole SELECT here from Lista, the base's column string, and fills the
            ' given table rather than creating one. The Integer result is whatever Llenar returns.
            Return Llenar(dataTable, "SELECT " & Lista & " FROM Escenario WHERE CodEscenario = ?", CodEscenario)
        End Function

        Public Function MaxCodEscenario() As Integer?
            ' SQL MAX gives NULL when Escenario has no rows. Entero turns the scalar into the
            ' Integer? result, so any code derived from it, such as max + 1, has to allow for
            ' Nothing.
            Return Entero(Escalar("SELECT MAX(CodEscenario) FROM Escenario"))
        End Function

        Public Function Insert(ByVal NomModelo As String, ByVal NomEscenario As String, ByVal TipoModelo As Integer?, ByVal CodNudoFinal As Integer?, _
                               ByVal ArchTopo As String, ByVal PathEscenario As String, ByVal ArchAport As String, ByVal ArchResul As String, _
                               ByVal Agnio1 As Short?, ByVal NumAgnios As Short?, ByVal SimulaGescal As Boolean?, ByVal DatosAportacionesGesCal As Short?, _
                               ByVal DatosAportacionesSimGes As Short?, ByVal SimulaSimRisk As Boolean?, ByVal SimulaOptiges As Boolean?, _
                               ByVal DatosAportacionesOptiGes As Short?, ByVal OTKByPass As Integer?, ByVal OTKConducciones As Integer?, _
                               ByVal OTKDemandas As Integer?, ByVal OTTamOpti As Integer?, ByVal OTNumOpti As Integer?, ByVal OTPerDatosInt As Integer?) As Integer
            ' The twenty-two values follow the column order. The Boolean? simulation flags and the
            ' Short? year fields can each be Nothing.
            Return Insertar(NomModelo, NomEscenario, TipoModelo, CodNudoFinal, ArchTopo, PathEscenario, ArchAport, ArchResul, Agnio1, NumAgnios, _
                            SimulaGescal, DatosAportacionesGesCal, DatosAportacionesSimGes, SimulaSimRisk, SimulaOptiges, DatosAportacionesOptiGes, _
                            OTKByPass, OTKConducciones, OTKDemandas, OTTamOpti, OTNumOpti, OTPerDatosInt)
        End Function
    End Class

    ''' <summary>
    ''' Las tablas que un escenario nuevo toma de la plantilla copian las filas del escenario 0.
    ''' </summary>
    Public Class ArchivosSimulacionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.ArchivosSimulacionDataTable)

        Public Sub New()
            ' No key column argument is given; CodEscenario leads a list of twenty-six columns
            ' split across three literals.
            MyBase.New("ArchivosSimulacion", "CodEscenario, ArchFis, ArchEco, ArchEva, ArchCost, ArchAnu, ArchRes, ArchIGR, ArchBal, ArchObj, MesInicial, " & _
                       "IndEco, IndResul, IndGraf, IndBal, IndObj, RKArchSimrisk, RKArchGenesis, RKArchBDApo, RKArchBDVol, RKArchBDAcu, " & _
                       "RKMesInicioSimulacion, RKAnioInicioSimulacion, RKMesesSimulacion, RKNumeroSimulaciones, RKProbExcedenciaPunteo")
        End Sub

        Public Function NuevoEscenario(ByVal CodEscenario As Integer) As Integer
            ' Copies the rows of scenario 0 into the given code. The new scenario goes first and
            ' the source second, following the (nuevo, origen) order of CopiarDesdeEscenario, and
            ' the result is what that copy returns.
            Return CopiarDesdeEscenario(CodEscenario, 0)
        End Function

        Public Function GetDataByCodEscenario(ByVal CodEscenario As Integer) As AQTDataSet.ArchivosSimulacionDataTable
            ' Filters on the scenario only, without an ORDER BY.
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function
    End Class

    Public Class VersionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.VersionDataTable)

        Public Sub New()
            ' Version has no key column, and the updates below carry no WHERE clause.
            MyBase.New("Version", "BaseDatos, Simges, Gescal, ImportadorDatos")
        End Sub

        Public Function GetDataByPrevio_v3() As AQTDataSet.VersionDataTable
            ' Reads only BaseDatos, Simges and Gescal, so ImportadorDatos stays empty in the
            ' returned table whatever the database holds.
            Return Datos("SELECT BaseDatos, Simges, Gescal FROM Version")
        End Function

        Public Function ActualizaSimGes(ByVal Simges As Single) As Integer
            ' With no WHERE clause, every row of Version receives the new Simges value. The Gescal
            ' and BaseDatos updates below behave the same way.
            Return Ejecutar("UPDATE Version SET Simges = ?", Simges)
        End Function

        Public Function ActualizaGesCal(ByVal Gescal As Single) As Integer
            Return Ejecutar("UPDATE Version SET Gescal = ?", Gescal)
        End Function

        Public Function ActualizaBaseDatos(ByVal BaseDatos As Single) As Integer
            Return Ejecutar("UPDATE Version SET BaseDatos = ?", BaseDatos)
        End Function
    End Class

    Public Class TAuxElemTipoTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxElemTipoDataTable)

        Public Sub New()
            ' Two columns. ElementosTiposTableAdapter joins CodElem with TAuxEscElem.CodTipoElem
            ' to label elements with these names.
            MyBase.New("TAuxElemTipo", "CodElem, Nombre")
        End Sub
    End Class

    Public Class TAuxEscElemTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxEscElemDataTable)

        Public Sub New()
            ' The same TAuxEscElem table is read again, with a join, by
            ' ElementosTiposTableAdapter.
            MyBase.New("TAuxEscElem", "CodEscenario, CodElemento, CodTipoElem, NomElem, NudoOrigen, NudoDestino, NumUser")
        End Sub

        Public Function MaximoNudo(ByVal CodEscenario As Integer) As Integer?
            ' Returns the highest NumUser among the scenario's rows of type code 10. MAX gives
            ' NULL when no such row exists.
            Return Entero(Escalar("SELECT MAX(NumUser) FROM TAuxEscElem WHERE CodEscenario = ? AND CodTipoElem = 10", CodEscenario))
        End Function

        Public Function NudoOrigen(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As Integer?
            ' Despite the name, this counts the scenario's rows whose NudoOrigen equals the given
            ' element instead of returning a node. COUNT gives 0, never NULL, when nothing starts
            ' there.
            Return Entero(Escalar("SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario = ? AND NudoOrigen = ?", CodEscenario, CodElemento))
        End Function

        Public Function NudoDestino(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As Integer?
            ' The same count on NudoDestino. Taken with NudoOrigen, a zero in both means no row of
            ' the scenario names the element at either end.
            Return Entero(Escalar("SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario = ? AND NudoDestino = ?", CodEscenario, CodElemento))
        End Function

        Public Function TipoElemento(ByVal CodEscenario As Integer, ByVal CodElemento As Object) As Integer?
            ' CodElemento is typed Object, so a cell value can be passed straight through. The
            ' CodTipoElem scalar comes back through Entero as an Integer?.
            Return Entero(Escalar("SELECT CodTipoElem FROM TAuxEscElem WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento))
        End Function

        Public Function NombreElemento(ByVal CodEscenario As Integer, ByVal CodElemento As Object) As Object
            ' The name is returned as the raw Object from Escalar without any conversion, so a
            ' missing row or a NULL name reaches the caller in whatever form Escalar gives.
            Return Escalar("SELECT NomElem FROM TAuxEscElem WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function GetDataDameElemento(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.TAuxEscElemDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function GetDataByListaAcuiferos(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' Covers type codes 110 to 117 inclusive, with the "(Ninguno)" row added by
            ' ListaConNinguno.
            Return ListaConNinguno("CodTipoElem BETWEEN 110 AND 117", CodEscenario)
        End Function

        Public Function GetDataByListaEmbalses(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            Return ListaConNinguno("CodTipoElem = 12", CodEscenario)
        End Function

        Public Function GetDataByListaAportaciones(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' Unlike the lists built with ListaConNinguno, this one and the next carry no
            ' "(Ninguno)" row. They are sorted by NomElem.
            Return Seleccion("WHERE CodEscenario = ? AND CodTipoElem = 20 ORDER BY NomElem", CodEscenario)
        End Function

        Public Function GetDataByListaEmbalsesAportaciones(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' IN (12, 20) joins the type code of GetDataByListaEmbalses with that of
            ' GetDataByListaAportaciones in one name-sorted list.
            Return Seleccion("WHERE CodEscenario = ? AND CodTipoElem IN (12, 20) ORDER BY NomElem", CodEscenario)
        End Function

        Public Function GetDataByListaNudosEmbalses(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' BETWEEN is inclusive, so this covers codes 10, 11 and 12: the rows of
            ' GetDataByListaEmbalses plus those of codes 10 and 11.
            Return ListaConNinguno("CodTipoElem BETWEEN 10 AND 12", CodEscenario)
        End Function

        Public Function GetDataByListaRetornos(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' Returns the code-90 rows of the scenario, with the "(Ninguno)" row.
            Return ListaConNinguno("CodTipoElem = 90", CodEscenario)
        End Function

        ''' <summary>Las listas de los campos que guardan -1 cuando no hay elemento llevan la fila "(Ninguno)".</summary>
        Private Function ListaConNinguno(ByVal filtro As String, ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' The filter's ? takes CodEscenario. The none row then gets the CodEscenario column,
            ' -1 for CodElemento, NULL for CodTipoElem, "(Ninguno)" for NomElem and NULL for the
            ' two node columns and NumUser. filtro is concatenated into the SQL text, so callers
            ' pass only the fixed literals seen above.
            Return ConNinguno("CodEscenario = ? AND " & filtro, "CodEscenario, ?, NULL, ?, NULL, NULL, NULL", "NomElem", CodEscenario, -1, "(Ninguno)")
        End Function

        Public Function GetDataByElemContaPrimerOrden(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' Uses a fixed set of type codes: 12, 40 and 90, 50 to 54, and 110 to 117. Rows are
            ' grouped by type and, within a type, ordered by NumUser.
            Return Seleccion("WHERE CodEscenario = ? AND (CodTipoElem IN (12, 40, 90) OR CodTipoElem BETWEEN 50 AND 54 OR CodTipoElem BETWEEN 110 AND 117) " & _
                             "ORDER BY CodTipoElem, NumUser", CodEscenario)
        End Function

        Public Function GetDataByListaElementos(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' Returns every element of the scenario, in the same type-then-NumUser order.
            Return Seleccion("WHERE CodEscenario = ? ORDER BY CodTipoElem, NumUser", CodEscenario)
        End Function

        Public Function GetDataByListaElementosNoNudoFinal(ByVal CodEscenario As Integer) As AQTDataSet.TAuxEscElemDataTable
            ' The query has two ? marks, both for the scenario, so CodEscenario is passed twice.
            ' The IS NOT NULL test matters because in SQL a NOT IN against a set that holds a NULL
            ' matches no row. Without it, a scenario with no final node would return an empty
            ' list.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento NOT IN (SELECT CodNudoFinal FROM Escenario WHERE CodEscenario = ? AND CodNudoFinal IS NOT NULL) " & _
                             "ORDER BY CodTipoElem, NumUser", CodEscenario, CodEscenario)
        End Function

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal CodTipoElem As Integer?, ByVal NomElem As String, _
                               ByVal NudoOrigen As Integer?, ByVal NudoDestino As Integer?, ByVal NumUser As Integer?) As Integer
            ' The seven values follow the column order, and only the two keys are required.
            Return Insertar(CodEscenario, CodElemento, CodTipoElem, NomElem, NudoOrigen, NudoDestino, NumUser)
        End Function
    End Class

    Public Class ElementosTiposTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.ElementosTiposDataTable)

        Public Sub New()
            ' The list holds just the two keys; the SELECT actually used comes from the Consulta
            ' override.
            MyBase.New("TAuxEscElem", "CodEscenario, CodElemento")
        End Sub

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' The INNER JOIN drops elements whose CodTipoElem has no TAuxElemTipo row.
                ' NombreConTipo joins name and type text with &; for example, NomElem "A" and
                ' Nombre "B" give "A (B)".
                Return "SELECT e.CodEscenario, e.CodElemento, e.NomElem & ' (' & t.Nombre & ')' AS NombreConTipo " & _
                       "FROM TAuxEscElem e INNER JOIN TAuxElemTipo t ON e.CodTipoElem = t.CodElem"
            End Get
        End Property

        Public Overloads Function GetData(ByVal CodEscenario As Integer) As AQTDataSet.ElementosTiposDataTable
            ' Overloads adds a scenario parameter. The filter and sort use the e. prefix because
            ' Consulta names the tables e and t, and rows are ordered by element name.
            Return Datos(Consulta & " WHERE e.CodEscenario = ? ORDER BY e.NomElem", CodEscenario)
        End Function
    End Class

    Public Class TAuxInfoAnexTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxInfoAnexDataTable)

        Public Sub New()
            MyBase.New("TAuxInfoAnex", "CodEscenario, CodElemento, Archivo")
        End Sub

        Public Function BorrarAdjunto(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As Integer
            ' Deletes every attachment row of the element in that scenario. Archivo is not part of
            ' the filter, so a single file cannot be removed this way.
            Return Ejecutar("DELETE FROM TAuxInfoAnex WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function GetDataByCodElemento(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.TAuxInfoAnexDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal Archivo As String) As Integer
            Return Insertar(CodEscenario, CodElemento, Archivo)
        End Function
    End Class

    Public Class TauxArchivosTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TauxArchivosDataTable)

        Public Sub New()
            ' Maps the same TAuxArchivos table as AportacionArchivoTableAdapter. This adapter
            ' includes TipoDato, names Id as the key and names CodDato as its element column, so
            ' rows of every type pass through it.
            MyBase.New("TAuxArchivos", "CodDato, Columna, Titulo, TipoDato, CodEscenario", "Id", Elemento:="CodDato")
        End Sub

        Public Function Insert(ByVal CodDato As Integer?, ByVal Columna As Byte?, ByVal Titulo As String, ByVal TipoDato As Integer?, ByVal CodEscenario As Integer?) As Integer
            ' Every parameter is nullable, CodEscenario included. Columna is a Byte?, so only
            ' values 0 to 255 fit.
            Return Insertar(CodDato, Columna, Titulo, TipoDato, CodEscenario)
        End Function
    End Class

    ''' <summary>
    ''' Las series mensuales se devuelven en el orden del año hidrológico, de octubre a septiembre, con el nombre
    ''' de cada mes (TAuxTipoDato de 1 a 12, como en la vista AportacionMedia) en NombreMes para las rejillas.
    ''' </summary>
    Public Class TAuxMensualMedioTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxMensualMedioDataTable)

        Public Sub New()
            ' Five columns. Reads go through the Consulta override, which adds NombreMes.
            MyBase.New("TAuxMensualMedio", "Mes, Valor, TipoDato, CodElemento, CodEscenario")
        End Sub

        Public Function GetDataByApoMedio(ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal TipoDato As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            ' The three ? marks take element, scenario and type. The sort key maps October (10) to
            ' -2, November to -1, December to 0, and January to September to 1 through 9, so
            ' October comes first and September last.
            Return Datos(Consulta & " WHERE m.CodElemento = ? AND m.CodEscenario = ? AND m.TipoDato = ? ORDER BY IIf(m.Mes >= 10, m.Mes - 12, m.Mes)", _
                         CodElemento, CodEscenario, TipoDato)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' The LEFT JOIN keeps a value whose Mes has no TAuxTipoDato row, leaving NombreMes
                ' NULL. NombreMes is the TipoDato text of TAuxTipoDato, and the alias keeps it
                ' apart from m.TipoDato.
                Return "SELECT m.Mes, m.Valor, m.TipoDato, m.CodElemento, m.CodEscenario, t.TipoDato AS NombreMes " & _
                       "FROM TAuxMensualMedio m LEFT JOIN TAuxTipoDato t ON m.Mes = t.CodTipoDato"
            End Get
        End Property

        Public Function GetDataByVolumenMaximoEmbalse(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            ' This wrapper and those below only fix the TipoDato code passed to GetDataByApoMedio;
            ' here the code is 101. They differ from one another in that number alone.
            Return GetDataByApoMedio(CodElemento, CodEscenario, 101)
        End Function

        Public Function GetDataByVolumenObjetivoEmbalse(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 102)
        End Function

        Public Function GetDataByVolumenMinimoEmbalse(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 103)
        End Function

        Public Function GetDataByTasaEvaporacionEmbalse(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 121)
        End Function

        Public Function GetDataByCaudalMaximoConducciones(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 208)
        End Function

        Public Function GetDataByCaudalMinimoConducciones(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 209)
        End Function

        ''' <summary>
        ''' Code 210 holds the rows that CopiarPuntaaCaudalMaximo copies as 208, the code read by
        ''' GetDataByCaudalMaximoConducciones.
        ''' </summary>
        Public Function GetDataByPuntaMensualToma(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 210)
        End Function

        Public Function GetDataByCaudalObjetivoCentral(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 211)
        End Function

        Public Function GetDataByAcuiferoCaudal(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 212)
        End Function

        Public Function GetDataByRecargaAcuifero4(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 213)
        End Function

        Public Function GetDataByDemandaTotal(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 214)
        End Function

        Public Function GetDataByAlfaEvaporacion(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 215)
        End Function

        Public Function GetDataByCosteTramoConduccion(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxMensualMedioDataTable
            Return GetDataByApoMedio(CodElemento, CodEscenario, 220)
        End Function

        ''' <summary>El caudal máximo (208) toma los valores de la punta mensual (210).</summary>
        Public Function CopiarPuntaaCaudalMaximo(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As Integer
            ' INSERT ... SELECT writes one row per 210 row of the element, with the same Mes and
            ' Valor but TipoDato 208. Rows already typed 208 are not touched, and nothing is
            ' written when there are no 210 rows. The argument order here is scenario then
            ' element.
            Return Ejecutar("INSERT INTO TAuxMensualMedio (Mes, Valor, TipoDato, CodElemento, CodEscenario) SELECT Mes, Valor, 208, CodElemento, CodEscenario " & _
                            "FROM TAuxMensualMedio WHERE CodEscenario = ? AND CodElemento = ? AND TipoDato = 210", CodEscenario, CodElemento)
        End Function

        Public Function Insert(ByVal Mes As Byte, ByVal Valor As Single?, ByVal TipoDato As Integer, ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As Integer
            ' Mes is a Byte and TipoDato a required Integer; only Valor may be Nothing.
            Return Insertar(Mes, Valor, TipoDato, CodElemento, CodEscenario)
        End Function
    End Class

    Public Class TAuxMensualHistorTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxMensualHistorDataTable)

        Public Sub New()
            ' Adds Annio to the monthly columns, so rows are keyed by year as well as month.
            MyBase.New("TAuxMensualHistor", "Annio, Mes, Valor, TipoDato, CodElemento, CodEscenario")
        End Sub

        Public Function GetDataByApoHisto(ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal TipoDato As Integer) As AQTDataSet.TAuxMensualHistorDataTable
            ' Sorting by year then month gives calendar order, not the October-first order used
            ' for TAuxMensualMedio.
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ? AND TipoDato = ? ORDER BY Annio, Mes", CodElemento, CodEscenario, TipoDato)
        End Function

        Public Function GetDataBySimRiskApo(ByVal CodEscenario As Integer, ByVal TipoDato As Integer) As AQTDataSet.TAuxMensualHistorDataTable
            ' There is no element filter and no ORDER BY, so this returns every element's rows of
            ' that type in the scenario, in no order the query fixes.
            Return Seleccion("WHERE CodEscenario = ? AND TipoDato = ?", CodEscenario, TipoDato)
        End Function

        Public Function GetDataBySimRiskEmbalse(ByVal CodEscenario As Integer, ByVal TipoDato As Integer, ByVal Annio As Short, ByVal Mes As Byte) As AQTDataSet.TAuxMensualHistorDataTable
            ' Selects one month of one year, Annio as a Short and Mes as a Byte, across all
            ' elements of the scenario.
            Return Seleccion("WHERE CodEscenario = ? AND TipoDato = ? AND Annio = ? AND Mes = ?", CodEscenario, TipoDato, Annio, Mes)
        End Function
    End Class

    Public Class AportacionHistoricaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AportacionHistoricaDataTable)

        Public Sub New()
            MyBase.New("AportacionHistorica", "CodElemento, CodEscenario, Annio, Mes, Valor, NombreMes, TipoDato")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal TipoDato As Integer) As AQTDataSet.AportacionHistoricaDataTable
            ' The order is scenario first, then element, the reverse of
            ' TAuxMensualHistor.GetDataByApoHisto.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ? AND TipoDato = ? ORDER BY Annio, Mes", CodEscenario, CodElemento, TipoDato)
        End Function
    End Class

    Public Class AportacionMediaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AportacionMediaDataTable)

        Public Sub New()
            MyBase.New("AportacionMedia", "CodElemento, CodEscenario, Mes, Valor, NombreMes, TipoDato")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal TipoDato As Integer) As AQTDataSet.AportacionMediaDataTable
            ' Uses the same October-first sort key as TAuxMensualMedio.GetDataByApoMedio, applied
            ' to the Mes column of AportacionMedia.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ? AND TipoDato = ? ORDER BY IIf(Mes >= 10, Mes - 12, Mes)", CodEscenario, CodElemento, TipoDato)
        End Function

        ''' <summary>Los doce meses, sin serie, con el nombre de TAuxTipoDato (códigos 1 a 12) que les da la vista.</summary>
        Public Function GetDataMeses() As AQTDataSet.AportacionMediaDataTable
            ' BETWEEN ? AND ? with 1 and 12 is inclusive, giving up to twelve rows. Only Mes and
            ' NombreMes are filled; the value, key and type columns stay empty.
            Return Datos("SELECT CodTipoDato AS Mes, TipoDato AS NombreMes FROM TAuxTipoDato WHERE CodTipoDato BETWEEN ? AND ?", 1, 12)
        End Function
    End Class

    Public Class IndicAlarmaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.IndicAlarmaDataTable)

        Public Sub New()
            ' Seven columns. The list below puts gtNombre and CodElemento in its none row.
            MyBase.New("IndicAlarma", "gtNombre, CodElemento, CodEscenario, tipoCurva, tipoElemento, tipoAccion, mesesAportacion")
        End Sub

        Public Function GetDataByCodEscenario(ByVal CodEscenario As Integer) As AQTDataSet.IndicAlarmaDataTable
            ' Rows come sorted by CodElemento.
            Return Seleccion("WHERE CodEscenario = ? ORDER BY CodElemento", CodEscenario)
        End Function

        ''' <summary>Las listas de elección llevan la fila "(Ninguno)" de gtIndAlarma = -1.</summary>
        Public Function GetDataByListaIndicadores(ByVal CodEscenario As Integer) As AQTDataSet.IndicAlarmaDataTable
            ' The filter's ? takes CodEscenario. The none row then gets "(Ninguno)" for gtNombre,
            ' -1 for CodElemento and NULL for the four tipo and meses columns. The name comes
            ' before -1 here because gtNombre precedes CodElemento in the column list.
            Return ConNinguno("CodEscenario = ?", "?, ?, CodEscenario, NULL, NULL, NULL, NULL", "CodElemento", CodEscenario, "(Ninguno)", -1)
        End Function

        Public Function GetDataByListaIndicadoresDemanda(ByVal CodEscenario As Integer) As AQTDataSet.IndicAlarmaDataTable
            ' Returns exactly the list of GetDataByListaIndicadores; no demand-specific filter is
            ' applied.
            Return GetDataByListaIndicadores(CodEscenario)
        End Function
    End Class

    Public Class TAuxIAEmbalsesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxIAEmbalsesDataTable)

        Public Sub New()
            MyBase.New("TAuxIAEmbalses", "gtCodEmbalse, CodElemento, CodEscenario")
        End Sub

        Public Function GetDataByCodEscenario(ByVal CodEscenario As Integer) As AQTDataSet.TAuxIAEmbalsesDataTable
            ' Returns every row of the scenario without an ORDER BY.
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function
    End Class

    Public Class TAuxIAVolCoefTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxIAVolCoefDataTable)

        Public Sub New()
            MyBase.New("TAuxIAVolCoef", "gtMes, gtVolumen, gtCoeficiente, CodElemento, CodEscenario, orden")
        End Sub

        Public Function GetDataByCodEscenario(ByVal CodEscenario As Integer) As AQTDataSet.TAuxIAVolCoefDataTable
            ' There is no ORDER BY, so the orden column is not used to sort this result.
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function
    End Class

    Public Class GisCapasTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.GisCapasDataTable)

        Public Sub New()
            MyBase.New("GisCapas", "CodEscenario, Capa, Shapefile, CampoID, CampoEtiqueta, Grupo, Orden, CodTipoMasa, Color")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer) As AQTDataSet.GisCapasDataTable
            ' Layers come sorted by Orden.
            Return Seleccion("WHERE CodEscenario = ? ORDER BY Orden", CodEscenario)
        End Function
    End Class

    Public Class GistoSimGesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.GistoSimGesDataTable)

        Public Sub New()
            ' The key column is the uppercase ID.
            MyBase.New("GistoSimGes", "CodEscenario, Capa, CodElem, Coef1, Coef2, CampoEtiqueta, IdGis", "ID")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal Capa As String) As AQTDataSet.GistoSimGesDataTable
            ' Capa is matched by plain text equality.
            Return Seleccion("WHERE CodEscenario = ? AND Capa = ?", CodEscenario, Capa)
        End Function
    End Class

    Public Class TAuxTiposMasasAguaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxTiposMasasAguaDataTable)

        Public Sub New()
            MyBase.New("TAuxTiposMasasAgua", "CodTipoMasa, TipoMasa")
        End Sub
    End Class

    Public Class RK_EstadisticasTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.RK_EstadisticasDataTable)

        Public Sub New()
            MyBase.New("RK_Estadisticas", "CodEscenario, CodElemento, TipoDato, Valor")
        End Sub

        Public Function GetDataByTipoDato(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal TipoDato As Integer) As AQTDataSet.RK_EstadisticasDataTable
            ' Values come sorted in ascending order of Valor, not in the order they are stored.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ? AND TipoDato = ? ORDER BY Valor", CodEscenario, CodElemento, TipoDato)
        End Function
    End Class

    ''' <summary>
    ''' El grupo de isoprioridad central lleva el código -1000 y se lee aparte de los demás.
    ''' </summary>
    Public Class RK_IsopTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.RK_IsopDataTable)

        Public Sub New()
            MyBase.New("RK_Isop", "CodEscenario, NGrupo, CoefRestr")
        End Sub

        Public Function GetDataByGruposIsoP(ByVal CodEscenario As Integer) As AQTDataSet.RK_IsopDataTable
            ' NGrupo <> -1000 leaves out the central group, which FillByGrupoIsoCentral reads
            ' instead. The other groups come sorted by NGrupo.
            Return Seleccion("WHERE CodEscenario = ? AND NGrupo <> -1000 ORDER BY NGrupo", CodEscenario)
        End Function

        Public Function FillByGrupoIsoCentral(ByVal dataTable As AQTDataSet.RK_IsopDataTable, ByVal CodEscenario As Integer) As Integer
            ' Fills the caller's table with only the -1000 rows. Together with
            ' GetDataByGruposIsoP, this splits the scenario's rows on whether NGrupo equals -1000.
            Return Llenar(dataTable, "SELECT " & Lista & " FROM RK_Isop WHERE CodEscenario = ? AND NGrupo = -1000", CodEscenario)
        End Function
    End Class

End Namespace
