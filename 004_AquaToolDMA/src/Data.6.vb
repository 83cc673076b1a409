' Creates the default records for a newly added element in the scenario held in m_praCodEscenario,
' by calling Insert on table adapters with fixed literal values. Many methods hand off to
' NewTauxMensualMedio, which writes twelve monthly rows of one type code that all hold the same
' value. Methods wrapped in Try show a failure with MsgBox and return False. The unwrapped methods
' let exceptions reach the caller, while the On Error Resume Next methods skip failures and always
' return True. The contaminant methods insert either one row for a given id or one row per
' contaminant that a query returns for the scenario.
Partial Public Class Data

    ''' <summary>
    ''' Inserts one row, passing CodAcuif and CodElemento alongside the scenario. If the insert
    ''' throws, the message is shown, no row is added and False is returned.
    ''' </summary>
    Public Function NewBombeoRow(ByVal CodElemento As Integer, ByVal CodAcuif As Integer) As Boolean

        Try
            dtaBombeosAdic.Insert(0, 0, 1, 1, CodAcuif, CodElemento, m_praCodEscenario, -1, -1)
            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Writes a single row of fixed defaults in which CodElemento and the scenario are the last
    ''' values but one. Insert arguments are positional, so any change must follow the adapter's
    ''' column order.
    ''' </summary>
    Public Function NewCentralHidroRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaCentralHidro.Insert(0, 0, 0.002, 0, -2, 0, 1, 0, CodElemento, m_praCodEscenario, 0)
            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Creates twelve monthly rows of type 211 for the element, each with value 0.
    ''' </summary>
    Public Function NewCentralCaudalObjetivo(ByVal CodElemento As Integer) As Boolean
        Return NewTauxMensualMedio(CodElemento, 211, 0)
    End Function
    ''' <summary>
    ''' Here CodElemento and the scenario come first, unlike NewCentralHidroRow, and Nothing is
    ''' passed at one position. The argument order differs per adapter, so match positions
    ''' carefully.
    ''' </summary>
    Public Function NewConduccionRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaConduccion.Insert(CodElemento, m_praCodEscenario, -2, -1, 0, 0, 0, 0, 0, 0, 0, 0, 1, Nothing, 1, 0, 0, 1, 50, 70, 90)
            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Each of the twelve monthly rows of type 208 gets 10000.
    ''' </summary>
    Public Function NewConduccionCaudalMaximo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 208, 10000)

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 209, all 0.
    ''' </summary>
    Public Function NewConduccionCaudalMinimo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 209, 0)

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 220, all 0.
    ''' </summary>
    Public Function NewConduccionCosteTramo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 220, 0)

    End Function
    ''' <summary>
    ''' There is no Try here, so an Insert failure propagates to the caller and False is never
    ''' returned.
    ''' </summary>
    Public Function NewConduccionMC_DGRow(ByVal CodElemento As Integer) As Boolean
        dtaDGConducciones.Insert(CodElemento, 1, False, 10, 1000, 50, 2, 0.065, 0.43, 0.585, 0.45, 0, 0, m_praCodEscenario, False)
        Return True
    End Function
    ''' <summary>
    ''' Writes one row of fixed defaults with the scenario next to last. Like the method above, it
    ''' has no error handling and returns True only when Insert succeeds.
    ''' </summary>
    Public Function NewMC_OxigenoDisueltoRow(ByVal CodElemento As Integer) As Boolean

        dtaMCOxigeno.Insert(CodElemento, 0.1, 0.02, 0.01, 0.02, 0.001, 0.01, 0.001, 0.05, 0.15, 0.01, 0.001, 350, 1, 0.5, 1, 0, 1, 0, 0, 0, 0, m_praCodEscenario, 1.0)
        Return True

    End Function
    ''' <summary>
    ''' EpiLinion is the only caller-supplied value besides the keys, and it is passed as the fifth
    ''' value. All other values are fixed.
    ''' </summary>
    Public Function NewMC_TemperaturaRow(ByVal CodElemento As Integer, ByVal EpiLinion As Boolean) As Boolean
        dtaMCTemperatura.Insert(CodElemento, 20, 1, 1, EpiLinion, m_praCodEscenario, 125, 60, 0.3, 0.4, 15, 3, 1, 1, 1, 1, 1)
        Return True

    End Function
    ''' <summary>
    ''' Writes one row with fixed defaults. There is no error handling, so exceptions reach the
    ''' caller.
    ''' </summary>
    Public Function NewEmbalsesMC_DGRow(ByVal CodElemento As Integer) As Boolean

        dtaDGEmbalses.Insert(CodElemento, True, False, False, 1, 1, 1, 1, 1, 1, 1, 0, 1, m_praCodEscenario, False, 30)

        Return True
    End Function

#Region "Control calidad"
    ''' <summary>
    ''' A non-negative IdCont inserts a single row for that contaminant. Any negative value inserts
    ''' one row per contaminant from GetDataByContaminantesEspecificos. On Error Resume Next skips
    ''' any failing insert, such as a duplicate, and the loop goes on, so the result is always True.
    ''' </summary>
    Public Function NewMC_ContaminantesArbitrariosRowsB(ByVal CodElemento As Integer, Optional ByVal IdCont As Integer = -1) As Boolean


        On Error Resume Next
        If IdCont > -1 Then
            dtaMCCtte1Orden.Insert(CodElemento, IdCont, 0, 0, m_praCodEscenario)
        Else
            Dim tblCont As AQTDataSet.MCDatosGeneralesContaminantesDataTable = dtaMCDatosGeneralesContaminantes.GetDataByContaminantesEspecificos(m_praCodEscenario)
            Dim rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow
            For Each rowCont In tblCont
                dtaMCCtte1Orden.Insert(CodElemento, rowCont.IdCont, 0, 0, m_praCodEscenario)
            Next rowCont
        End If

        Return True
    End Function
    ''' <summary>
    ''' There are three cases. For example, idCont 4 inserts one row for contaminant 4, and idCont
    ''' -2 inserts a row per contaminant from GetDataByContaminantesEspecificos. Any other negative
    ''' value, including the default -1, uses GetDataByContaminantes instead.
    ''' </summary>
    Public Function NewMC_ContaminacionDifusaRowsA(ByVal CodElemento As Integer, Optional ByVal idCont As Integer = -1) As Boolean
        On Error Resume Next

        If idCont > -1 Then
            dtaMCCargaDifusa.Insert(CodElemento, idCont, 0, m_praCodEscenario)
        Else
            Dim tblCont As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            If idCont = -2 Then
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantesEspecificos(m_praCodEscenario)
            Else
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantes(m_praCodEscenario)
            End If

            Dim rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow
            For Each rowCont In tblCont
                dtaMCCargaDifusa.Insert(CodElemento, rowCont.IdCont, 0, m_praCodEscenario)
            Next rowCont
        End If


        Return True
    End Function
    ''' <summary>
    ''' This follows the same three-way choice as NewMC_ContaminacionDifusaRowsA, but the adapter
    ''' takes the scenario as its first argument rather than after the contaminant.
    ''' </summary>
    Public Function NewMC_CondInicialRowsA(ByVal CodElemento As Integer, Optional ByVal idCont As Integer = -1) As Boolean
        On Error Resume Next

        If idCont > -1 Then
            dtaMCCondIniciales.Insert(m_praCodEscenario, CodElemento, idCont, 0, 0)
        Else
            Dim tblCont As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            If idCont = -2 Then
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantesEspecificos(m_praCodEscenario)
            Else
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantes(m_praCodEscenario)
            End If

            Dim rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow
            For Each rowCont In tblCont
                dtaMCCondIniciales.Insert(m_praCodEscenario, CodElemento, rowCont.IdCont, 0, 0)
            Next rowCont
        End If


        Return True
    End Function
    ''' <summary>
    ''' Every row gets -1 as its third value. The contaminant choice and the error suppression are
    ''' the same as in the methods above.
    ''' </summary>
    Public Function NewMC_DepuracionRowsA(ByVal CodElemento As Integer, Optional ByVal idCont As Integer = -1) As Boolean
        On Error Resume Next

        If idCont > -1 Then
            dtaMCDepuracion.Insert(CodElemento, idCont, -1, m_praCodEscenario)
        Else
            Dim tblCont As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            If idCont = -2 Then
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantesEspecificos(m_praCodEscenario)
            Else
                tblCont = dtaMCDatosGeneralesContaminantes.GetDataByContaminantes(m_praCodEscenario)
            End If

            Dim rowCont As AQTDataSet.MCDatosGeneralesContaminantesRow
            For Each rowCont In tblCont
                dtaMCDepuracion.Insert(CodElemento, rowCont.IdCont, -1, m_praCodEscenario)
            Next rowCont
        End If


        Return True
    End Function
#End Region
    ''' <summary>
    ''' Inserts one long row of fixed defaults. CodElemento and the scenario are the 13th and 14th
    ''' values.
    ''' </summary>
    Public Function NewDemandaRow(ByVal CodElemento As Integer) As Boolean

        Try
            dtaDemanda.Insert(-1, -1, -1, 100, 75, 50, 30, 15, 1, 0, 3, 0, CodElemento, m_praCodEscenario, -2, -2, 0, 8, 10, 0, -1, 50, 70, 90, 1, -1, 0, 0)

            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Twelve monthly rows of type 214, all 0.
    ''' </summary>
    Public Function NewDemandaTotal(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 214, 0)

    End Function
    Public Function NewEmbalseRow(ByVal CodElemento As Integer) As Boolean

        Try
            ' The leading 1000 is the same value that NewEmbalseVolumenMaximo writes into each
            ' month.
            dtaEmbalse.Insert(1000, 0, -2, -1, 0, 0, 1, 1, 0, 0, 3, CodElemento, m_praCodEscenario)
            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 101, each 1000.
    ''' </summary>
    Public Function NewEmbalseVolumenMaximo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 101, 1000)

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 102, all 0.
    ''' </summary>
    Public Function NewEmbalseVolumenObjetivo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 102, 0)

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 103, all 0.
    ''' </summary>
    Public Function NewEmbalseVolumenMinimo(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 103, 0)

    End Function

    ''' <summary>
    ''' Inserts ten identical all-zero rows for the element. If an insert fails partway, the rows
    ''' already written stay and False is returned.
    ''' </summary>
    Public Function NewEmbalseGeometria(ByVal CodElemento As Integer) As Boolean

        Try
            For i As Integer = 1 To 10
                dtaGeometria.Insert(0, 0, 0, CodElemento, m_praCodEscenario)
            Next

            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 121, all 0.
    ''' </summary>
    Public Function NewEmbalseTasaEvaporacion(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 121, 0)

    End Function

    ''' <summary>
    ''' Passes an empty string as the first value and NudoConexion as the second.
    ''' </summary>
    Public Function NewRetornoRow(ByVal CodElemento As Integer, ByVal NudoConexion As Integer) As Boolean

        Try
            dtaRetorno.Insert("", NudoConexion, CodElemento, m_praCodEscenario)

            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Passes -1 first and the aquifer code second, followed by 0 and the element and scenario
    ''' keys.
    ''' </summary>
    Public Function NewRecargaRow(ByVal CodElemento As Integer, ByVal CodAcuifero As Integer) As Boolean

        Try
            dtaRecarga.Insert(-1, CodAcuifero, 0, CodElemento, m_praCodEscenario)

            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    Public Function NewTomaRow(ByVal CodElemento As Integer) As Boolean

        Try
            ' Writes one row of fixed defaults, with CodElemento and the scenario at the 9th and
            ' 10th positions.
            dtaToma.Insert(-2, 0, 1, 0, 0, 1, 0, 0, CodElemento, m_praCodEscenario, 0, 1, 0)
            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Twelve monthly rows of type 210, all 0.
    ''' </summary>
    Public Function NewTomaPuntaMensual(ByVal CodElemento As Integer) As Boolean

        Return NewTauxMensualMedio(CodElemento, 210, 0)

    End Function

    ''' <summary>
    ''' Shared helper for every monthly default. Tipo selects the series and Valor fills all twelve
    ''' months, so a call with 208 and 10000 writes twelve rows that each hold 10000.
    ''' </summary>
    Private Function NewTauxMensualMedio(ByVal CodElemento As Integer, ByVal Tipo As Integer, ByVal Valor As Single) As Boolean

        Try
            ' The months are inserted in the order 10, 11, 12, then 1 through 9. A failure leaves
            ' the months already inserted in place and returns False, so a partial set of twelve
            ' is possible.
            dtaTAuxMensualMedio.Insert(10, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(11, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(12, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(1, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(2, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(3, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(4, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(5, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(6, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(7, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(8, Valor, Tipo, CodElemento, m_praCodEscenario)
            dtaTAuxMensualMedio.Insert(9, Valor, Tipo, CodElemento, m_praCodEscenario)

            Return True
        Catch theEx As Exception
            MsgBox(theEx.Message)
            Return False
        End Try

    End Function

End Class
