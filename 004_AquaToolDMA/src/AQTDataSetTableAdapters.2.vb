Namespace AQTDataSetTableAdapters

    ''' <summary>
    ''' Adapter over the Aportacion table. As with every adapter in this file, the constructor hands
    ''' the table name and column list to AdaptadorTabla, and each query passes a WHERE fragment
    ''' whose ? marks are matched, in order, by the arguments that follow it.
    ''' </summary>
    Public Class AportacionTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AportacionDataTable)

        Public Sub New()
            ' No key column is named here, unlike the adapters that pass a third argument such as
            ' "Id". The order of this list is the order that Insert follows.
            MyBase.New("Aportacion", "FuenteDatos, CodElemento, CodEscenario, FuenteDatosCalidad, FuenteDatosCalidadToxicos")
        End Sub

        ''' <summary>
        ''' The arguments go element first, then scenario, which matches the two ? marks in the
        ''' filter; the query adds no ORDER BY.
        ''' </summary>
        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.AportacionDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' The values go to Insertar in exactly the column-list order of the constructor, so a
        ''' column added or moved in one place must be changed in the other. Only CodElemento and
        ''' CodEscenario are required; the three source fields accept Nothing.
        ''' </summary>
        Public Function Insert(ByVal FuenteDatos As Integer?, ByVal CodElemento As Integer, ByVal CodEscenario As Integer, _
                               ByVal FuenteDatosCalidad As Short?, ByVal FuenteDatosCalidadToxicos As Short?) As Integer
            Return Insertar(FuenteDatos, CodElemento, CodEscenario, FuenteDatosCalidad, FuenteDatosCalidadToxicos)
        End Function
    End Class

    ''' <summary>
    ''' Las aportaciones por archivo son las filas de TAuxArchivos con TipoDato 202.
    ''' </summary>
    Public Class AportacionArchivoTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AportacionArchivoDataTable)

        Public Sub New()
            ' Maps the same TAuxArchivos table as TauxArchivosTableAdapter, but lists only four
            ' columns, with no TipoDato, and names Id as the key column.
            MyBase.New("TAuxArchivos", "CodEscenario, Titulo, CodDato, Columna", "Id")
        End Sub

        Public Function GetDataAportacionArchivo(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.AportacionArchivoDataTable
            ' CodElemento is compared with CodDato, the element column of TAuxArchivos. The 202
            ' type code is written into the filter, so rows of other TipoDato values for the same
            ' element never appear in this table.
            Return Seleccion("WHERE CodDato = ? AND CodEscenario = ? AND TipoDato = 202", CodElemento, CodEscenario)
        End Function

        ''' <summary>Sus filas las copia TauxArchivosTableAdapter con las demás de TAuxArchivos.</summary>
        Public Overrides Function CopiarDesdeEscenario(ByVal nuevo As Integer, ByVal origen As Integer) As Integer
            ' Overriding the base copy with a bare 0 means nothing is read or written through this
            ' adapter when a scenario is copied, and the caller sees zero rows copied.
            Return 0
        End Function
    End Class

    Public Class BombeosAdicTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.BombeosAdicDataTable)

        Public Sub New()
            ' Nine columns. Insert passes its nine values in this same order, with CodElemento and
            ' CodEscenario in the middle of the list rather than first.
            MyBase.New("BombeosAdic", "gtQMaxBombeo, gtValUmbPC, gtNPrioridad, gtNivelSumMax, pCodAcuifBombeo, CodElemento, CodEscenario, pAccElemBombeo, pParContBombeo")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.BombeosAdicDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' Only CodElemento and CodEscenario are non-nullable. Every other argument may be Nothing,
        ''' including the pumping aquifer code and the control parameter.
        ''' </summary>
        Public Function Insert(ByVal gtQMaxBombeo As Single?, ByVal gtValUmbPC As Single?, ByVal gtNPrioridad As Integer?, ByVal gtNivelSumMax As Single?, _
                               ByVal pCodAcuifBombeo As Integer?, ByVal CodElemento As Integer, ByVal CodEscenario As Integer, _
                               ByVal pAccElemBombeo As Integer?, ByVal pParContBombeo As Integer?) As Integer
            Return Insertar(gtQMaxBombeo, gtValUmbPC, gtNPrioridad, gtNivelSumMax, pCodAcuifBombeo, CodElemento, CodEscenario, pAccElemBombeo, pParContBombeo)
        End Function
    End Class

    Public Class CentralHidroTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.CentralHidroDataTable)

        Public Sub New()
            ' pCodEmbalsePie is the only text column in this list, so Insert takes it as String
            ' while the other values are numeric.
            MyBase.New("CentralHidro", "pQMax, pQMinTurb, pCoefEnergia, pCMinTurb, pCodEmbalsePie, PSBCBC, gtNPrioridad, gtIndAlarma, CodElemento, CodEscenario, RKCoefRestr")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.CentralHidroDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' The eleven values follow the constructor order. RKCoefRestr comes last as a Double?,
        ''' while the flow and coefficient values before it are Single?.
        ''' </summary>
        Public Function Insert(ByVal pQMax As Single?, ByVal pQMinTurb As Single?, ByVal pCoefEnergia As Single?, ByVal pCMinTurb As Single?, _
                               ByVal pCodEmbalsePie As String, ByVal PSBCBC As Single?, ByVal gtNPrioridad As Short?, ByVal gtIndAlarma As Integer?, _
                               ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal RKCoefRestr As Double?) As Integer
            Return Insertar(pQMax, pQMinTurb, pCoefEnergia, pCMinTurb, pCodEmbalsePie, PSBCBC, gtNPrioridad, gtIndAlarma, CodElemento, CodEscenario, RKCoefRestr)
        End Function
    End Class

    Public Class DemandaConsTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.DemandaConsDataTable)

        Public Sub New()
            ' The twenty-eight columns are split across concatenated literals. Each piece ends in
            ' ", " inside the quotes, so a comma lost at a line break would merge two column
            ' names.
            MyBase.New("DemandaCons", "pAccElemBombeo, pParContBombeo, pAccElemRecarga, aGC10A, aGC2A, aGC1A, aGFAFA, aGFAFM, aGFM, gtQMaxBombeo, gtCodDTM, gtValUmbPC, " & _
                       "CodElemento, CodEscenario, pAcuBombeo, pAcuRecarga, RKCoefRestr, aGCUm, aGCU10a, OP_CoefRetorno, OP_ElemRetorno, OP_N1, OP_N2, OP_N3, " & _
                       "OP_NPrioridad, gtIndAlarma, OP_NivDemBom, OP_NpriBom")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.DemandaConsDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' The twenty-eight parameters keep the constructor's order, with CodElemento and
        ''' CodEscenario at positions 13 and 14. Many neighbouring slots share a type, such as the
        ''' six Single? values aGC10A to aGFM, so a shifted argument would still compile and land in
        ''' the wrong column.
        ''' </summary>
        Public Function Insert(ByVal pAccElemBombeo As Integer?, ByVal pParContBombeo As Integer?, ByVal pAccElemRecarga As Integer?, _
                               ByVal aGC10A As Single?, ByVal aGC2A As Single?, ByVal aGC1A As Single?, ByVal aGFAFA As Single?, ByVal aGFAFM As Single?, _
                               ByVal aGFM As Single?, ByVal gtQMaxBombeo As Single?, ByVal gtCodDTM As Short?, ByVal gtValUmbPC As Single?, _
                               ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal pAcuBombeo As Integer?, ByVal pAcuRecarga As Integer?, _
                               ByVal RKCoefRestr As Double?, ByVal aGCUm As Integer?, ByVal aGCU10a As Integer?, ByVal OP_CoefRetorno As Single?, _
                               ByVal OP_ElemRetorno As Short?, ByVal OP_N1 As Short?, ByVal OP_N2 As Short?, ByVal OP_N3 As Short?, _
                               ByVal OP_NPrioridad As Short?, ByVal gtIndAlarma As Integer?, ByVal OP_NivDemBom As Double?, ByVal OP_NpriBom As Integer?) As Integer
            Return Insertar(pAccElemBombeo, pParContBombeo, pAccElemRecarga, aGC10A, aGC2A, aGC1A, aGFAFA, aGFAFM, aGFM, gtQMaxBombeo, gtCodDTM, gtValUmbPC, _
                            CodElemento, CodEscenario, pAcuBombeo, pAcuRecarga, RKCoefRestr, aGCUm, aGCU10a, OP_CoefRetorno, OP_ElemRetorno, OP_N1, OP_N2, OP_N3, _
                            OP_NPrioridad, gtIndAlarma, OP_NivDemBom, OP_NpriBom)
        End Function
    End Class

    Public Class ElemRetornoTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.ElemRetornoDataTable)

        Public Sub New()
            ' Four columns. This adapter has no GetDataByCodElem of its own and offers only Insert
            ' besides the inherited members.
            MyBase.New("ElemRetorno", "pNombre, pNudoConecta, CodElemento, CodEscenario")
        End Sub

        ''' <summary>
        ''' pNombre is text and pNudoConecta is nullable; only the two key codes are required.
        ''' </summary>
        Public Function Insert(ByVal pNombre As String, ByVal pNudoConecta As Integer?, ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As Integer
            Return Insertar(pNombre, pNudoConecta, CodElemento, CodEscenario)
        End Function
    End Class

    Public Class RecargaArtifTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.RecargaArtifDataTable)

        Public Sub New()
            ' Five columns, with the keys last. Insert below keeps the same order.
            MyBase.New("RecargaArtif", "AccElemRecarga, CodAcuifDestino, QMaxRecarga, CodElemento, CodEscenario")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.RecargaArtifDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        Public Function Insert(ByVal AccElemRecarga As Integer?, ByVal CodAcuifDestino As Integer?, ByVal QMaxRecarga As Single?, _
                               ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As Integer
            Return Insertar(AccElemRecarga, CodAcuifDestino, QMaxRecarga, CodElemento, CodEscenario)
        End Function
    End Class

    Public Class TomaDemandaTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TomaDemandaDataTable)

        Public Sub New()
            ' Thirteen columns over two concatenated literals, which join at the ", " after
            ' gtQAnualMensual.
            MyBase.New("TomaDemanda", "pElemRetorno, pCoefRetorno, pCoefConsumo, pCotaToma, gtDotAnual, gtNPrioridad, gtIndAlarma, gtQAnualMensual, " & _
                       "CodElemento, CodEscenario, RKCoefRestr, gtIndCosteFlujo, aNivelFallo")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TomaDemandaDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        Public Function Insert(ByVal pElemRetorno As Integer?, ByVal pCoefRetorno As Single?, ByVal pCoefConsumo As Single?, ByVal pCotaToma As Single?, _
                               ByVal gtDotAnual As Single?, ByVal gtNPrioridad As Short?, ByVal gtIndAlarma As Integer?, ByVal gtQAnualMensual As Integer?, _
                               ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal RKCoefRestr As Double?, ByVal gtIndCosteFlujo As Integer?, _
                               ByVal aNivelFallo As Short?) As Integer
            ' The values pass in constructor order. RKCoefRestr is a Double? and aNivelFallo a
            ' Short?, so an argument swapped between them would not compile, but two swapped
            ' Single? values would.
            Return Insertar(pElemRetorno, pCoefRetorno, pCoefConsumo, pCotaToma, gtDotAnual, gtNPrioridad, gtIndAlarma, gtQAnualMensual, _
                            CodElemento, CodEscenario, RKCoefRestr, gtIndCosteFlujo, aNivelFallo)
        End Function
    End Class

    Public Class EmbalsesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.EmbalsesDataTable)

        Public Sub New()
            ' The keys close this list, so Insert takes CodElemento and CodEscenario as its last
            ' two arguments.
            MyBase.New("Embalses", "pQMaxSueltas, pNVertidos, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, gtNPrioridad, aVInicial, " & _
                       "CTApoHMA, CTEvaHMA, CodElemento, CodEscenario")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.EmbalsesDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        Public Function Insert(ByVal pQMaxSueltas As Single?, ByVal pNVertidos As Integer?, ByVal pCodAcuifInfilt As Integer?, ByVal pAccElemInfilt As Integer?, _
                               ByVal pInfCoefA As Single?, ByVal pInfCoefB As Single?, ByVal pInfCoefC As Single?, ByVal gtNPrioridad As Short?, _
                               ByVal aVInicial As Single?, ByVal CTApoHMA As Integer?, ByVal CTEvaHMA As Integer?, ByVal CodElemento As Integer, _
                               ByVal CodEscenario As Integer) As Integer
            Return Insertar(pQMaxSueltas, pNVertidos, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, gtNPrioridad, aVInicial, _
                            CTApoHMA, CTEvaHMA, CodElemento, CodEscenario)
        End Function
    End Class

    Public Class TAuxGeomEmbTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxGeomEmbDataTable)

        Public Sub New()
            ' The third argument names the lowercase id column as the key, and GetDataByGeometria
            ' sorts on it.
            MyBase.New("TAuxGeomEmb", "pCota, pSuperficie, pVolumen, CodElemento, CodEscenario", "id")
        End Sub

        ''' <summary>
        ''' The rows come back in id order, not sorted by pCota, pSuperficie or pVolumen.
        ''' </summary>
        Public Function GetDataByGeometria(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxGeomEmbDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ? ORDER BY id", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' Unlike the other Insert methods, CodElemento and CodEscenario are nullable here too, so
        ''' the call itself does not require either key.
        ''' </summary>
        Public Function Insert(ByVal pCota As Single?, ByVal pSuperficie As Single?, ByVal pVolumen As Single?, _
                               ByVal CodElemento As Integer?, ByVal CodEscenario As Integer?) As Integer
            Return Insertar(pCota, pSuperficie, pVolumen, CodElemento, CodEscenario)
        End Function
    End Class

    Public Class AcuiferosTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AcuiferosDataTable)

        Public Sub New()
            ' The keys open this list, and Insert matches by taking CodElemento and CodEscenario
            ' first.
            MyBase.New("Acuiferos", "CodElemento, CodEscenario, pAlfa, gtValUmbPC, aVInicial, gtContBombeos, VolA_3n, VolB_3n, Tx_rect, Ty_rect, " & _
                       "cS_rect, Lx_rect, Ly_rect, AlfaRio")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.AcuiferosDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' Fourteen values in list order. Every value after the two keys is nullable and mostly
        ''' Single?; only gtContBombeos is an Integer?.
        ''' </summary>
        Public Function Insert(ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal pAlfa As Single?, ByVal gtValUmbPC As Single?, _
                               ByVal aVInicial As Single?, ByVal gtContBombeos As Integer?, ByVal VolA_3n As Single?, ByVal VolB_3n As Single?, _
                               ByVal Tx_rect As Single?, ByVal Ty_rect As Single?, ByVal cS_rect As Single?, ByVal Lx_rect As Single?, _
                               ByVal Ly_rect As Single?, ByVal AlfaRio As Single?) As Integer
            Return Insertar(CodElemento, CodEscenario, pAlfa, gtValUmbPC, aVInicial, gtContBombeos, VolA_3n, VolB_3n, Tx_rect, Ty_rect, _
                            cS_rect, Lx_rect, Ly_rect, AlfaRio)
        End Function
    End Class

    Public Class ConduccionesTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.ConduccionesDataTable)

        Public Sub New()
            ' Twenty-one columns over three concatenated literals, with the keys first.
            MyBase.New("Conducciones", "CodElemento, CodEscenario, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, pCotaEntrada, " & _
                       "pCotaSalida, gtCosteFlujo, gtIndAlarma, gtAccIndA, gtPriQMin, gtVMaxAnual, aNivelFallo, pParControl, gtIndCosteFlujo, " & _
                       "coefRepConAcu, OP_N1, OP_N2, OP_N3")
        End Sub

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.ConduccionesDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ?", CodElemento, CodEscenario)
        End Function

        Public Function Insert(ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal pCodAcuifInfilt As Integer?, _
                               ByVal pAccElemInfilt As Integer?, ByVal pInfCoefA As Single?, ByVal pInfCoefB As Single?, ByVal pInfCoefC As Single?, _
                               ByVal pCotaEntrada As Single?, ByVal pCotaSalida As Single?, ByVal gtCosteFlujo As Single?, ByVal gtIndAlarma As Integer?, _
                               ByVal gtAccIndA As Short?, ByVal gtPriQMin As Short?, ByVal gtVMaxAnual As Single?, ByVal aNivelFallo As Short?, _
                               ByVal pParControl As Integer?, ByVal gtIndCosteFlujo As Integer?, ByVal coefRepConAcu As Single?, _
                               ByVal OP_N1 As Short?, ByVal OP_N2 As Short?, ByVal OP_N3 As Short?) As Integer
            ' The values go in constructor order. The OP_N1 to OP_N3 fields close the list, as
            ' they do in the column string.
            Return Insertar(CodElemento, CodEscenario, pCodAcuifInfilt, pAccElemInfilt, pInfCoefA, pInfCoefB, pInfCoefC, pCotaEntrada, _
                            pCotaSalida, gtCosteFlujo, gtIndAlarma, gtAccIndA, gtPriQMin, gtVMaxAnual, aNivelFallo, pParControl, gtIndCosteFlujo, _
                            coefRepConAcu, OP_N1, OP_N2, OP_N3)
        End Function
    End Class

    Public Class AcuifAutovaloresTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AcuifAutovaloresDataTable)

        Public Sub New()
            ' Read-only here: there is no Insert method, only the query below and the inherited
            ' members.
            MyBase.New("AcuifAutovalores", "CodEscenario, CodElemento, IndiceAutovalor, Valor")
        End Sub

        ''' <summary>
        ''' The argument order is scenario first, then element, which is the reverse of the
        ''' GetDataByCodElem methods above. Rows come sorted by IndiceAutovalor.
        ''' </summary>
        Public Function GetDataByAutoValores(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.AcuifAutovaloresDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ? ORDER BY IndiceAutovalor", CodEscenario, CodElemento)
        End Function
    End Class

    Public Class AcuifEstadoInicialTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AcuifEstadoInicialDataTable)

        Public Sub New()
            MyBase.New("AcuifEstadoInicial", "CodEscenario, CodElemento, IndiceAutovalor, Valor")
        End Sub

        ''' <summary>
        ''' The same scenario-first order and IndiceAutovalor sort as GetDataByAutoValores, on a
        ''' table with the same four columns.
        ''' </summary>
        Public Function GetDataByEstadoInicial(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.AcuifEstadoInicialDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodElemento = ? ORDER BY IndiceAutovalor", CodEscenario, CodElemento)
        End Function

        ''' <summary>
        ''' IndiceAutovalor is a required Integer and only Valor may be Nothing. The argument order
        ''' follows the column list, scenario first.
        ''' </summary>
        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodElemento As Integer, ByVal IndiceAutovalor As Integer, ByVal Valor As Single?) As Integer
            Return Insertar(CodEscenario, CodElemento, IndiceAutovalor, Valor)
        End Function
    End Class

    Public Class AcuifAEPozosTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AcuifAEPozosDataTable)

        Public Sub New()
            ' AcuifAEPozos has CodAcu in place of a CodElemento column, so CodAcu is passed
            ' through the named Elemento argument.
            MyBase.New("AcuifAEPozos", "CodEscenario, CodAcu, CODAcElem, x, y, valor", Elemento:="CodAcu")
        End Sub

        ''' <summary>
        ''' Despite its name, the CodElemento argument is compared with CodAcu. The order is
        ''' scenario first, then aquifer, and no ORDER BY is applied.
        ''' </summary>
        Public Function GetDataByCodElem(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.AcuifAEPozosDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodAcu = ?", CodEscenario, CodElemento)
        End Function
    End Class

    Public Class AcuifMatrizdePasoTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.AcuifMatrizdePasoDataTable)

        Public Sub New()
            ' Six columns. Indice2 is part of every lookup through GetDataByMatrizPaso.
            MyBase.New("AcuifMatrizdePaso", "CodElemento, CodEscenario, CODAcElem, IndiceAutoValor, Valor, Indice2")
        End Sub

        ''' <summary>
        ''' The three ? marks take element, scenario and Indice2 in that order. Each call returns
        ''' the rows of one Indice2 value only, and the query fixes no row order.
        ''' </summary>
        Public Function GetDataByMatrizPaso(ByVal CodElemento As Integer, ByVal CodEscenario As Integer, ByVal Indice2 As Integer) As AQTDataSet.AcuifMatrizdePasoDataTable
            Return Seleccion("WHERE CodElemento = ? AND CodEscenario = ? AND Indice2 = ?", CodElemento, CodEscenario, Indice2)
        End Function
    End Class

    ''' <summary>
    ''' Las acciones y parámetros generales (CodAcu = -1) valen para todos los escenarios y acuíferos; las listas
    ''' llevan además la fila general de "ninguno" (código -1), la que guardan los campos sin elección.
    ''' </summary>
    Public Class TAuxAccElemTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxAccElemDataTable)

        Public Sub New()
            ' As with AcuifAEPozos, CodAcu stands in for the element column through Elemento.
            MyBase.New("TAuxAccElem", "CodEscenario, CodAcu, CODAcElem, NOMBRE, TipoAE, XG, YG, Lx, Ly", Elemento:="CodAcu")
        End Sub

        ''' <summary>
        ''' Scenario first, then CodAcu, sorted by CODAcElem. General rows with CodAcu = -1 appear
        ''' only when -1 is passed and their CodEscenario matches, unlike GetDataListaAcciones.
        ''' </summary>
        Public Function GetDataByCodElem(ByVal CodEscenario As Integer, ByVal CodElemento As Integer) As AQTDataSet.TAuxAccElemDataTable
            Return Seleccion("WHERE CodEscenario = ? AND CodAcu = ? ORDER BY CODAcElem", CodEscenario, CodElemento)
        End Function

        Public Function GetDataListaAcciones(ByVal CodEscenario As Integer) As AQTDataSet.TAuxAccElemDataTable
            ' Taking the ? marks in order, the filter gets CodEscenario. The none row then gets -1
            ' for CodAcu, -1 for CODAcElem and "(Ninguna)" for NOMBRE, after the CodEscenario
            ' column reference, and NULL for the five remaining columns. That makes nine
            ' expressions for the nine constructor columns.
            Return ConNinguno("CodEscenario = ? OR CodAcu = -1", "CodEscenario, ?, ?, ?, NULL, NULL, NULL, NULL, NULL", "CodAcu, CODAcElem", CodEscenario, -1, -1, "(Ninguna)")
        End Function

        Public Function Insert(ByVal CodEscenario As Integer, ByVal CodAcu As Integer, ByVal CODAcElem As Integer, ByVal NOMBRE As String, _
                               ByVal TipoAE As Integer?, ByVal XG As Integer?, ByVal YG As Integer?, ByVal Lx As Integer?, ByVal Ly As Integer?) As Integer
            Return Insertar(CodEscenario, CodAcu, CODAcElem, NOMBRE, TipoAE, XG, YG, Lx, Ly)
        End Function
    End Class

    Public Class TAuxParContTableAdapter
        Inherits AdaptadorTabla(Of AQTDataSet.TAuxParContDataTable)

        Public Sub New()
            ' CodAcu again stands in for the element column.
            MyBase.New("TAuxParCont", "CodParCont, CodAcu, Nombre, CodEscenario", Elemento:="CodAcu")
        End Sub

        Public Function GetDataListaParamControl(ByVal CodEscenario As Integer) As AQTDataSet.TAuxParContDataTable
            ' Here the none-row expressions take -1 for CodParCont, -1 for CodAcu and "(Ninguno)"
            ' for Nombre, with CodEscenario last. This follows this table's column order, which
            ' differs from TAuxAccElem, where the scenario comes first.
            Return ConNinguno("CodEscenario = ? OR CodAcu = -1", "?, ?, ?, CodEscenario", "CodAcu, CodParCont", CodEscenario, -1, -1, "(Ninguno)")
        End Function

        Public Function GetDataByCodElem(ByVal CodElemento As Integer, ByVal CodEscenario As Integer) As AQTDataSet.TAuxParContDataTable
            ' The order here is element then scenario, the reverse of the GetDataByCodElem methods
            ' of TAuxAccElem and AcuifAEPozos, and the element is compared with CodAcu.
            Return Seleccion("WHERE CodAcu = ? AND CodEscenario = ? ORDER BY CodParCont", CodElemento, CodEscenario)
        End Function

        ''' <summary>
        ''' The four values follow the column order, with CodParCont first and CodEscenario last.
        ''' </summary>
        Public Function Insert(ByVal CodParCont As Integer, ByVal CodAcu As Integer, ByVal Nombre As String, ByVal CodEscenario As Integer) As Integer
            Return Insertar(CodParCont, CodAcu, Nombre, CodEscenario)
        End Function
    End Class

End Namespace
