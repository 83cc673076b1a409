' Reads and writes the tables of the typed dataset AQTDataSet for the scenario held in
' m_praCodEscenario. Most methods pass that scenario code to a table adapter, together with an
' element code. Reader methods return whole DataTables, except the Dame...Row methods, which
' return the first row of the query result. Writer methods insert the starting rows for a newly
' created element: the scenario element, aquifer base data, monthly series, initial state,
' elementary actions, control parameters and inflows. They catch any exception, show it in a
' message box and return False instead of throwing. The SimRisk section reads risk tables, and its
' Update methods write back tables that the caller obtained and changed earlier.
Imports AquaTool.ClassAquaEsquema.IdentificaMasas
Imports MapWinGIS ' Necesario para importar y tratar el mapa vectorial
Imports MapWinUtility
Imports System.Globalization 'Libreria para convertir double a la coma flotante de español u ingles
Imports AquaTool.AnalizadorEstadistico
Imports AquaTool.SimRisk
Imports Aquatool.ModuloComun
Imports AquaTool.ImportarEsquema
Imports AquaEsquemaControlSeguimiento
Imports AquaTool.ClassEstructuraDistribuida
Partial Public Class Data

#Region "Tabla Elementos Tipos puntos de control"

    ''' <summary>
    ''' Takes no element code, so the list is filtered only by the current scenario.
    ''' </summary>
    Public Function DameListaElementosConTipo() As AQTDataSet.ElementosTiposDataTable

        Return dtaElementosTipos.GetData(m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Aportaciones Media"

    ''' <summary>
    ''' Filters by scenario, element and data type code, in that order. DameAportacionMedio below
    ''' passes element first, so check each adapter's signature when changing arguments.
    ''' </summary>
    Public Function DameAportacionMedioPivot(ByVal CodElemento As Integer, ByVal TipoDato As Integer) As AQTDataSet.AportacionMediaDataTable

        Return dtaApoMediaPivot.GetDataBy(m_praCodEscenario, CodElemento, TipoDato)

    End Function

    ''' <summary>
    ''' This query takes no parameters, so it returns the same months whatever scenario is loaded.
    ''' </summary>
    Public Function DameMeses() As AQTDataSet.AportacionMediaDataTable
        Return dtaApoMediaPivot.GetDataMeses()
    End Function

    ''' <summary>
    ''' Reads from TAuxMensualMedio rather than from the pivot adapter, with the argument order
    ''' element, scenario, type.
    ''' </summary>
    Public Function DameAportacionMedio(ByVal CodElemento As Integer, ByVal TipoDato As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByApoMedio(CodElemento, m_praCodEscenario, TipoDato)

    End Function

#End Region

#Region "Tabla Aportaciones Archivo"

    ''' <summary>
    ''' Indexing with (0) takes the first row of the query result. If the element has no row in this
    ''' scenario, the indexer throws, and with no Try here the exception reaches the caller.
    ''' </summary>
    Public Function DameAportacionArchivoRow(ByVal CodElemento As Integer) As AQTDataSet.AportacionArchivoRow
        ' Devuelve las series mensuales de aportaciones establecidas 
        ' para un DMA en escenarios tendenciales.

        Return dtaAportacionesArchivo.GetDataAportacionArchivo(CodElemento, m_praCodEscenario)(0)

    End Function

#End Region

#Region "Tabla Bombeos"

    ''' <summary>
    ''' Like the other Dame...Row methods, this returns only the first matching row and needs at
    ''' least one to exist for the element in the current scenario.
    ''' </summary>
    Public Function DameBombeosRow(ByVal CodElemento As Integer) As AQTDataSet.BombeosAdicRow

        Return dtaBombeosAdic.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)

    End Function

#End Region

#Region "Tabla Demandas"

    Public Function DameDemandaRow(ByVal CodElemento As Integer) As AQTDataSet.DemandaConsRow

        Return dtaDemanda.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)

    End Function

#End Region

#Region "Tabla Embalses"

    Public Function DameEmbalseRow(ByVal CodElemento As Integer) As AQTDataSet.EmbalsesRow

        Return dtaEmbalse.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)

    End Function

#End Region

#Region "Tabla Toma"

    Public Function DameTomaRow(ByVal CodElemento As Integer) As AQTDataSet.TomaDemandaRow

        Return dtaToma.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)

    End Function

#End Region

#Region "Tabla Acuíferos"

    ''' <summary>
    ''' Here the scenario comes first and the element second. DameAcuifMatrizPaso below passes them
    ''' the other way round.
    ''' </summary>
    Public Function DameAcuifAutovalores(ByVal CodElemento As Integer) As AQTDataSet.AcuifAutovaloresDataTable

        Return dtaAcuifAutovalores.GetDataByAutoValores(m_praCodEscenario, CodElemento)

    End Function

    Public Function DameAcuifEstadoInicial(ByVal CodElemento As Integer) As AQTDataSet.AcuifEstadoInicialDataTable

        Return dtaAcuifEstadoInicial.GetDataByEstadoInicial(m_praCodEscenario, CodElemento)

    End Function

    Public Function DameAcuifAEPozos(ByVal CodElemento As Integer) As AQTDataSet.AcuifAEPozosDataTable

        Return dtaAcuifAEPozos.GetDataByCodElem(m_praCodEscenario, CodElemento)

    End Function

    ''' <summary>
    ''' Indice2 is passed through unchanged as a third filter, after element and scenario.
    ''' </summary>
    Public Function DameAcuifMatrizPaso(ByVal CodElemento As Integer, ByVal Indice2 As Integer) As AQTDataSet.AcuifMatrizdePasoDataTable

        Return dtaAcuifMatrizPaso.GetDataByMatrizPaso(CodElemento, m_praCodEscenario, Indice2)

    End Function

    ''' <summary>
    ''' Picks the query by element type: Acuifero and Acuifero4 share one query, and
    ''' AcuiferoDetritico uses another. For AcuiferoExplotacion, AcuiferoLluvia and any unlisted
    ''' type, no query runs and the empty table built above is returned. The caller therefore gets
    ''' zero rows rather than Nothing.
    ''' </summary>
    Public Function DameRecargaCaudal(ByVal CodElemento As Integer, ByVal tipo As TipoElemento) As AQTDataSet.TAuxMensualMedioDataTable
        Dim tabla As New AQTDataSet.TAuxMensualMedioDataTable

        Select Case tipo
            Case TipoElemento.Acuifero, TipoElemento.Acuifero4
                tabla = dtaTAuxMensualMedio.GetDataByRecargaAcuifero4(CodElemento, m_praCodEscenario)
            Case TipoElemento.AcuiferoDetritico
                tabla = dtaTAuxMensualMedio.GetDataByAcuiferoCaudal(CodElemento, m_praCodEscenario)
            Case TipoElemento.AcuiferoExplotacion
            Case TipoElemento.AcuiferoLluvia
        End Select


        Return tabla

    End Function

    Public Function DameAlfaEvaporacion(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByAlfaEvaporacion(CodElemento, m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Acciones asociadas a los elementos"

    Public Function DameAccElem(ByVal CodElemento As Integer) As AQTDataSet.TAuxAccElemDataTable

        Return dtaAccElem.GetDataByCodElem(m_praCodEscenario, CodElemento)

    End Function

#End Region

#Region "Tabla Caudal Objetivo Central (si existe para las centrales)"
    ''' <summary>
    ''' This method and the monthly series readers that follow all use TAuxMensualMedio and differ
    ''' only in the named query. Each passes element first, then scenario.
    ''' </summary>
    Public Function DameCaudalObjetivoCentral(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByCaudalObjetivoCentral(CodElemento, m_praCodEscenario)

    End Function
#End Region

#Region "Tabla Caudal Maximo Conduccion (si existe para las centrales)"
    Public Function DameCaudalMaximoConduccion(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByCaudalMaximoConducciones(CodElemento, m_praCodEscenario)

    End Function
#End Region

#Region "Tabla Caudal Minimo Conduccion (si existe para las centrales)"
    Public Function DameCaudalMinimoConduccion(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByCaudalMinimoConducciones(CodElemento, m_praCodEscenario)

    End Function
#End Region

#Region "Tabla Coste por Tramos (si existe para las conducciones)"
    Public Function DameCosteTramoConduccion(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByCosteTramoConduccion(CodElemento, m_praCodEscenario)

    End Function
#End Region

#Region "Tabla Volumenes de los embalses"

    Public Function DameVolumenMaximoEmbalse(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByVolumenMaximoEmbalse(CodElemento, m_praCodEscenario)

    End Function

    Public Function DameVolumenMinimoEmbalse(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByVolumenMinimoEmbalse(CodElemento, m_praCodEscenario)

    End Function

    Public Function DameVolumenObjetivoEmbalse(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByVolumenObjetivoEmbalse(CodElemento, m_praCodEscenario)

    End Function

    Public Function DameTasaEvaporacionEmbalse(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByTasaEvaporacionEmbalse(CodElemento, m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Geometria del embalse"

    ''' <summary>
    ''' Uses its own geometry adapter rather than TAuxMensualMedio, again with element before
    ''' scenario.
    ''' </summary>
    Public Function DameGeometriaEmbalse(ByVal CodElemento As Integer) As AQTDataSet.TAuxGeomEmbDataTable

        Return dtaGeometria.GetDataByGeometria(CodElemento, m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Demanda Total Mensual"

    Public Function DameDemandaTotalMensual(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByDemandaTotal(CodElemento, m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Punta Mensual Toma"

    Public Function DamePuntaMensualToma(ByVal CodElemento As Integer) As AQTDataSet.TAuxMensualMedioDataTable

        Return dtaTAuxMensualMedio.GetDataByPuntaMensualToma(CodElemento, m_praCodEscenario)

    End Function

    ''' <summary>
    ''' Hands scenario and element to the adapter's copy query and returns its Integer result
    ''' unchanged. It has no Try, so database errors reach the caller.
    ''' </summary>
    Public Function ConviertePuntaMensualTomaenQMaximo(ByVal CodElemento As Integer) As Integer
        Return dtaTAuxMensualMedio.CopiarPuntaaCaudalMaximo(m_praCodEscenario, CodElemento)
    End Function
#End Region

#Region "Tabla Indicadores"

    ''' <summary>
    ''' The two indicator lists share one adapter and differ only in the named query. Neither takes
    ''' an element code.
    ''' </summary>
    Public Function DameListaIndicadores() As AQTDataSet.IndicAlarmaDataTable

        Return dtaIndicAlarma.GetDataByListaIndicadores(m_praCodEscenario)

    End Function

    Public Function DameListaIndicadoresDemanda() As AQTDataSet.IndicAlarmaDataTable

        Return dtaIndicAlarma.GetDataByListaIndicadoresDemanda(m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Elementos por Tipos"

    ''' <summary>
    ''' Every list method in this region queries the scenario-element table with a different named
    ''' filter, scoped only by the scenario.
    ''' </summary>
    Public Function DameListaAcuiferos() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaAcuiferos(m_praCodEscenario)

    End Function

    Public Function DameListaEmbalses() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaEmbalses(m_praCodEscenario)

    End Function

    Public Function DameListaAportaciones() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaAportaciones(m_praCodEscenario)

    End Function

    Public Function DameListaEmbalsesAportaciones() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaEmbalsesAportaciones(m_praCodEscenario)

    End Function

    Public Function DameListaNudosEmbalses() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaNudosEmbalses(m_praCodEscenario)

    End Function

    Public Function DameListaRetornos() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByListaRetornos(m_praCodEscenario)

    End Function

    Public Function DameListaElemContaPrimerOrden() As AQTDataSet.TAuxEscElemDataTable

        Return dtaEscElem.GetDataByElemContaPrimerOrden(m_praCodEscenario)

    End Function
#End Region

#Region "Tabla Acciones Elementales"

    ''' <summary>
    ''' Lists the actions of the whole scenario, whereas DameAccElem uses the same adapter filtered
    ''' to a single element.
    ''' </summary>
    Public Function DameListaAccElem() As AQTDataSet.TAuxAccElemDataTable

        Return dtaAccElem.GetDataListaAcciones(m_praCodEscenario)

    End Function

#End Region

#Region "Tabla Parámetros de Control"

    Public Function DameListaParamControl() As AQTDataSet.TAuxParContDataTable

        Return dtaParamControl.GetDataListaParamControl(m_praCodEscenario)

    End Function
    ''' <summary>
    ''' Filters the same adapter by element. It passes element before scenario, the reverse of the
    ''' list method above.
    ''' </summary>
    Public Function DameParamControl(ByVal CodElemento As Integer) As AQTDataSet.TAuxParContDataTable

        Return dtaParamControl.GetDataByCodElem(CodElemento, m_praCodEscenario)

    End Function
#End Region

#Region "Tabla ElementosTiposMapa"
    Public Function DameListaElementos() As AQTDataSet.TAuxEscElemDataTable
        Return dtaEscElem.GetDataByListaElementos(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' Uses a separate named query of the same adapter as DameListaElementos.
    ''' </summary>
    Public Function DameListaElementosNoNudoFinal() As AQTDataSet.TAuxEscElemDataTable
        Return dtaEscElem.GetDataByListaElementosNoNudoFinal(m_praCodEscenario)
    End Function
#End Region

#Region "Tabla TiposElemento"
    ''' <summary>
    ''' Returns every element type without a scenario filter, so, as with DameMeses, the result does
    ''' not depend on the loaded scenario.
    ''' </summary>
    Public Function DameListaTiposElementos() As AQTDataSet.TAuxElemTipoDataTable
        Return dtaTiposElem.GetData()
    End Function
#End Region

#Region "Tabla EscElem"
    ''' <summary>
    ''' Inserts the element into the scenario's element table, with the scenario code first. Any
    ''' exception is shown with MsgBox and turned into False, so callers must check the result to
    ''' know whether the row was written.
    ''' </summary>
    Public Function NewEscElemRow(ByVal CodElemento As Integer, ByVal TipoElemento As Integer, _
    ByVal NombreElemento As String, ByVal NudoOrigen As Integer, ByVal NudoDestino As Integer, ByVal NumUser As Integer) As Boolean
        Try

            dtaEscElem.Insert(m_praCodEscenario, _
                              CodElemento, TipoElemento, NombreElemento, NudoOrigen, _
                              NudoDestino, NumUser)

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function
#End Region

#Region "Tabla Acuifero"
    ''' <summary>
    ''' Inserts the aquifer's base row, with fixed starting values after the element and scenario
    ''' codes. The literals are positional, so their order must match the adapter's Insert
    ''' signature.
    ''' </summary>
    Public Function NewAcuiferoRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaAcuifero.Insert(CodElemento, _
                               m_praCodEscenario, _
                               1, _
                               0, 0, -1, 0, 0, 0, 0, _
                               0, 0, 0, 1)

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Tabla TAuxMensualMedio"

    ''' <summary>
    ''' These three monthly series creators delegate to NewTauxMensualMedio. They differ only in the
    ''' type code passed (213, 215 or 212), always with 0 as the last argument.
    ''' </summary>
    Public Function NewAcuiferoRecarga(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 213, 0)

    End Function

    Public Function NewAcuiferoAlfaEvaporacion(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 215, 0)

    End Function

    Public Function NewAcuiferoCaudalAforado(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 212, 0)

    End Function

#End Region

#Region "Tabla AcuifEstadoinicial"
    ''' <summary>
    ''' Creates the initial state vector as NumBloques rows numbered from 1, each with value 0. For
    ''' example, RioRecarga gives rows 1 to 15 and Acuifero2l gives rows 1 to 29. For any other type
    ''' NumBloques keeps its default of 0, the loop never runs, and the method still returns True
    ''' with nothing inserted.
    ''' </summary>
    Public Function NewAcuiferoVectorEstado(ByVal CodElemento As Integer, ByVal Tipo As TipoElemento) As Boolean

        Dim NumBloques As Integer
        Try

            Select Case Tipo
                Case TipoElemento.RioRecarga
                    NumBloques = 15

                Case TipoElemento.Acuifero2l

                    NumBloques = 29
            End Select

            ' Each Insert runs immediately against the database. If one fails partway through, the
            ' earlier rows stay written and the method returns False.
            For i = 1 To NumBloques

                dtaAcuifEstadoInicial.Insert(m_praCodEscenario, _
                                  CodElemento, i, 0)
            Next


            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Tabla Acciones elem"

    ''' <summary>
    ''' The parameter TipoElemento hides the enum of the same name inside this method, which is why
    ''' each Case qualifies it as Data.TipoElemento. Each aquifer type gets numbered actions with a
    ''' description from the resources and zeroed values. Unlisted types insert nothing and still
    ''' return True.
    ''' </summary>
    Public Function NewAcuiferoAccionesElementalesRow(ByVal CodElemento As Integer, ByVal TipoElemento As Integer) As Boolean


        Try
            Select Case TipoElemento
                Case Data.TipoElemento.Acuifero
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 1, My.Resources.AccElemRecargaNeta, 0, 0, 0, 0, 0)
                Case Data.TipoElemento.AcuiferoDetritico
                    ' AcuiferoDetritico is the only type here with two actions, numbered 1 and 2.
                    ' If the second insert throws, the first row remains and False is returned.
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 1, My.Resources.AccElemRecargaLejosManantial, 0, 0, 0, 0, 0)
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 2, My.Resources.AccElemRecargaCercaManantial, 0, 0, 0, 0, 0)
                Case Data.TipoElemento.AcuiferoExplotacion
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 1, My.Resources.AccElemRecargaNeta, 0, 0, 0, 0, 0)
                Case Data.TipoElemento.AcuiferoLluvia
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 1, My.Resources.AccElemRecargaLluvia, 0, 0, 0, 0, 0)
                Case Data.TipoElemento.Acuifero4
                    dtaAccElem.Insert(m_praCodEscenario, CodElemento, 1, My.Resources.AccElemRecargaNeta, 0, 0, 0, 0, 0)
            End Select
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Tabla ParamControl"

    ''' <summary>
    ''' Follows the same pattern as the actions method: parameter numbers start at 1 and rise by one
    ''' within each type, with names from the resources. For example, AcuiferoLluvia inserts five
    ''' rows numbered 1 to 5. This adapter takes the parameter number first and the scenario last.
    ''' </summary>
    Public Function NewAcuiferoParamentrosControlRow(ByVal CodElemento As Integer, ByVal TipoElemento As Integer) As Boolean

        Try
            Select Case TipoElemento
                Case Data.TipoElemento.Acuifero
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                Case Data.TipoElemento.AcuiferoDetritico
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContSalidasAcuifero, m_praCodEscenario)
                Case Data.TipoElemento.AcuiferoExplotacion
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContSalidasAcuifero, m_praCodEscenario)
                Case Data.TipoElemento.AcuiferoLluvia
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContCaudalFinMes, m_praCodEscenario)
                    dtaParamControl.Insert(3, CodElemento, My.Resources.ParContSalidasAcuifero, m_praCodEscenario)
                    dtaParamControl.Insert(4, CodElemento, My.Resources.ParContVolumenCelda1, m_praCodEscenario)
                    dtaParamControl.Insert(5, CodElemento, My.Resources.ParContVolumenCelda2, m_praCodEscenario)
                Case Data.TipoElemento.Acuifero4
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContRelacionRio, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContSalidasAzarbes, m_praCodEscenario)
                    dtaParamControl.Insert(3, CodElemento, My.Resources.ParContEvaporacionEfectiva, m_praCodEscenario)
                    dtaParamControl.Insert(4, CodElemento, My.Resources.ParContVolumenFinMes, m_praCodEscenario)
                ' RioRecarga and Acuifero2l get control parameters here, but they have no case in
                ' NewAcuiferoAccionesElementalesRow, so that method inserts no elementary actions
                ' for them.
                Case Data.TipoElemento.RioRecarga
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContSalidasAlRio, m_praCodEscenario)
                Case Data.TipoElemento.Acuifero2l
                    dtaParamControl.Insert(1, CodElemento, My.Resources.ParContVolumenAlmacenado, m_praCodEscenario)
                    dtaParamControl.Insert(2, CodElemento, My.Resources.ParContSalidasDosRios, m_praCodEscenario)
                    dtaParamControl.Insert(3, CodElemento, My.Resources.ParContSalidasAcuiferoxL, m_praCodEscenario)
                    dtaParamControl.Insert(4, CodElemento, My.Resources.ParContSalidasAcuiferoyD, m_praCodEscenario)
            End Select

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Tabla Aportaciones"

    ''' <summary>
    ''' Uses the values the class fields mDatosAportacionesSimGes and mDatosAportacionesGesCal hold
    ''' when the method is called. CShort throws OverflowException outside -32768..32767, and CInt
    ''' does the same outside Integer range. Both errors fall into the Catch and are reported like
    ''' insert failures.
    ''' </summary>
    Public Function NewAportacionRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaAportaciones.Insert(CInt(mDatosAportacionesSimGes), _
                                   CodElemento, _
                                   m_praCodEscenario, _
                                   CShort(mDatosAportacionesGesCal), _
                                    1)

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Inserts a starting file row for the element with a zero, an empty text and the fixed type
    ''' code 202. In this adapter the scenario code goes last.
    ''' </summary>
    Public Function NewAportacionArchivoRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaTauxArchivos.Insert(CodElemento, _
                                   0, _
                                   "", _
                                   202, _
                                   m_praCodEscenario)

            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

#End Region

#Region "Tabla SimRiskIsoP"

    Public Function DameSimRiskGruposIso() As AQTDataSet.RK_IsopDataTable

        Return dtaRKIsoP.GetDataByGruposIsoP(m_praCodEscenario)

    End Function

    ''' <summary>
    ''' Fills a new table with the central group row for the scenario. When there is none, a row
    ''' with the scenario code, -1000 and 0 is added to this in-memory table only, so Rows(0) always
    ''' exists. That row reaches the database only if its table is later passed to an adapter
    ''' Update, such as through UpdateRKIsoP.
    ''' </summary>
    Public Function DameSimRiskGrupoIsoCentralRow() As AQTDataSet.RK_IsopRow
        Dim TablaRow As New AQTDataSet.RK_IsopDataTable
        dtaRKIsoP.FillByGrupoIsoCentral(TablaRow, m_praCodEscenario)

        If TablaRow.Rows.Count = 0 Then
            TablaRow.AddRK_IsopRow(m_praCodEscenario, -1000, 0)
        End If

        Return TablaRow.Rows(0)

    End Function

    ''' <summary>
    ''' Writes the added, changed and deleted rows held in Elem through the adapter. On failure the
    ''' message is shown and False is returned rather than the exception being rethrown.
    ''' </summary>
    Public Function UpdateRKIsoP(ByVal Elem As AQTDataSet.RK_IsopDataTable) As Boolean
        Try

            dtaRKIsoP.Update(Elem)
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Tabla RKEstadisticas"

    ''' <summary>
    ''' The four SimRisk statistics readers share one query. They differ only in the fixed data type
    ''' code passed third: 703, 701, 704 and 702.
    ''' </summary>
    Public Function DameSimRiskRiesgoDemanda(ByVal CodElemento As Integer) As AQTDataSet.RK_EstadisticasDataTable

        Return dtaRKEstadisticas.GetDataByTipoDato(m_praCodEscenario, CodElemento, 703)

    End Function

    Public Function DameSimRiskRiesgoEmbalse(ByVal CodElemento As Integer) As AQTDataSet.RK_EstadisticasDataTable

        Return dtaRKEstadisticas.GetDataByTipoDato(m_praCodEscenario, CodElemento, 701)

    End Function

    Public Function DameSimRiskCalcProbDemanda(ByVal CodElemento As Integer) As AQTDataSet.RK_EstadisticasDataTable

        Return dtaRKEstadisticas.GetDataByTipoDato(m_praCodEscenario, CodElemento, 704)

    End Function

    Public Function DameSimRiskCalcProbEmbalse(ByVal CodElemento As Integer) As AQTDataSet.RK_EstadisticasDataTable

        Return dtaRKEstadisticas.GetDataByTipoDato(m_praCodEscenario, CodElemento, 702)

    End Function

    ''' <summary>
    ''' Same write-back pattern as UpdateRKIsoP, applied to the statistics table.
    ''' </summary>
    Public Function UpdateRKEstadisticas(ByVal Elem As AQTDataSet.RK_EstadisticasDataTable) As Boolean
        Try

            dtaRKEstadisticas.Update(Elem)
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

#End Region

#Region "Tabla DemandaConsumo por reserva"

    ''' <summary>
    ''' Reads the historical monthly table for the scenario with the fixed type code 202, the same
    ''' code that NewAportacionArchivoRow stores.
    ''' </summary>
    Public Function DameSimRiskApo() As AQTDataSet.TAuxMensualHistorDataTable

        Return dtaApoHisto.GetDataBySimRiskApo(m_praCodEscenario, 202)

    End Function

    ''' <summary>
    ''' Narrows the values to one year and month, with the fixed code 201. The conversions run
    ''' outside any Try: CShort throws OverflowException for a year above 32767, and CByte throws
    ''' for a month outside 0..255, and both exceptions reach the caller.
    ''' </summary>
    Public Function DameSimRiskEmbalse(ByVal annio As Integer, ByVal mes As Integer) As AQTDataSet.TAuxMensualHistorDataTable

        Return dtaApoHisto.GetDataBySimRiskEmbalse(m_praCodEscenario, 201, CShort(annio), CByte(mes))

    End Function

#End Region

End Class
