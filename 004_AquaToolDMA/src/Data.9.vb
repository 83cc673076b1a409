Partial Public Class Data

#Region "Calidad datos generales"
    ''' <summary>
    ''' Runs a fresh query on every call, filtered by the open scenario's code.
    ''' CalidadDameContaminantesActivos and CalidadDGOxigeno read Rows(0) of the result, so they
    ''' throw an IndexOutOfRangeException if the scenario has no general quality row.
    ''' </summary>
    Public Function DameDatosGeneralesCalidad() As AQTDataSet.MC_DatosGeneralesDataTable
        Return dtaMC_DatosGenerales.GetDataBy(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' Like AbrirEscenario, the GesCal file names are taken only when there is exactly one row.
    ''' </summary>
    Public Function UpdateDatosGeneralesCalidad(ByVal elem As AQTDataSet.MC_DatosGeneralesDataTable) As Boolean
        Try
            ' The table adapter's Update writes the added, changed and deleted rows of elem to the
            ' database before the cached values below are refreshed.
            dtaMC_DatosGenerales.Update(elem)
            If elem.Rows.Count = 1 Then
                ' The class keeps the row in m_MCDatosGenerales and copies its ArchResul and
                ' ArchAport into praArchGescal and praArchAportGescal, so these fields match what
                ' was just saved.
                m_MCDatosGenerales = elem.Rows(0)
                praArchGescal = m_MCDatosGenerales.ArchResul
                praArchAportGescal = m_MCDatosGenerales.ArchAport
            End If
            Return True
        Catch ex As Exception
            ' Errors are shown to the user in a message box and reported as False instead of being
            ' thrown. Every Update method in this class does the same.
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function DameCalidadArchivosSimulacion() As AQTDataSet.MC_ArchivosSimulacionDataTable
        Return dtaMCArchivosSimulacion.GetDataBy(m_praCodEscenario)
    End Function

    Public Function UpdateCalidadArchivosSimulacion(ByVal elem As AQTDataSet.MC_ArchivosSimulacionDataTable) As Boolean
        Try
            dtaMCArchivosSimulacion.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Calidad contaminantes"
    Public Function CalidadDameContaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        ' Returns every contaminant of the open scenario, both reserved and user-defined.
        ' CalidadDameContaminantesActivos starts from this table and filters it.
        Return dtaMCDatosGeneralesContaminantes.GetDataByContaminantes(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' The contaminants defined by the user (IdCont above 9).
    ''' </summary>
    Public Function CalidadDameContaminantesEspecificos() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Return dtaMCDatosGeneralesContaminantes.GetDataByContaminantesEspecificos(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' The contaminants GesCal simulates: those of the user, and the reserved ones (IdCont 1 to 9)
    ''' whose filter matches a process switched on in the general quality data.
    ''' </summary>
    Public Function CalidadDameContaminantesActivos() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        ' The table is a fresh copy. Rows are removed only from this in-memory copy, with
        ' Rows.Remove rather than Delete, so a later Update of it deletes nothing in the database.
        Dim tblCont As AQTDataSet.MCDatosGeneralesContaminantesDataTable = CalidadDameContaminantes()
        ' This needs the scenario's general quality row. If there is none, Rows(0) throws.
        Dim General As AQTDataSet.MC_DatosGeneralesRow = DameDatosGeneralesCalidad.Rows(0)
        ' Select() returns an array snapshot, so rows can be removed from tblCont inside the loop.
        ' Enumerating tblCont.Rows directly would throw once the collection changed.
        For Each rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow In tblCont.Select()
            ' For example, a reserved contaminant with IdCont 3 whose only filter is filtroModOD
            ' is kept while ModOD is on and dropped when it is off. A contaminant with IdCont 10
            ' or above is never dropped.
            If rowCont.IdCont <= 9 AndAlso Not ((rowCont.filtroModTemp AndAlso General.ModTemper) OrElse (rowCont.filtroModOD AndAlso General.ModOD) _
                OrElse (rowCont.filtroModNitrogeno AndAlso General.ModNitrogeno) OrElse (rowCont.filtroModFito AndAlso General.ModFito)) Then
                tblCont.Rows.Remove(rowCont)
            End If
        Next
        Return tblCont
    End Function

    Public Function UpdateCalidadContaminantes(ByVal elem As AQTDataSet.MCDatosGeneralesContaminantesDataTable) As Boolean
        Try
            dtaMCDatosGeneralesContaminantes.Update(elem)
            ' This runs after Update, and Select with a filter returns only current rows, so
            ' deleted contaminants are not renamed. If NombrarTipoDato throws, the contaminants
            ' are already saved but the function returns False.
            For Each rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow In elem.Select("IdCont > 9")
                dtaMCDatosGeneralesContaminantes.NombrarTipoDato(rowCont.IdCont, rowCont.NombreContaminante)
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each Borrar method removes the contaminant from one table only, and only for the open
    ''' scenario. None of them touches the other tables.
    ''' </summary>
    Public Sub BorrarContaminanteMCCondIni(ByVal IdCont As Integer)
        dtaMCCondIniciales.BorrarContaminante(m_praCodEscenario, IdCont)
    End Sub

    Public Sub BorrarContaminanteMCDepuracion(ByVal IdCont As Integer)
        dtaMCDepuracion.BorrarContaminante(m_praCodEscenario, IdCont)
    End Sub

    Public Sub BorrarContaminanteMCCargaDifusa(ByVal IdCont As Integer)
        dtaMCCargaDifusa.BorrarContaminante(m_praCodEscenario, IdCont)
    End Sub

    Public Sub BorrarContaminanteMC1erOrden(ByVal IdCont As Integer)
        dtaMCCtte1Orden.BorrarContaminante(m_praCodEscenario, IdCont)
    End Sub

    Public Sub BorrarContaminanteConcentracionesToxicos(ByVal IdCont As Integer)
        dtaMCTX_Concentraciones.BorrarContaminante(m_praCodEscenario, IdCont)
    End Sub
#End Region

#Region "Calidad elementos"
    Public Function CalidadDameDatosGeneralesConducciones(ByVal CodElemento As Integer) As AQTDataSet.MC_DGConduccionesDataTable
        ' The argument order differs between adapters. The DG adapters take the element code first
        ' and the scenario second, while the temperature, oxygen and other MC adapters take the
        ' scenario first.
        Return dtaDGConducciones.GetDataBy(CodElemento, m_praCodEscenario)
    End Function

    Public Function CalidadDameDatosGeneralesEmbalses(ByVal CodElemento As Integer) As AQTDataSet.MC_DGEmbalsesDataTable
        Return dtaDGEmbalses.GetDataBy(CodElemento, m_praCodEscenario)
    End Function

    ''' <summary>
    ''' Capa -1 gives the epilimnion row of a reservoir and 0 its hypolimnion row; -2 gives every
    ''' row of the element (a conduit has only one).
    ''' </summary>
    Public Function CalidadMCTemperatura(ByVal CodElemento As Integer, ByVal Capa As Integer) As AQTDataSet.MC_TemperaturaDataTable
        Return dtaMCTemperatura.GetDataBy(m_praCodEscenario, CodElemento, Capa)
    End Function

    Public Function CalidadDameMCOxigenoDisuelto(ByVal CodElemento As Integer) As AQTDataSet.MC_OxigenoDisueltoDataTable
        Return dtaMCOxigeno.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    ''' <summary>
    ''' One row per parameter of MC_OxigenoDisuelto listed in MC_TAuxTablas whose process is switched
    ''' on in the general quality data, with its label, value, units and column name.
    ''' </summary>
    Public Function CalidadDGOxigeno(ByVal CodElemento As Integer, ByVal Oxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable) As AQTDataSet.DatosCalidadDataTable
        ' The columns are filled by position: label, value, units, then the source column name.
        ' UpdateCalidadOxigeno reads that last column back.
        Dim Datos As New AQTDataSet.DatosCalidadDataTable
        Dim General As AQTDataSet.MC_DatosGeneralesRow = DameDatosGeneralesCalidad.Rows(0)
        ' GetData loads every auxiliary row. The table and process filters are applied here in
        ' memory.
        For Each Parametro As AQTDataSet.MC_TAuxTablasRow In dtaMCtAux.GetData
            ' No temperature filter is checked here. For example, a parameter with only
            ' filtroModNitrogeno set is listed only while ModNitrogeno is on.
            If Parametro.NombreTabla = "MC_OxigenoDisuelto" AndAlso ((Parametro.filtroModOD AndAlso General.ModOD) _
                OrElse (Parametro.filtroModNitrogeno AndAlso General.ModNitrogeno) OrElse (Parametro.filtroModFito AndAlso General.ModFito)) Then
                ' The value is read by column name from the element's first oxygen row, so Oxigeno
                ' must already hold that row or the indexer throws.
                Datos.Rows.Add(Parametro.Etiqueta, Oxigeno(0)(Parametro.NombreCampo), Parametro.Unidades, Parametro.NombreCampo)
            End If
        Next
        Return Datos
    End Function

    ''' <summary>
    ''' Writes the values edited in the parameter list back into the element's oxygen row and saves
    ''' it.
    ''' </summary>
    Public Function UpdateCalidadOxigeno(ByVal CodElemento As Integer, ByVal Datos As AQTDataSet.DatosCalidadDataTable, ByVal Oxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable) As Boolean
        Try
            ' Only the columns listed in Datos are overwritten. The other columns of the oxygen
            ' row keep their values.
            For Each Parametro As AQTDataSet.DatosCalidadRow In Datos
                ' Columnane holds the column name that CalidadDGOxigeno stored, so each edited
                ' value returns to the column it was read from.
                Oxigeno(0)(Parametro.Columnane) = Parametro("Valor")
            Next
            dtaMCOxigeno.Update(Oxigeno)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function CalidadDameMCContaArbitrarios(ByVal CodElemento As Integer) As AQTDataSet.MC_ContaminantesArbitrariosDataTable
        Return dtaMCContaArbitrarios.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function CalidadDameCondIniciales(ByVal CodElemento As Integer) As AQTDataSet.MC_CondInicialDataTable
        Return dtaMCCondIniciales.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function CalidadDameContaminacionDifusa(ByVal CodElemento As Integer) As AQTDataSet.MC_ContaminacionDifusaDataTable
        Return dtaMCContaDifusa.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function CalidadDameMCDepuracion(ByVal CodElemento As Integer) As AQTDataSet.MC_DepuracionDataTable
        Return dtaMCDepuracion.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function UpdateCalidadDGConducciones(ByVal CodElemento As Integer, ByVal elem As AQTDataSet.MC_DGConduccionesDataTable) As Boolean
        Try
            dtaDGConducciones.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadDGEmbalses(ByVal CodElemento As Integer, ByVal elem As AQTDataSet.MC_DGEmbalsesDataTable) As Boolean
        Try
            dtaDGEmbalses.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadMCTemperatura(ByVal elem As AQTDataSet.MC_TemperaturaDataTable) As Boolean
        Try
            dtaMCTemperatura.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadMCContaArbitrarios(ByVal elem As AQTDataSet.MC_ContaminantesArbitrariosDataTable) As Boolean
        Try
            dtaMCContaArbitrarios.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadCondIniciales(ByVal elem As AQTDataSet.MC_CondInicialDataTable) As Boolean
        Try
            dtaMCCondIniciales.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadMCContaminacionDifusa(ByVal elem As AQTDataSet.MC_ContaminacionDifusaDataTable) As Boolean
        Try
            dtaMCContaDifusa.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadMCDepuracion(ByVal elem As AQTDataSet.MC_DepuracionDataTable) As Boolean
        Try
            dtaMCDepuracion.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

#Region "Calidad tóxicos"
    Public Function CalidadDameDatosGeneralesToxicos() As AQTDataSet.MCTX_DatosGeneralesDataTable
        ' Besides serving editors, this list drives NewMCTX_ConcentracionesRows and
        ' NewMCTX_ToxicosRows when they add one row per toxic.
        Return dtaMCTX_DatosGenerales.GetDataBy(m_praCodEscenario)
    End Function

    Public Function UpdateDatosGeneralesToxicos(ByVal elem As AQTDataSet.MCTX_DatosGeneralesDataTable) As Boolean
        Try
            dtaMCTX_DatosGenerales.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function CalidadDameConcentracionesToxicos(ByVal CodElemento As Integer) As AQTDataSet.MCTX_ConcentracionesDataTable
        Return dtaMCTX_Concentraciones.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function CalidadDameToxicosSolidosSuspendidos(ByVal CodElemento As Integer) As AQTDataSet.MCTX_SolidosSuspDataTable
        Return dtaMCTX_SolidosSusp.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function CalidadDameToxicosToxicos(ByVal CodElemento As Integer) As AQTDataSet.MCTX_ToxicosDataTable
        Return dtaMCTX_Toxicos.GetDataBy(m_praCodEscenario, CodElemento)
    End Function

    Public Function UpdateCalidadConcentracionesToxicos(ByVal elem As AQTDataSet.MCTX_ConcentracionesDataTable) As Boolean
        Try
            dtaMCTX_Concentraciones.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadToxicosSolidosSuspendidos(ByVal elem As AQTDataSet.MCTX_SolidosSuspDataTable) As Boolean
        Try
            dtaMCTX_SolidosSusp.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function UpdateCalidadToxicosToxicos(ByVal elem As AQTDataSet.MCTX_ToxicosDataTable) As Boolean
        Try
            dtaMCTX_Toxicos.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same IdCont rule as NewMC_ContaminantesArbitrariosRowsB: 0 or more adds that toxic, a
    ''' negative value adds one row per toxic of the scenario. Failed inserts are skipped.
    ''' </summary>
    Public Function NewMCTX_ConcentracionesRows(ByVal CodElemento As Integer, Optional ByVal IdCont As Integer = -1) As Boolean
        On Error Resume Next
        If IdCont > -1 Then
            ' A new concentration starts at 0. Insert writes straight to the database, so no
            ' Update call is needed.
            dtaMCTX_Concentraciones.Insert(m_praCodEscenario, CodElemento, IdCont, 0)
        Else
            Dim rowCont As AQTDataSet.MCTX_DatosGeneralesRow
            ' One Insert runs per toxic row of the scenario. With On Error Resume Next, a failing
            ' Insert moves on to the next toxic.
            For Each rowCont In CalidadDameDatosGeneralesToxicos()
                dtaMCTX_Concentraciones.Insert(m_praCodEscenario, CodElemento, rowCont.idCont, 0)
            Next rowCont
        End If

        ' The result is True whether or not any insert succeeded.
        Return True
    End Function

    Public Function NewMCTX_ToxicosRows(ByVal CodElemento As Integer, Optional ByVal IdCont As Integer = -1) As Boolean
        On Error Resume Next
        If IdCont > -1 Then
            ' This follows the same IdCont rule as NewMCTX_ConcentracionesRows, and every numeric
            ' field starts at 0.
            dtaMCTX_Toxicos.Insert(m_praCodEscenario, CodElemento, IdCont, 0, 0, 0, 0, 0)
        Else
            Dim rowCont As AQTDataSet.MCTX_DatosGeneralesRow
            For Each rowCont In CalidadDameDatosGeneralesToxicos()
                dtaMCTX_Toxicos.Insert(m_praCodEscenario, CodElemento, rowCont.idCont, 0, 0, 0, 0, 0)
            Next rowCont
        End If

        Return True
    End Function

    Public Function NewMCTX_SolidosSuspRows(ByVal CodElemento As Integer) As Boolean
        On Error Resume Next
        ' Only one row per element is inserted here, not one per toxic.
        dtaMCTX_SolidosSusp.Insert(m_praCodEscenario, CodElemento, 0, 0, 0, 0, 0, 0)

        Return True
    End Function
#End Region

#Region "Curvas de modulación"
    Public Function DameCurvasEscenario() As AQTDataSet.MC_curvasModulacionDataTable
        ' Each call returns a new table read from the database for the open scenario.
        Return dtaMCCurva.GetDataBy(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' A new table on each call, so that combos filled from it do not share their position.
    ''' </summary>
    Public Function DameListaCurvasDeEscenario() As AQTDataSet.MC_curvasModulacionDataTable
        Return DameCurvasEscenario()
    End Function

    ''' <summary>
    ''' The id a new curve of the scenario takes: one more than the highest in use.
    ''' </summary>
    Public Function DameCurvaModulacionMaxId() As Integer
        ' Compute runs over the scenario's curves only. With no curves, Max returns DBNull, which
        ' gives 1. With ids 1, 2 and 5 the result is 6, so gaps are never reused.
        Dim Maximo As Object = DameCurvasEscenario.Compute("Max(id)", "")
        If IsDBNull(Maximo) Then Return 1
        Return CInt(Maximo) + 1
    End Function

    Public Function UpdateCurvaModulacion(ByVal elem As AQTDataSet.MC_curvasModulacionDataTable) As Boolean
        Try
            dtaMCCurva.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Public Function CalidadEstaUsadaLaCurvaTemporal(ByVal idCurva As Integer) As Boolean
        ' This only checks: no row is changed and nothing is saved.
        Return CurvaTemporal(idCurva, False)
    End Function

    ''' <summary>
    ''' Every parameter of the scenario that uses the curve is left with no curve (-1).
    ''' </summary>
    Public Sub CalidadDesAsignarCurvaTemporal(ByVal idCurva As Integer)
        CurvaTemporal(idCurva, True)
    End Sub

    ''' <summary>
    ''' Looks for the curve in the curve columns of the temperature, dissolved oxygen and reservoir
    ''' tables of the active scenario; with Desasignar the columns that use it are set to -1 and
    ''' saved.
    ''' </summary>
    Private Function CurvaTemporal(ByVal idCurva As Integer, ByVal Desasignar As Boolean) As Boolean
        Dim Usada As Boolean = False
        ' GetData loads every row of all three tables for every scenario. The scenario filter is
        ' applied later, in Select.
        Dim Temperatura As AQTDataSet.MC_TemperaturaDataTable = dtaMCTemperatura.GetData
        Dim Oxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable = dtaMCOxigeno.GetData
        Dim Embalses As AQTDataSet.MC_DGEmbalsesDataTable = dtaDGEmbalses.GetData
        ' The list covers the curve columns of all three tables together. A name that a table
        ' lacks is skipped by the Contains check below.
        Dim Columnas() As String = {"numeroCurva", "ncHSW", "ncTaire", "ncHumRel", "ncNub", "ncVelViento", _
                                    "ncVariacRadAtm", "ncVariacFotop", "ncVariacVelocVto", _
                                    "NumCurvaDisp", "ncQentEpi", "ncQsalEpi", "ncTermoclina"}

        For Each Tabla As DataTable In New DataTable() {Temperatura, Oxigeno, Embalses}
            ' Select returns an array of rows, so editing their values inside the loop is allowed.
            For Each Fila As DataRow In Tabla.Select("CodEscenario = " & m_praCodEscenario)
                For Each Columna As String In Columnas
                    ' DBNull is checked first because comparing DBNull with an integer throws. For
                    ' example, a temperature row with ncTaire = 4 and idCurva 4 counts as a use.
                    If Tabla.Columns.Contains(Columna) AndAlso Not IsDBNull(Fila(Columna)) AndAlso Fila(Columna) = idCurva Then
                        Usada = True
                        ' The loops never stop early, so in unassign mode every use in every table
                        ' is cleared, not just the first one.
                        If Desasignar Then Fila(Columna) = -1
                    End If
                Next
            Next
        Next

        ' Only unassign mode saves. Update writes only the rows that changed, and any database
        ' error propagates to the caller because there is no Try here.
        If Desasignar Then
            dtaMCTemperatura.Update(Temperatura)
            dtaMCOxigeno.Update(Oxigeno)
            dtaDGEmbalses.Update(Embalses)
        End If
        Return Usada
    End Function
#End Region

End Class
