Namespace AQTDataSetTableAdapters

    ''' <summary>
    ''' Adapter for the general settings of each scenario. Rows are read by CodEscenario alone.
    ''' </summary>
    Public Class MC_DatosGeneralesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_DatosGeneralesDataTable)

        Public Sub New()
            ' The base adapter gets the table name and its columns as one comma-separated string.
            ' The list is split into two literals joined with &, so the ", " at the end of the
            ' first literal is what keeps ArchAport and ArchResul apart; keep it there when
            ' editing.
            MyBase.New("MC_DatosGenerales", "CodEscenario, Titulo1, Titulo2, ModTemper, ModContArbitrarios, ModOD, ModNitrogeno, ModFito, ArchAport, " & _
                       "ArchResul, MetodoTemp, NumToxicos")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer) As AQTDataSet.MC_DatosGeneralesDataTable
            ' Only the WHERE clause is passed here. Each ? is a positional placeholder filled in
            ' order by the arguments that follow, so CodEscenario fills the single one.
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function

        Public Function NuevoEscenario(ByVal CodEscenario As Integer) As Integer
            ' Seeds the new scenario by copying rows from scenario 0, the same template the
            ' suspended solids adapter below uses. The argument is the scenario being created, and
            ' the Integer from CopiarDesdeEscenario is returned unchanged.
            Return CopiarDesdeEscenario(CodEscenario, 0)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for the simulation file names and calibration flags of each scenario, read by
    ''' CodEscenario alone like the general settings.
    ''' </summary>
    Public Class MC_ArchivosSimulacionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_ArchivosSimulacionDataTable)

        Public Sub New()
            ' The column string breaks after IndCondCalibr, and the trailing comma and space in
            ' the first literal separate it from ArchCondCalibr.
            MyBase.New("MC_ArchivosSimulacion", "CodEscenario, ArchFCal, ArchCoef, ArchCondParc, ArchEmbParc, ArchResultCsv, IndCondCalibr, " & _
                       "ArchCondCalibr, IndEmbCalibr, ArchEmbCalibr, ArchErr")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer) As AQTDataSet.MC_ArchivosSimulacionDataTable
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function

        Public Function NuevoEscenario(ByVal CodEscenario As Integer) As Integer
            ' The new scenario's rows are copied from scenario 0, as in the general settings
            ' adapter.
            Return CopiarDesdeEscenario(CodEscenario, 0)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for named curves, with one curve per row, twelve month columns and an owning
    ''' scenario.
    ''' </summary>
    Public Class MC_curvasModulacionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_curvasModulacionDataTable)

        Public Sub New()
            ' The month columns run from oct through sep, so a row's first month column is oct,
            ' not ene.
            MyBase.New("MC_curvasModulacion", "id, NomCurva, oct, nov, dic, ene, feb, mar, abr, may, jun, jul, ago, sep, CodEscenario")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer) As AQTDataSet.MC_curvasModulacionDataTable
            ' ORDER BY id returns a scenario's curves in the same sequence on every call.
            Return Seleccion("WHERE CodEscenario = ? ORDER BY id", CodEscenario)
        End Function

        Public Function NuevoEscenario(ByVal CodEscenario As Integer) As Integer
            ' Curves for a new scenario are copied from scenario 0.
            Return CopiarDesdeEscenario(CodEscenario, 0)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for each scenario's contaminant list. The other adapters join on IdCont together
    ''' with CodEscenario, so a contaminant code only has meaning inside its scenario.
    ''' </summary>
    Public Class MCDatosGeneralesContaminantesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MCDatosGeneralesContaminantesDataTable)

        Public Sub New()
            MyBase.New("MCDatosGeneralesContaminantes", "IdCont, NombreContaminante, ValorTectaContaminante, CodEscenario, filtroModTemp, filtroModOD, " & _
                       "filtroModNitrogeno, filtroModFito")
        End Sub

        Public Function NuevoEscenario(ByVal CodEscenario As Integer, ByVal Plantilla As Integer) As Integer
            ' Unlike the other NuevoEscenario methods, the source scenario is a parameter here. A
            ' new scenario can therefore take its contaminants from any existing scenario, not
            ' only from 0.
            Return CopiarDesdeEscenario(CodEscenario, Plantilla)
        End Function

        ''' <summary>Los contaminantes del usuario, los de IdCont mayor que 9.</summary>
        Public Function GetDataByContaminantesEspecificos(ByVal CodEscenario As Integer) As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            ' The threshold is strict: IdCont 10 is the first code returned and 9 is left out.
            ' ORDER BY IdCont keeps these contaminants in code order.
            Return Seleccion("WHERE CodEscenario = ? AND IdCont > 9 ORDER BY IdCont", CodEscenario)
        End Function

        Public Function GetDataByContaminantes(ByVal CodEscenario As Integer) As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            ' Returns every contaminant of the scenario, including codes up to 9, in IdCont order.
            Return Seleccion("WHERE CodEscenario = ? ORDER BY IdCont", CodEscenario)
        End Function

        ''' <summary>
        ''' El nombre del contaminante como tipo de dato 1000 + IdCont de TAuxTipoDato, del que GesCal toma el nombre
        ''' de sus series; del tipo de dato 1001 toma el tipo de elemento.
        ''' </summary>
        Public Function NombrarTipoDato(ByVal IdCont As Integer, ByVal NombreContaminante As String) As Integer
            ' Deleting first makes the call repeatable. Renaming contaminant 12 removes any
            ' existing type 1012 before inserting, so a second call leaves one row for 1012, not
            ' two. The delete's return value is discarded.
            Ejecutar("DELETE FROM TAuxTipoDato WHERE CodTipoDato = ?", 1000 + IdCont)
            ' The INSERT…SELECT takes the code and name from the parameters and copies CodElemTipo
            ' and NombreElemTipo from type 1001. For IdCont 12 and name N, the result is row 1012
            ' with TipoDato N. If type 1001 has no row, nothing is inserted even though the delete
            ' has already run. The value returned comes from this insert's Ejecutar call.
            Return Ejecutar("INSERT INTO TAuxTipoDato (CodTipoDato, TipoDato, CodElemTipo, NombreElemTipo) " & _
                            "SELECT ?, ?, CodElemTipo, NombreElemTipo FROM TAuxTipoDato WHERE CodTipoDato = 1001", 1000 + IdCont, NombreContaminante)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for first-order constants per element, contaminant and scenario: ctteDegradacion and
    ''' velocSediment.
    ''' </summary>
    Public Class MC_ctmt1ordenTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_ctmt1ordenDataTable)

        Public Sub New()
            ' Elemento and Contaminante tell the base which columns hold the element code
            ' (gtCodOrigen) and the contaminant code (codCtte). The same table is also served by
            ' MC_ContaminantesArbitrariosTableAdapter, which is configured differently.
            MyBase.New("MC_ctmt1orden", "gtCodOrigen, codCtte, ctteDegradacion, velocSediment, CodEscenario", Elemento:="gtCodOrigen", Contaminante:="codCtte")
        End Sub

        ''' <summary>
        ''' The parameters follow the constructor's column list exactly. Adding or moving a column
        ''' means changing both together.
        ''' </summary>
        Public Function Insert(ByVal gtCodOrigen As Integer, ByVal codCtte As Integer, ByVal ctteDegradacion As Double?, ByVal velocSediment As Double?, _
                               ByVal CodEscenario As Integer) As Integer
            ' The two constants are nullable and can be passed as Nothing; the three Integer keys
            ' cannot.
            Return Insertar(gtCodOrigen, codCtte, ctteDegradacion, velocSediment, CodEscenario)
        End Function
    End Class

    ''' <summary>
    ''' Reads MC_ctmt1orden together with each contaminant's name, over the same table as
    ''' MC_ctmt1ordenTableAdapter.
    ''' </summary>
    Public Class MC_ContaminantesArbitrariosTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_ContaminantesArbitrariosDataTable)

        Public Sub New()
            ' Instead of naming Elemento and Contaminante, this configuration passes the composite
            ' key explicitly: element, contaminant and scenario together identify one row.
            MyBase.New("MC_ctmt1orden", "gtCodOrigen, codCtte, ctteDegradacion, velocSediment, CodEscenario", Claves:="gtCodOrigen, codCtte, CodEscenario")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MC_ContaminantesArbitrariosDataTable
            ' The filter is appended to the joined query, so its columns need the m. alias, and
            ' the string must start with a space to keep it apart from the join condition. The
            ' scenario binds to the first placeholder and the element to the second.
            Return Datos(Consulta & " WHERE m.CodEscenario = ? AND m.gtCodOrigen = ?", CodEscenario, CodElemento)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' The join matches on both contaminant code and scenario because codes are defined
                ' per scenario. Being an INNER JOIN, it drops any constant row whose codCtte is
                ' missing from that scenario's contaminant list. The purification and
                ' initial-condition adapters use a LEFT JOIN instead.
                Return "SELECT c.NombreContaminante AS Contaminante, m.CodEscenario, m.gtCodOrigen, m.codCtte, m.ctteDegradacion, m.velocSediment " & _
                       "FROM MC_ctmt1orden m INNER JOIN MCDatosGeneralesContaminantes c ON (m.codCtte = c.IdCont) AND (m.CodEscenario = c.CodEscenario)"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Adapter for one carga value per origin element, contaminant type and scenario.
    ''' </summary>
    Public Class MC_TAuxCargaContDifusaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_TAuxCargaContDifusaDataTable)

        Public Sub New()
            ' Only Elemento is given; TipoContam is not named to the base the way codCtte is for
            ' MC_ctmt1orden.
            MyBase.New("MC_TAuxCargaContDifusa", "codOrigen, TipoContam, carga, CodEscenario", Elemento:="codOrigen")
        End Sub

        Public Function Insert(ByVal codOrigen As Integer, ByVal TipoContam As Integer, ByVal carga As Double?, ByVal CodEscenario As Integer) As Integer
            ' Arguments follow the column order codOrigen, TipoContam, carga, CodEscenario.
            Return Insertar(codOrigen, TipoContam, carga, CodEscenario)
        End Function
    End Class

    ''' <summary>
    ''' Second adapter over MC_TAuxCargaContDifusa, used to read loads together with contaminant
    ''' names.
    ''' </summary>
    Public Class MC_ContaminacionDifusaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_ContaminacionDifusaDataTable)

        Public Sub New()
            ' Claves lists the three columns that identify one load row.
            MyBase.New("MC_TAuxCargaContDifusa", "codOrigen, TipoContam, carga, CodEscenario", Claves:="codOrigen, TipoContam, CodEscenario")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MC_ContaminacionDifusaDataTable
            ' Same appended-filter pattern as the arbitrary-contaminants adapter: m. refers to
            ' MC_TAuxCargaContDifusa, the scenario binds first and the origin element second.
            Return Datos(Consulta & " WHERE m.CodEscenario = ? AND m.codOrigen = ?", CodEscenario, CodElemento)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' With the INNER JOIN, a load only appears when its TipoContam is in the
                ' scenario's contaminant list. For example, a load of type 11 in scenario 5 is
                ' returned only if scenario 5 has contaminant 11.
                Return "SELECT c.NombreContaminante AS Contaminante, m.carga, m.CodEscenario, m.codOrigen, m.TipoContam " & _
                       "FROM MC_TAuxCargaContDifusa m INNER JOIN MCDatosGeneralesContaminantes c ON (m.TipoContam = c.IdCont) AND (m.CodEscenario = c.CodEscenario)"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Adapter for concSalida values per origin element, contaminant type and scenario.
    ''' </summary>
    Public Class MC_DepuracionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_DepuracionDataTable)

        Public Sub New()
            MyBase.New("MC_Depuracion", "codOrigen, TipoContam, concSalida, CodEscenario", Elemento:="codOrigen")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MC_DepuracionDataTable
            ' Binds the scenario and then the element into the joined query, filtering through the
            ' m. alias.
            Return Datos(Consulta & " WHERE m.CodEscenario = ? AND m.codOrigen = ?", CodEscenario, CodElemento)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' The LEFT JOIN keeps every row even when its TipoContam has no contaminant in the
                ' scenario. In that case Contaminante comes back null, so readers of that column
                ' must allow DBNull.
                Return "SELECT m.codOrigen, m.TipoContam, m.concSalida, m.CodEscenario, c.NombreContaminante AS Contaminante " & _
                       "FROM MC_Depuracion m LEFT JOIN MCDatosGeneralesContaminantes c ON (m.TipoContam = c.IdCont) AND (m.CodEscenario = c.CodEscenario)"
            End Get
        End Property

        Public Function Insert(ByVal codOrigen As Integer, ByVal TipoContam As Integer, ByVal concSalida As Double?, ByVal CodEscenario As Integer) As Integer
            ' Arguments follow the column list codOrigen, TipoContam, concSalida, CodEscenario.
            Return Insertar(codOrigen, TipoContam, concSalida, CodEscenario)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for carga1 and cargaHipo per element, contaminant type and scenario.
    ''' </summary>
    Public Class MC_CondInicialTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_CondInicialDataTable)

        Public Sub New()
            ' CodEscenario is the first column here rather than the last, and Insert below follows
            ' that order.
            MyBase.New("MC_CondInicial", "CodEscenario, codOrigen, TipoContam, carga1, cargaHipo", Elemento:="codOrigen")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MC_CondInicialDataTable
            Return Datos(Consulta & " WHERE m.CodEscenario = ? AND m.codOrigen = ?", CodEscenario, CodElemento)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' Uses a LEFT JOIN as in the purification adapter, so rows without a matching
                ' contaminant still load, with a null Contaminante.
                Return "SELECT m.CodEscenario, m.codOrigen, m.TipoContam, m.carga1, m.cargaHipo, c.NombreContaminante AS Contaminante " & _
                       "FROM MC_CondInicial m LEFT JOIN MCDatosGeneralesContaminantes c ON (m.TipoContam = c.IdCont) AND (m.CodEscenario = c.CodEscenario)"
            End Get
        End Property

        Public Function Insert(ByVal CodEscenario As Integer, ByVal codOrigen As Integer, ByVal TipoContam As Integer, ByVal carga1 As Double?, _
                               ByVal cargaHipo As Double?) As Integer
            ' CodEscenario goes first to match the column list. Because both it and codOrigen are
            ' Integer, swapping them would still compile and would write each value into the
            ' other's column.
            Return Insertar(CodEscenario, codOrigen, TipoContam, carga1, cargaHipo)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for MC_DGConducciones, with one row of settings per element and scenario.
    ''' </summary>
    Public Class MC_DGConduccionesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_DGConduccionesDataTable)

        Public Sub New()
            MyBase.New("MC_DGConducciones", "gtCodOrigen, seSimula, resultParciales, dispersion, longitud, difCalculo, FormHidraul, coefHidraul, " & _
                       "anchoExpHidraul, pteSoCoefHidaul, pteTrExpHidraul, salinInicio, salinFinal, CodEscenario, SimulaContDifusa", Elemento:="gtCodOrigen")
        End Sub

        ''' <summary>
        ''' The parameter order is element first, then scenario. That is the reverse of the oxygen,
        ''' temperature and concentration adapters. Both are Integer, so swapped arguments compile
        ''' and select the wrong row or none.
        ''' </summary>
        Public Function GetDataBy(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.MC_DGConduccionesDataTable
            Return Seleccion("WHERE gtCodOrigen = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' Only gtCodOrigen and CodEscenario are non-nullable; Nothing may be passed for any of the
        ''' other thirteen values.
        ''' </summary>
        Public Function Insert(ByVal gtCodOrigen As Integer, ByVal seSimula As Byte?, ByVal resultParciales As Boolean?, ByVal dispersion As Double?, _
                               ByVal longitud As Double?, ByVal difCalculo As Double?, ByVal FormHidraul As Byte?, ByVal coefHidraul As Double?, _
                               ByVal anchoExpHidraul As Double?, ByVal pteSoCoefHidaul As Double?, ByVal pteTrExpHidraul As Double?, _
                               ByVal salinInicio As Integer?, ByVal salinFinal As Double?, ByVal CodEscenario As Integer, ByVal SimulaContDifusa As Boolean?) As Integer
            ' All fifteen values follow the column order, with CodEscenario fourteenth rather than
            ' last.
            Return Insertar(gtCodOrigen, seSimula, resultParciales, dispersion, longitud, difCalculo, FormHidraul, coefHidraul, _
                            anchoExpHidraul, pteSoCoefHidaul, pteTrExpHidraul, salinInicio, salinFinal, CodEscenario, SimulaContDifusa)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for MC_DGEmbalses, with one row of settings per element and scenario.
    ''' </summary>
    Public Class MC_DGEmbalsesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_DGEmbalsesDataTable)

        Public Sub New()
            MyBase.New("MC_DGEmbalses", "gtCodOrigen, srEpilimnion, srHipolimnion, resParciales, dispEpiHipo, NumCurvaDisp, fracEpiVIni, fracQentEpi, " & _
                       "ncQentEpi, fracQsalEpi, ncQsalEpi, valTermoclina, ncTermoclina, CodEscenario, SimulaFlujoSedimentos, intTpoCalculo", Elemento:="gtCodOrigen")
        End Sub

        ''' <summary>
        ''' Element first, then scenario, as in the conduits adapter.
        ''' </summary>
        Public Function GetDataBy(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.MC_DGEmbalsesDataTable
            Return Seleccion("WHERE gtCodOrigen = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        Public Function Insert(ByVal gtCodOrigen As Integer, ByVal srEpilimnion As Boolean?, ByVal srHipolimnion As Boolean?, ByVal resParciales As Boolean?, _
                               ByVal dispEpiHipo As Double?, ByVal NumCurvaDisp As Integer?, ByVal fracEpiVIni As Double?, ByVal fracQentEpi As Double?, _
                               ByVal ncQentEpi As Integer?, ByVal fracQsalEpi As Double?, ByVal ncQsalEpi As Double?, ByVal valTermoclina As Double?, _
                               ByVal ncTermoclina As Integer?, ByVal CodEscenario As Integer, ByVal SimulaFlujoSedimentos As Boolean?, _
                               ByVal intTpoCalculo As Short?) As Integer
            ' The sixteen values follow the column list, with CodEscenario fourteenth, between
            ' ncTermoclina and SimulaFlujoSedimentos.
            Return Insertar(gtCodOrigen, srEpilimnion, srHipolimnion, resParciales, dispEpiHipo, NumCurvaDisp, fracEpiVIni, fracQentEpi, _
                            ncQentEpi, fracQsalEpi, ncQsalEpi, valTermoclina, ncTermoclina, CodEscenario, SimulaFlujoSedimentos, intTpoCalculo)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for the kinetic and light constants of each element and scenario in
    ''' MC_OxigenoDisuelto.
    ''' </summary>
    Public Class MC_OxigenoDisueltoTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_OxigenoDisueltoDataTable)

        Public Sub New()
            ' The column string spans three literals, and each ends with ", " so the names on
            ' either side of a break stay separate.
            MyBase.New("MC_OxigenoDisuelto", "gtCodOrigen, ctteReairKA, ctteDegrMatOrgKd, ctteSedimMatOrgVsd, ctteDegrNitOrgKnoa, VelSedimNitOrg, " & _
                       "ctteNitrifAmo, ctteDesnitrif, CtteRespirFito, VelSedimFito, ctteDegrFosOrg, velSedimFosOrg, radiacMedia, ncVariacRadAtm, " & _
                       "Fotoperiodo, ncVariacFotop, velocViento, ncVariacVelocVto, Isat, Ke, AlfaFit, Kfosf, CodEscenario, ctteCrecimFito", Elemento:="gtCodOrigen")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MC_OxigenoDisueltoDataTable
            ' Scenario first, then element, which is the opposite of the conduits and reservoirs
            ' adapters.
            Return Seleccion("WHERE CodEscenario = ? AND gtCodOrigen = ?", CodEscenario, CodElemento)
        End Function

        Public Function Insert(ByVal gtCodOrigen As Integer, ByVal ctteReairKA As Double?, ByVal ctteDegrMatOrgKd As Double?, _
                               ByVal ctteSedimMatOrgVsd As Double?, ByVal ctteDegrNitOrgKnoa As Double?, ByVal VelSedimNitOrg As Double?, _
                               ByVal ctteNitrifAmo As Double?, ByVal ctteDesnitrif As Double?, ByVal CtteRespirFito As Double?, _
                               ByVal VelSedimFito As Double?, ByVal ctteDegrFosOrg As Double?, ByVal velSedimFosOrg As Double?, _
                               ByVal radiacMedia As Double?, ByVal ncVariacRadAtm As Integer?, ByVal Fotoperiodo As Double?, _
                               ByVal ncVariacFotop As Integer?, ByVal velocViento As Integer?, ByVal ncVariacVelocVto As Integer?, _
                               ByVal Isat As Double?, ByVal Ke As Double?, ByVal AlfaFit As Double?, ByVal Kfosf As Double?, _
                               ByVal CodEscenario As Integer, ByVal ctteCrecimFito As Single?) As Integer
            ' Twenty-four values in column order. CodEscenario is twenty-third and ctteCrecimFito,
            ' a Single? unlike the other constants, comes last.
            Return Insertar(gtCodOrigen, ctteReairKA, ctteDegrMatOrgKd, ctteSedimMatOrgVsd, ctteDegrNitOrgKnoa, VelSedimNitOrg, _
                            ctteNitrifAmo, ctteDesnitrif, CtteRespirFito, VelSedimFito, ctteDegrFosOrg, velSedimFosOrg, radiacMedia, ncVariacRadAtm, _
                            Fotoperiodo, ncVariacFotop, velocViento, ncVariacVelocVto, Isat, Ke, AlfaFit, Kfosf, CodEscenario, ctteCrecimFito)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for temperature parameters. An element can have rows for more than one layer, told
    ''' apart by the EpiHipolimnion flag.
    ''' </summary>
    Public Class MC_TemperaturaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_TemperaturaDataTable)

        Public Sub New()
            MyBase.New("MC_Temperatura", "gtCodOrigen, tempBase, numeroCurva, CoefIntercCalor, EpiHipolimnion, CodEscenario, HSW, HumRel, KeLum, Nub, " & _
                       "Taire, VelViento, ncHSW, ncHumRel, ncNub, ncTaire, ncVelViento", Elemento:="gtCodOrigen")
        End Sub

        ''' <summary>Capa -1 da la fila del epilimnion, 0 la del hipolimnion y -2 todas las del elemento.</summary>
        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal Capa As Integer) As AQTDataSet.MC_TemperaturaDataTable
            ' -2 skips the layer filter and returns every row of the element in the scenario.
            If Capa = -2 Then Return Seleccion("WHERE CodEscenario = ? AND gtCodOrigen = ?", CodEscenario, CodElemento)
            ' CBool turns 0 into False and any other value into True. So -1 selects EpiHipolimnion
            ' = True and 0 selects False, while other values such as 1 or 5 also select True. The
            ' Boolean binds to the third placeholder.
            Return Seleccion("WHERE CodEscenario = ? AND gtCodOrigen = ? AND EpiHipolimnion = ?", CodEscenario, CodElemento, CBool(Capa))
        End Function

        ''' <summary>
        ''' EpiHipolimnion is the only value besides the two Integer keys that cannot be Nothing,
        ''' since it is what separates one layer's row from the other's.
        ''' </summary>
        Public Function Insert(ByVal gtCodOrigen As Integer, ByVal tempBase As Double?, ByVal numeroCurva As Integer?, ByVal CoefIntercCalor As Double?, _
                               ByVal EpiHipolimnion As Boolean, ByVal CodEscenario As Integer, ByVal HSW As Double?, ByVal HumRel As Double?, _
                               ByVal KeLum As Double?, ByVal Nub As Double?, ByVal Taire As Double?, ByVal VelViento As Double?, _
                               ByVal ncHSW As Integer?, ByVal ncHumRel As Integer?, ByVal ncNub As Integer?, ByVal ncTaire As Integer?, _
                               ByVal ncVelViento As Integer?) As Integer
            ' Seventeen values in column order, with EpiHipolimnion fifth and CodEscenario sixth.
            Return Insertar(gtCodOrigen, tempBase, numeroCurva, CoefIntercCalor, EpiHipolimnion, CodEscenario, HSW, HumRel, KeLum, Nub, _
                            Taire, VelViento, ncHSW, ncHumRel, ncNub, ncTaire, ncVelViento)
        End Function
    End Class

    Public Class MC_TAuxTablasTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MC_TAuxTablasDataTable)

        Public Sub New()
            ' This table has no CodEscenario column, so all scenarios share its rows, and the
            ' adapter offers no scenario filter or copy method.
            MyBase.New("MC_TAuxTablas", "Id, NombreTabla, NombreCampo, Etiqueta, Unidades, filtroModNitrogeno, filtroModFito, filtroModOD")
        End Sub
    End Class

    ''' <summary>
    ''' Adapter for the contaminant values of each scenario in MCTX_DatosGenerales, whose names
    ''' MCTX_ConcentracionesTableAdapter reads through its join.
    ''' </summary>
    Public Class MCTX_DatosGeneralesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MCTX_DatosGeneralesDataTable)

        Public Sub New()
            MyBase.New("MCTX_DatosGenerales", "CodEscenario, idCont, Valor, NombreContaminante")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer) As AQTDataSet.MCTX_DatosGeneralesDataTable
            Return Seleccion("WHERE CodEscenario = ?", CodEscenario)
        End Function

        ''' <summary>Los sólidos en suspensión del escenario se toman de la plantilla (escenario 0).</summary>
        Public Function InsertarSolidosSuspendidos(ByVal CodEscenario As Integer) As Integer
            ' Copies scenario 0's rows into the given scenario and returns whatever Integer
            ' CopiarDesdeEscenario reports.
            Return CopiarDesdeEscenario(CodEscenario, 0)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for Valor per scenario, element and contaminant.
    ''' </summary>
    Public Class MCTX_ConcentracionesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MCTX_ConcentracionesDataTable)

        Public Sub New()
            ' Contaminante points the base at IdCont, but no Elemento column is named even though
            ' CodElemento is present.
            MyBase.New("MCTX_Concentraciones", "CodEscenario, CodElemento, IdCont, Valor", Contaminante:="IdCont")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MCTX_ConcentracionesDataTable
            ' Scenario first, then element, appended to the joined query through the m. alias.
            Return Datos(Consulta & " WHERE m.CodEscenario = ? AND m.CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Protected Overrides ReadOnly Property Consulta() As String
            Get
                ' The join goes to MCTX_DatosGenerales, not to MCDatosGeneralesContaminantes,
                ' matching m.IdCont to d.idCont within the same scenario. As a LEFT JOIN, it keeps
                ' concentrations that have no row there, with NombreContaminante null.
                Return "SELECT m.CodEscenario, m.CodElemento, m.IdCont, m.Valor, d.NombreContaminante " & _
                       "FROM MCTX_Concentraciones m LEFT JOIN MCTX_DatosGenerales d ON (m.IdCont = d.idCont) AND (m.CodEscenario = d.CodEscenario)"
            End Get
        End Property

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal IdCont As Integer, ByVal Valor As Double?) As Integer
            ' Values in column order: CodEscenario, CodElemento, IdCont, Valor.
            Return Insertar(CodEscenario, CodElemento, IdCont, Valor)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for the six Tx sediment columns of each scenario and element.
    ''' </summary>
    Public Class MCTX_SolidosSuspTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MCTX_SolidosSuspDataTable)

        Public Sub New()
            MyBase.New("MCTX_SolidosSusp", "CodEscenario, CodElemento, TxVlcSedim, TxVlcResusp, TxVlcCompac, TXDensSedim, TxPorosSedim, TxAltSedim")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MCTX_SolidosSuspDataTable
            ' Scenario binds first, then element.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal TxVlcSedim As Double?, ByVal TxVlcResusp As Double?, _
                               ByVal TxVlcCompac As Double?, ByVal TXDensSedim As Double?, ByVal TxPorosSedim As Double?, ByVal TxAltSedim As Double?) As Integer
            ' The two keys lead, followed by the six nullable values, in the constructor's column
            ' order.
            Return Insertar(CodEscenario, CodElemento, TxVlcSedim, TxVlcResusp, TxVlcCompac, TXDensSedim, TxPorosSedim, TxAltSedim)
        End Function
    End Class

    ''' <summary>
    ''' Adapter for toxic parameters per scenario, element and idCont.
    ''' </summary>
    Public Class MCTX_ToxicosTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.MCTX_ToxicosDataTable)

        Public Sub New()
            MyBase.New("MCTX_Toxicos", "CodEscenario, CodElemento, idCont, CttDegrColAgua, VlcVolatilizacion, VlcDifusion, CttDegrSedimento, ConcInicSedimento")
        End Sub

        Public Function GetDataBy(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.MCTX_ToxicosDataTable
            ' Filters by scenario and element only, so it returns the rows of every contaminant
            ' recorded for that element.
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ?", CodEscenario, CodElemento)
        End Function

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal idCont As Integer, ByVal CttDegrColAgua As Double?, _
                               ByVal VlcVolatilizacion As Double?, ByVal VlcDifusion As Double?, ByVal CttDegrSedimento As Double?, _
                               ByVal ConcInicSedimento As Double?) As Integer
            ' The three Integer keys come first, followed by the five nullable values in column
            ' order.
            Return Insertar(CodEscenario, CodElemento, idCont, CttDegrColAgua, VlcVolatilizacion, VlcDifusion, CttDegrSedimento, ConcInicSedimento)
        End Function
    End Class

End Namespace
