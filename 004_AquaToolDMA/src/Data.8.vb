Partial Public Class Data

#Region "Escenarios"
    ''' <summary>
    ''' Shows every scenario but the active one and returns the row chosen, or Nothing when the
    ''' dialog is closed without accepting.
    ''' </summary>
    Public Function SeleccionarEscenario() As AQTDataSet.EscenarioRow
        ' The same default form instance serves both this call and EliminarEscenario, and the sign
        ' of the code is the only setup that differs between them. With active scenario 3, this
        ' call passes -3 and EliminarEscenario passes 3.
        My.Forms.SeleccionarEscenario.CodEscenario = -m_praCodEscenario
        ' Only an OK result yields a row. Cancel, Yes or any other result falls through to
        ' Nothing.
        If My.Forms.SeleccionarEscenario.ShowDialog(Main) = DialogResult.OK Then
            ' The row is read after ShowDialog returns; a form shown modally is hidden, not
            ' disposed, when it closes, so its properties stay readable.
            Return My.Forms.SeleccionarEscenario.RowEscenario
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The pending changes of the whole scenario table go through the dtEscenarios adapter. A
    ''' database error is shown in a message box and reported as False rather than thrown, so
    ''' callers must check the result. The Update functions below follow the same pattern, each with
    ''' its own adapter.
    ''' </summary>
    Public Function UpdateListaEscenarios(ByVal elem As AQTDataSet.EscenarioDataTable) As Boolean
        Try
            dtEscenarios.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists the scenarios other than the active one with the delete button shown. The scenario
    ''' chosen with that button loses its rows in every table of the project.
    ''' </summary>
    Public Sub EliminarEscenario()
        My.Forms.SeleccionarEscenario.CodEscenario = m_praCodEscenario
        ' Only Yes continues. A plain selection (OK) or a cancel leaves every table untouched.
        If My.Forms.SeleccionarEscenario.ShowDialog(Main) <> DialogResult.Yes Then Exit Sub

        Dim vRowEscenario As AQTDataSet.EscenarioRow = My.Forms.SeleccionarEscenario.RowEscenario
        ' A Yes with no row chosen deletes nothing.
        If vRowEscenario Is Nothing Then Exit Sub
        ' The code is copied while the row is still readable, because after Delete the current
        ' values of a DataRow can no longer be read.
        Dim CodEscenario As Integer = vRowEscenario.CodEscenario

        ' Each adapter deletes by scenario code on its own, with no transaction around the series.
        ' If one call throws, the exception leaves the sub: the tables already cleared stay
        ' cleared, and the scenario row and the counter remain as they were.
        dtaAcuifero.BorrarEscenario(CodEscenario)
        dtaAcuifAutovalores.BorrarEscenario(CodEscenario)
        dtaAcuifEstadoInicial.BorrarEscenario(CodEscenario)
        dtaAcuifMatrizPaso.BorrarEscenario(CodEscenario)
        dtaAcuifAEPozos.BorrarEscenario(CodEscenario)
        dtaParamControl.BorrarEscenario(CodEscenario)
        dtaAportaciones.BorrarEscenario(CodEscenario)
        dtaBombeosAdic.BorrarEscenario(CodEscenario)
        dtaCentralHidro.BorrarEscenario(CodEscenario)
        dtaConduccion.BorrarEscenario(CodEscenario)
        dtaDemanda.BorrarEscenario(CodEscenario)
        dtaRetorno.BorrarEscenario(CodEscenario)
        dtaEmbalse.BorrarEscenario(CodEscenario)
        dtaGeometria.BorrarEscenario(CodEscenario)
        dtaIndicAlarma.BorrarEscenario(CodEscenario)
        dtaIndicIAEmbalses.BorrarEscenario(CodEscenario)
        dtaIndicIACoef.BorrarEscenario(CodEscenario)
        dtaRecarga.BorrarEscenario(CodEscenario)
        dtaAccElem.BorrarEscenario(CodEscenario)
        dtaTauxArchivos.BorrarEscenario(CodEscenario)
        ' The scenario's element list (TAuxEscElem) is cleared in the middle of the series, after
        ' the element data tables listed before it.
        dtaEscElem.BorrarEscenario(CodEscenario)
        dtaTAuxMensualHistorico.BorrarEscenario(CodEscenario)
        dtaTAuxMensualMedio.BorrarEscenario(CodEscenario)
        dtaToma.BorrarEscenario(CodEscenario)
        dtaArchivosSimulacion.BorrarEscenario(CodEscenario)
        dtaInfoAnex.BorrarEscenario(CodEscenario)
        dtaMCCtte1Orden.BorrarEscenario(CodEscenario)
        dtaMCCurva.BorrarEscenario(CodEscenario)
        dtaMCDatosGeneralesContaminantes.BorrarEscenario(CodEscenario)
        dtaMC_DatosGenerales.BorrarEscenario(CodEscenario)
        dtaMCDepuracion.BorrarEscenario(CodEscenario)
        dtaDGConducciones.BorrarEscenario(CodEscenario)
        dtaDGEmbalses.BorrarEscenario(CodEscenario)
        dtaMCOxigeno.BorrarEscenario(CodEscenario)
        dtaMCCargaDifusa.BorrarEscenario(CodEscenario)
        dtaMCTemperatura.BorrarEscenario(CodEscenario)
        dtaMCCondIniciales.BorrarEscenario(CodEscenario)
        dtaMCArchivosSimulacion.BorrarEscenario(CodEscenario)
        dtaMCTX_DatosGenerales.BorrarEscenario(CodEscenario)
        dtaMCTX_Concentraciones.BorrarEscenario(CodEscenario)
        dtaMCTX_SolidosSusp.BorrarEscenario(CodEscenario)
        dtaMCTX_Toxicos.BorrarEscenario(CodEscenario)
        dtaRKEstadisticas.BorrarEscenario(CodEscenario)
        dtaRKIsoP.BorrarEscenario(CodEscenario)
        ' The GIS layers and their links to model elements go as well, so no layer rows of the
        ' removed scenario remain.
        dtaGisCapas.BorrarEscenario(CodEscenario)
        dtaGis2Simges.BorrarEscenario(CodEscenario)

        ' The scenario row is deleted only after every dependent table has been cleared, so a
        ' failure earlier in the series never leaves child rows without their scenario.
        vRowEscenario.Delete()
        ' Passing the single row sends only its deletion to the database. Unlike
        ' UpdateListaEscenarios, this call has no Try, so an error propagates to the caller.
        dtEscenarios.Update(vRowEscenario)
        ' The count is kept in step without re-reading the table; for example, 4 scenarios become
        ' 3.
        m_praNumEscenarios = m_praNumEscenarios - 1
        ' Flags the project as changed.
        SinCambios = False
    End Sub
#End Region

#Region "Esquema Físico"
    ''' <summary>
    ''' Removes the rows of the element from every table keyed by element in the active scenario,
    ''' whatever its type, so that its code can be used again.
    ''' </summary>
    Public Sub BorraElemento(ByVal CodElemento As Integer, ByVal TipoElemento As Integer)
        ' All deletions share one Try. The first adapter that fails stops the rest and shows a
        ' critical message, and the sub then returns normally, so the caller cannot tell whether
        ' the element was fully removed.
        Try
            ' The element's entry in the scenario list is removed first; if this call fails, none
            ' of the other tables are touched.
            dtaEscElem.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAcuifero.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAcuifAutovalores.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAcuifEstadoInicial.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAcuifMatrizPaso.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAcuifAEPozos.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAccElem.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaParamControl.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaAportaciones.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaTauxArchivos.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaBombeosAdic.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaCentralHidro.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaConduccion.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaDemanda.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaRetorno.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaEmbalse.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaGeometria.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaRecarga.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaToma.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaTAuxMensualMedio.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaTAuxMensualHistorico.BorrarElemento(m_praCodEscenario, CodElemento)
            ' Attached information is removed through BorrarAdjunto rather than BorrarElemento,
            ' keyed by the same scenario and element codes.
            dtaInfoAnex.BorrarAdjunto(m_praCodEscenario, CodElemento)
            dtaMCCtte1Orden.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCCargaDifusa.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCCondIniciales.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCDepuracion.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaDGConducciones.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaDGEmbalses.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCOxigeno.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCTemperatura.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCTX_Concentraciones.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCTX_SolidosSusp.BorrarElemento(m_praCodEscenario, CodElemento)
            dtaMCTX_Toxicos.BorrarElemento(m_praCodEscenario, CodElemento)
            ' Tables cleared per scenario in EliminarEscenario but not listed here, such as
            ' GisCapas, GistoSimGes, ArchivosSimulacion and IndicAlarma, keep their rows for this
            ' element code.
            dtaRKEstadisticas.BorrarElemento(m_praCodEscenario, CodElemento)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Saves every pending change of the element list of the scenario through dtaEscElem.
    ''' </summary>
    Public Function UpdateEscElem(ByVal elem As AQTDataSet.TAuxEscElemDataTable) As Boolean
        Try
            dtaEscElem.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This overload sends only the change of the one row given, leaving other edited rows of its
    ''' table pending.
    ''' </summary>
    Public Function UpdateEscElemRow(ByVal elem As AQTDataSet.TAuxEscElemRow) As Boolean
        Try
            dtaEscElem.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Elementos"
    ''' <summary>
    ''' Saves a single aquifer row through dtaAcuifero, the same adapter that BorraElemento and
    ''' EliminarEscenario use to delete aquifer rows.
    ''' </summary>
    Public Function UpdateAcuiferoRow(ByVal elem As AQTDataSet.AcuiferosRow) As Boolean
        Try
            dtaAcuifero.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' TAuxAccElem is also the table whose rows the BombeoAdicional form lists in its action combo,
    ''' filtered by CodAcu, so the pumping combos show only what has been saved or loaded here.
    ''' </summary>
    Public Function UpdateAcuiferoAccionesElementales(ByVal elem As AQTDataSet.TAuxAccElemDataTable) As Boolean
        Try
            dtaAccElem.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the whole table of aquifer pumping-well data through dtaAcuifAEPozos.
    ''' </summary>
    Public Function UpdateAcuiferoAEPozos(ByVal elem As AQTDataSet.AcuifAEPozosDataTable) As Boolean
        Try
            dtaAcuifAEPozos.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the aquifer eigenvalue table through dtaAcuifAutovalores.
    ''' </summary>
    Public Function UpdateAcuiferoAutovalores(ByVal elem As AQTDataSet.AcuifAutovaloresDataTable) As Boolean
        Try
            dtaAcuifAutovalores.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the initial state table of aquifers through dtaAcuifEstadoInicial.
    ''' </summary>
    Public Function UpdateAcuiferoEstadoInicial(ByVal elem As AQTDataSet.AcuifEstadoInicialDataTable) As Boolean
        Try
            dtaAcuifEstadoInicial.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the step matrix table through dtaAcuifMatrizPaso.
    ''' </summary>
    Public Function UpdateAcuiferoMatrizDePaso(ByVal elem As AQTDataSet.AcuifMatrizdePasoDataTable) As Boolean
        Try
            dtaAcuifMatrizPaso.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' TAuxParCont is the table behind the control parameter combo of the BombeoAdicional form.
    ''' There, a positive code enables the threshold field.
    ''' </summary>
    Public Function UpdateAcuiferoParametrosControl(ByVal elem As AQTDataSet.TAuxParContDataTable) As Boolean
        Try
            dtaParamControl.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single inflow row through dtaAportaciones.
    ''' </summary>
    Public Function UpdateAportacionRow(ByVal elem As AQTDataSet.AportacionRow) As Boolean
        Try
            dtaAportaciones.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Goes through dtaAportacionesArchivo, an adapter that neither BorraElemento nor
    ''' EliminarEscenario calls.
    ''' </summary>
    Public Function UpdateAportacionArchivoRow(ByVal elem As AQTDataSet.AportacionArchivoRow) As Boolean
        Try
            dtaAportacionesArchivo.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Can save the BombeosAdicRow that the BombeoAdicional form edits, since that form's bindings
    ''' write straight into the row.
    ''' </summary>
    Public Function UpdateBombeoAdicionalRow(ByVal elem As AQTDataSet.BombeosAdicRow) As Boolean
        Try
            dtaBombeosAdic.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single hydroelectric plant row through dtaCentralHidro.
    ''' </summary>
    Public Function UpdateCentralHidroRow(ByVal elem As AQTDataSet.CentralHidroRow) As Boolean
        Try
            dtaCentralHidro.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single conduction row through dtaConduccion.
    ''' </summary>
    Public Function UpdateConduccionRow(ByVal elem As AQTDataSet.ConduccionesRow) As Boolean
        Try
            dtaConduccion.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single consumptive demand row through dtaDemanda.
    ''' </summary>
    Public Function UpdateDemandaRow(ByVal elem As AQTDataSet.DemandaConsRow) As Boolean
        Try
            dtaDemanda.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single reservoir row through dtaEmbalse.
    ''' </summary>
    Public Function UpdateEmbalseRow(ByVal elem As AQTDataSet.EmbalsesRow) As Boolean
        Try
            dtaEmbalse.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the whole reservoir geometry table (TAuxGeomEmb) through dtaGeometria.
    ''' </summary>
    Public Function UpdateGeometriaEmbalse(ByVal elem As AQTDataSet.TAuxGeomEmbDataTable) As Boolean
        Try
            dtaGeometria.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single artificial recharge row through dtaRecarga.
    ''' </summary>
    Public Function UpdateRecargaRow(ByVal elem As AQTDataSet.RecargaArtifRow) As Boolean
        Try
            dtaRecarga.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a single demand intake row through dtaToma.
    ''' </summary>
    Public Function UpdateTomaRow(ByVal elem As AQTDataSet.TomaDemandaRow) As Boolean
        Try
            dtaToma.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the monthly mean series through dtaTAuxMensualMedio.
    ''' </summary>
    Public Function UpdateTauxMensualMedio(ByVal elem As AQTDataSet.TAuxMensualMedioDataTable) As Boolean
        Try
            dtaTAuxMensualMedio.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the monthly historical series through dtaTAuxMensualHistorico.
    ''' </summary>
    Public Function UpdatetauxMensualHistorico(ByVal elem As AQTDataSet.TAuxMensualHistorDataTable) As Boolean
        Try
            dtaTAuxMensualHistorico.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Reglas de operación"
    ''' <summary>
    ''' Saves the alarm indicator table through dtaIndicAlarma. Its rows are removed per scenario in
    ''' EliminarEscenario, but not per element in BorraElemento.
    ''' </summary>
    Public Function UpdateIndicadoresAlarma(ByVal elem As AQTDataSet.IndicAlarmaDataTable) As Boolean
        Try
            dtaIndicAlarma.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the table linking indicators to reservoirs through dtaIndicIAEmbalses.
    ''' </summary>
    Public Function UpdateIndicadoresElementos(ByVal elem As AQTDataSet.TAuxIAEmbalsesDataTable) As Boolean
        Try
            dtaIndicIAEmbalses.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves the volume-to-coefficient table of the indicators through dtaIndicIACoef.
    ''' </summary>
    Public Function UpdateIndicadoresCurvas(ByVal elem As AQTDataSet.TAuxIAVolCoefDataTable) As Boolean
        Try
            dtaIndicIACoef.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

End Class
