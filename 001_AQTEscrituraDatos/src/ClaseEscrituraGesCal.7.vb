' Writes the initial-condition, diffuse-load, alarm-indicator and modulation-curve sections of a
' plain-text model input through the shared writer wr, reading data through mCL. Before writing
' value blocks, the section writers call listaConts, which builds the column header and fills an
' array of contaminant codes. That array fixes the column order of every value row that
' datosCondInicporTipo, condInic and condInicTomas write afterwards. Each row holds one value per
' positive code, with 0 where no matching row exists, and then the element's toxic values when
' anTox is above zero. numsCurva maps elements to curve positions, and RevisaDato turns empty or
' -1 fields into 0.
Partial Friend Class ClaseEscrituraGesCal

#Region " Lectura "

    ''' <summary>
    ''' Reads MCTX_Concentraciones once and passes it as the toxic-value table to every block, so
    ''' the toxic columns of any element come from that one table filtered by CodElemento. The
    ''' blocks come in this order: diffuse loads (type 55 over mDTConds), sediment flux (type 12
    ''' over mDTEmb), then initial conditions for types 110, 12 and 13, return elements (90) and
    ''' intakes. The first two blocks print their own count and header, and the others get tits
    ''' written here just before them.
    ''' </summary>
    Friend Sub EscribirCondInic(ByVal anTox As Integer, ByRef DatGeneralConducc As DataTable, ByRef DatGeneralEmbal As DataTable, _
                            ByRef DatCargaContDifusa As DataTable, ByRef DatCondInicial As DataTable, ByRef DatDepuracion As DataTable)
        Dim dtConduccAuto, dtDepurac As DataTable
        Dim vidcont(100) As Integer 'códigos de contaminantes que aparecen en datosGenerales
        ' vidcont is passed ByRef and resized by listaConts to hold the codes in header order plus
        ' a trailing 0, so it must be filled before any value block is written.
        Dim tits As String = listaConts(vidcont)
        Dim datGen As DataTable = mCL.LeerTabla("MCTX_Concentraciones", -1, "")
        wr.WriteLine(My.Resources.Gesc_DatDifusos)
        wr.Write(datosCondInicporTipo(55, tits, vidcont, mDTConds, DatGeneralConducc, DatCargaContDifusa, anTox, datGen))
        wr.WriteLine(My.Resources.Gesc_FlujoSedEmb)
        wr.Write(datosCondInicporTipo(12, tits, vidcont, mDTEmb, DatGeneralEmbal, DatCargaContDifusa, anTox, datGen))
        wr.WriteLine(My.Resources.Gesc_DatoCondInic)
        'condiciones iniciales para los diferentes elementos del sistema
        wr.WriteLine(My.Resources.Gesc_Acuif)
        wr.WriteLine(tits)
        dtConduccAuto = mCL.leerTipoEnTAuxEscElem(110, -1)
        wr.Write(condInic(110, vidcont, dtConduccAuto, DatCondInicial, anTox, datGen))
        wr.WriteLine(My.Resources.Gesc_Emb)
        wr.WriteLine(tits)
        ' Types 12 and 13 both walk mDTEmb, so each reservoir row yields a carga1 line here and a
        ' cargaHipo line in the next block, in the same order.
        wr.Write(condInic(12, vidcont, mDTEmb, DatCondInicial, anTox, datGen))
        wr.WriteLine(My.Resources.Gesc_ConcHipo)
        wr.WriteLine(tits)
        wr.Write(condInic(13, vidcont, mDTEmb, DatCondInicial, anTox, datGen))

        wr.WriteLine(My.Resources.Gesc_ElemDepurCont)
        wr.WriteLine(My.Resources.Gesc_ElemRetorno)
        wr.WriteLine(tits)
        dtDepurac = mCL.leerTipoEnTAuxEscElem(90, -1)
        wr.Write(condInic(90, vidcont, dtDepurac, DatDepuracion, anTox, datGen))
        wr.WriteLine(My.Resources.Gesc_Tomas)
        wr.WriteLine(tits)
        ' No element table is passed for intakes; condInicTomas finds the type-40 elements itself
        ' and reads concSalida from DatDepuracion, the same table used for type 90.
        wr.Write(condInicTomas(40, vidcont, DatDepuracion, anTox, datGen))
    End Sub

    ' Versiones anteriores (GESCAL 1.x o BD hasta 4.99): cargas difusas y condiciones iniciales sin tóxicos
    Friend Sub EscribirParteV(ByVal DatCargaContDifusa As DataTable, ByVal Esce As Integer, ByVal DatEle As DataTable, _
                              ByVal DatCondInicial As DataTable, ByVal DatDepuracion As DataTable, ByVal anTox As Integer)
        ' This layout has no sediment-flux, reservoir or hypolimnion blocks, and the diffuse loads
        ' go through condInic, so they carry neither an element count nor names. The toxic table
        ' is Nothing here; condInic and condInicTomas only read it when anTox is above zero.
        Dim vidcont(100) As Integer
        Dim tits As String = listaConts(vidcont)
        wr.WriteLine(My.Resources.Gesc_DatDifusos)
        wr.WriteLine(tits)
        wr.Write(condInic(55, vidcont, mDTConds, DatCargaContDifusa, anTox, Nothing))
        wr.WriteLine(My.Resources.Gesc_DatoCondInic)
        wr.WriteLine(My.Resources.Gesc_Acuif)
        wr.WriteLine(tits)
        wr.Write(condInic(110, vidcont, mCL.leerTipoEnTAuxEscElem(110, -1), DatCondInicial, anTox, Nothing))
        wr.WriteLine(My.Resources.Gesc_ElemDepurCont)
        wr.WriteLine(My.Resources.Gesc_ElemRetorno)
        wr.WriteLine(tits)
        wr.Write(condInic(90, vidcont, mCL.leerTipoEnTAuxEscElem(90, -1), DatDepuracion, anTox, Nothing))
        wr.WriteLine(My.Resources.Gesc_Tomas)
        wr.WriteLine(tits)
        wr.Write(condInicTomas(40, vidcont, DatDepuracion, anTox, Nothing))
    End Sub
#Region " Escritura "
    ''' <summary>
    ''' Builds a block in three parts: the number of flagged elements, a header line, and then, for
    ''' each flagged element, a name line (except for type 12) followed by a line that starts with
    ''' its position and holds the carga values. Type 55 reads the flag SimulaContDifusa; any other
    ''' type reads SimulaFlujoSedimentos.
    ''' </summary>
    Private Function datosCondInicporTipo(ByVal aiTipElem As Integer, ByVal asTits As String, ByRef aiCods() As Integer, _
            ByRef adtElems As DataTable, ByRef adtSelec As DataTable, ByRef adtCarga As DataTable, ByVal anTox As Integer, _
            ByRef adtTox As DataTable) As String
        Dim drCarga, drAux As DataRow
        Dim lisDifusos1 As String
        Dim icodElem, i, nElem As Integer

        'en adtSelec campos gtCodOrigen y SimulaContDifusa(lisDifusos1)
        lisDifusos1 = IIf(aiTipElem = 55, "SimulaContDifusa", "SimulaFlujoSedimentos")
        ' The count covers every true row of adtSelec, whether or not its gtCodOrigen appears in
        ' adtElems.
        nElem = adtSelec.Select(lisDifusos1 + "=true").Length 'numero de tomas con contam difusa
        datosCondInicporTipo = CStr(nElem) + vbCrLf
        
        datosCondInicporTipo += cCom("NumElem") + " " + asTits + vbCrLf   'tags de 10 caracteres
        i = 0
        For Each drAux In adtElems.Rows
            icodElem = CInt(drAux.Item("CodElemento"))
            ' i counts every row of adtElems, flagged or not, so the number written is the
            ' element's position in the table: if only the third row is flagged, its line starts
            ' with 3.
            i += 1
            Try
                ' Select(...)(0) throws when adtSelec has no row for the element; the outer Catch
                ' then shows a message, and the loop goes on with the next element.
                If CBool(adtSelec.Select("gtCodOrigen=" + CStr(icodElem))(0).Item(lisDifusos1)) Then 'está la tomaT con cont dif
                    If aiTipElem <> 12 Then datosCondInicporTipo &= drAux.Item("NomElem") & vbCrLf
                    datosCondInicporTipo += CStr(i)
                    For nt = 0 To aiCods.Length - 1
                        If aiCods(nt) > 0 Then
                            Try
                                ' An empty Select result makes (0) throw, and the Catch turns that
                                ' into a 0. Every positive code therefore yields exactly one
                                ' value, and the columns stay aligned with the header.
                                drCarga = adtCarga.Select("CodOrigen=" + CStr(icodElem) + " and TipoContam=" + CStr(aiCods(nt)))(0)
                                datosCondInicporTipo &= " " & drCarga.Item("carga")
                            Catch ex As Exception
                                datosCondInicporTipo += " 0"
                            End Try
                        End If
                    Next
                    If anTox > 0 Then 'añade las toxicidades
                        ' One value is appended per matching toxic row, sorted by IdCont, so the
                        ' number of toxic columns depends on the rows present for the element.
                        For Each drTox As DataRow In adtTox.Select("CodElemento=" + CStr(icodElem), "IdCont")
                            drCarga = drTox
                            datosCondInicporTipo &= " " & drCarga.Item("Valor")
                        Next
                    End If
                    datosCondInicporTipo += vbCrLf
                End If
            Catch ex As Exception
                MsgBox("Error datos iniciales en " + CStr(aiTipElem) + " en " + CStr(icodElem))
            End Try
        Next
        Return datosCondInicporTipo
    End Function

    ''' <summary>
    ''' Codes go in this order: temperature (IdCont 1) when ModTemper is on, then every IdCont above
    ''' 9 ascending, then 2 and 3 with ModOD, 4 to 6 if ModNitrogeno is also on, and 7 to 9 if
    ''' ModFito is also on. Example: with ModTemper on, IdCont 10 and 12 present, ModOD on and
    ''' ModNitrogeno off, cods becomes 1, 10, 12, 2, 3 and the header holds five names.
    ''' </summary>
    Private Function listaConts(ByRef cods() As Integer) As String
        Dim dr2, dr4 As DataRow
        Dim datGen, datGenCont As DataTable, numTox As Integer
        Dim lisConts As String = ""
        datGen = mCL.LeerTabla("MC_DatosGenerales", -1, "")
        dr2 = datGen.Rows(0)
        datGenCont = mCL.LeerTabla("McDatosGeneralesContaminantes", -1, "")
        Dim nc As Integer = 0
        ' orden en este subprograma OD,DBO, Nitrogenos, Fitoplancton y Toxicos.
        If CBool(dr2("ModTemper")) Then
            ' When ModTemper is off, lisConts stays empty here, and the first name appended later
            ' gets a leading space.
            lisConts = cCom(CStr(datGenCont.Select("IdCont=1")(0).Item("NombreContaminante")))
            cods(nc) = 1 : nc += 1
        End If
        For Each dr4 In datGenCont.Select("Idcont>9", "IdCont") 'lista todos los no reservados
            lisConts += " " + cCom(CStr(dr4.Item("NombreContaminante")))
            cods(nc) = CInt(dr4.Item("IdCont")) : nc += 1
        Next
        If CBool(dr2("ModOD")) Then
            lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=2")(0).Item("NombreContaminante")))
            cods(nc) = 2 : nc += 1
            lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=3")(0).Item("NombreContaminante")))
            cods(nc) = 3 : nc += 1
            If CBool(dr2("ModNitrogeno")) Then
                lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=4")(0).Item("NombreContaminante")))
                cods(nc) = 4 : nc += 1
                lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=5")(0).Item("NombreContaminante")))
                cods(nc) = 5 : nc += 1
                lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=6")(0).Item("NombreContaminante")))
                cods(nc) = 6 : nc += 1
                If CBool(dr2("ModFito")) Then
                    lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=7")(0).Item("NombreContaminante")))
                    cods(nc) = 7 : nc += 1
                    lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=8")(0).Item("NombreContaminante")))
                    cods(nc) = 8 : nc += 1
                    lisConts += " " + cCom(CStr(datGenCont.Select("IdCont=9")(0).Item("NombreContaminante")))
                    cods(nc) = 9 : nc += 1
                End If
            End If
        End If
        ' Keeps slots 0 to nc, so the array ends with one 0, which callers skip because they only
        ' use codes above 0. More than 101 codes would raise an index error before this point.
        ReDim Preserve cods(nc)
        'se leen las toxicidades arbitrarias
        numTox = CInt(dr2("NumToxicos"))
        ' Toxic names are appended only to the header; their codes do not go into cods, because
        ' the callers read toxic values per element from a separate table.
        If numTox > 1 Then
            datGenCont = mCL.LeerTabla("MCTX_DatosGenerales", -1, "IdCont")
            For Each dr4 In datGenCont.Rows
                lisConts += " " + cCom(CStr(dr4.Item("NombreContaminante")))
            Next
        End If
        Return lisConts
    End Function


    ''' <summary>
    ''' Writes one line per row of adtElems in table order; each line starts with a space and holds
    ''' one value per positive code, then the toxic values, with no count, number or name. The
    ''' column read is cargaHipo for type 13, concSalida for types 90 and 40, and carga1 otherwise.
    ''' </summary>
    Private Function condInic(ByVal aiTipElem As Integer, ByRef aiCods() As Integer, ByRef adtElems As DataTable, _
            ByRef adtConc As DataTable, ByVal anTox As Integer, ByVal adtTox As DataTable)
        Dim drAux As DataRow
        Dim icodElem As Integer
        Dim linea As String = ""

        Dim cCarg1 As String = "carga1"
        If aiTipElem = 13 Then cCarg1 = "cargaHipo"
        If aiTipElem = 90 Or aiTipElem = 40 Then cCarg1 = "concSalida"

        Try
            For Each dr as DataRow in adtElems.Rows
                icodElem = CInt(dr.Item("CodElemento"))
                For nt = 0 To aiCods.Length - 1
                    If aiCods(nt) > 0 Then
                        Try
                            drAux = adtConc.Select("codOrigen=" + CStr(icodElem) + " and TipoContam=" + CStr(aiCods(nt)))(0)
                            linea &= " " & drAux.Item(cCarg1)
                        Catch ex As Exception
                            linea += " 0"
                        End Try
                    End If
                Next
                If anTox > 0 Then 'añade las toxicidades
                    For Each drAux In adtTox.Select("CodElemento=" + CStr(icodElem), "IdCont")
                        linea &= " " & drAux.Item("Valor")
                    Next
                End If
                linea += vbCrLf
            Next
        Catch ex As Exception
            ' Errors outside the per-code Catch, such as a failed toxic Select, are rethrown with
            ' the code of the element being written, and ex.ToString keeps the inner trace.
            Throw New Exception("Error function condInic. Elem." + CStr(icodElem) + vbCrLf + ex.ToString)
        End Try
        Return linea
    End Function


    ''' <summary>
    ''' Writes intake lines grouped by parent. For each type-30 element in table order, it reads the
    ''' type-40 elements with that element's CodElemento as the second argument, then writes one
    ''' concSalida line per intake in the condInic layout.
    ''' </summary>
    Private Function condInicTomas(ByVal aiTipElem As Integer, ByRef aiCods() As Integer, ByRef adtConc As DataTable, _
               ByVal anTox As Integer, ByVal adtTox As DataTable)
        Dim drAux, dr As DataRow
        Dim dtE, dtS As DataTable
        Dim icodElem As Integer
        Dim linea As String = ""

        Dim cConc As String = "concSalida"

        dtE = mCL.leerTipoEnTAuxEscElem(30, -1)
        Try
            'recorrer elemTomaQ
            For Each drE As DataRow In dtE.Rows
                dtS = mCL.leerTipoEnTAuxEscElem(40, CInt(drE.Item("CodElemento")))
                For Each drAux In dtS.Rows
                    icodElem = CInt(drAux.Item("CodElemento"))
                    For nt = 0 To aiCods.Length - 1
                        If aiCods(nt) > 0 Then
                            Try
                                dr = adtConc.Select("codOrigen=" + CStr(icodElem) + " and TipoContam=" + CStr(aiCods(nt)))(0)
                                linea &= " " & dr.Item(cConc)
                            Catch ex As Exception
                                linea += " 0"
                            End Try
                        End If
                    Next
                    If anTox > 0 Then 'añade las toxicidades
                        For Each drTox As DataRow In adtTox.Select("CodElemento=" + CStr(icodElem), "IdCont")
                            dr = drTox
                            linea &= " " & dr.Item("Valor")
                        Next
                    End If
                    linea += vbCrLf
                Next
            Next
        Catch ex As Exception
            Throw New Exception("Error function condInicTomas. Elem." + CStr(icodElem) + vbCrLf + ex.ToString)
        End Try
        Return linea
    End Function

    ''' <summary>
    ''' Writes the alarm block: the row count, then for each alarm of scenario Esce its name, its
    ''' codElemMide with a running ordinal, its tipo, and one line of thresholds. npc counts the
    ''' standard slots left out by disabled modules, which shrinks the threshold vector.
    ''' </summary>
    Friend Sub EscribirIndicAlarma(ByVal datAlarm As DataTable, ByVal datUmbral As DataTable, ByVal Esce As Integer, ByVal datEle As DataTable)
        Dim cont, ntemp, nOD, nNH4, nVT As Integer ' Contadores para poder etiquetar a los indicadores de alarma.
        Dim dr, dr1 As DataRow
        Dim i As Integer
        Dim IAlarm As New IAlarma
        cont = 0 : ntemp = 0 : nOD = 0 : nNH4 = 0 : nVT = 0
        Dim npc As Integer   'nª previo de contaminantes (orden en gescal.frm)
        ' npc adds 1 without temperature, 3 when nitrogen is on but phytoplankton is off, 6 when
        ' OD is on without nitrogen, and 8 without OD. Example: temperature on, OD on and nitrogen
        ' off give npc = 6.
        If ModTemp Then
            wr.Write(My.Resources.Gesc_Etiq_Temp)
        Else
            npc += 1
        End If
        If ModOD Then
            If ModNitrogeno Then
                If Not ModFito Then npc = npc + 3
            Else
                npc = npc + 6
            End If
        Else
            npc = npc + 8
        End If
        ' Upper bound is 9 + numContArbi - npc. With numContArbi = 2 and npc = 3 this gives 9
        ' slots (0..8). It is sized once and cleared for each indicator, so a slot not set by an
        ' indicator stays 0.
        ReDim IAlarm.vecUmbral(9 + numContArbi - npc)
        '1      OD
        '2      DBO5
        '3      DBOu
        '4      Norg
        '5      NH4
        '6      NO2
        '6      NO3
        '7      Fitoplancton
        '8      T. Formas (Coliformes Fecales)
        '9      T. Voláiles (Amoniaco)

        wr.Write(My.Resources.Gesc_IndicAlarmCalidad) : wr.WriteLine()
        ' This counts all rows in datAlarm, including those of other scenarios, while the loop
        ' below writes only the rows of Esce.
        wr.Write(datAlarm.Rows.Count) : wr.WriteLine()


        wr.Write(My.Resources.Gesc_DescrIndicadores) : wr.WriteLine()
        If datAlarm.Rows.Count > 0 Then
            For Each dr In datAlarm.Rows
                If dr.Item("CodEscenario") = Esce Then
                    wr.Write(dr.Item("nombre")) : wr.WriteLine()
                    wr.Write(dr.Item("codElemMide"))
                    ' Codes 1 to 5 share one counter, while 6, 7 and 8 each keep their own, and
                    ' other codes get no ordinal. Example: codes 2, 6, 4 in turn are written as 2
                    ' 1, then 6 1, then 4 2.
                    If dr.Item("codElemMide") > 0 And dr.Item("codElemMide") < 6 Then
                        cont += 1
                        wr.Write(" ") : wr.Write(cont)
                    ElseIf dr.Item("codElemMide") = 6 Then
                        ntemp += 1
                        wr.Write(" ") : wr.Write(ntemp)
                    ElseIf dr.Item("codElemMide") = 7 Then
                        nOD += 1
                        wr.Write(" ") : wr.Write(nOD)
                    ElseIf dr.Item("codElemMide") = 8 Then
                        nVT += 1
                        wr.Write(" ") : wr.Write(nVT)
                    End If
                    wr.Write(" ")
                    wr.Write(dr.Item("tipo")) : wr.WriteLine()
                    ' Clearing the vector for each alarm keeps the previous indicator's thresholds
                    ' out, and any slot not set below is written as 0.
                    Array.Clear(IAlarm.vecUmbral, 0, IAlarm.vecUmbral.Length)
                    For Each dr1 In datUmbral.Rows


                        If dr.Item("CodOrigen") = dr1.Item("CodOrigen") And dr.Item("CodEscenario") = dr1.Item("CodEscenario") And dr.Item("CodEscenario") = Esce Then
                            ' TipoContam 1 goes to slot 0, codes above 9 go to TipoContam minus 9,
                            ' and codes 2 to 9 go to TipoContam plus numContArbi minus 1. Example
                            ' with numContArbi = 2: code 11 goes to slot 2, code 2 to slot 3 and
                            ' code 9 to slot 10.
                            If dr1.Item("TipoContam") = 1 Then
                                IAlarm.vecUmbral(0) = CDbl(dr1.Item("umbral")) 'OD
                            End If
                            If dr1.Item("TipoContam") > 9 Then
                                IAlarm.vecUmbral(CInt(dr1.Item("TipoContam") - 9)) = CDbl(dr1.Item("umbral"))
                            End If
                            If dr1.Item("TipoContam") > 1 And dr1.Item("TipoContam") < 10 Then
                                'Aniadido + numContArbi porque ahora hay muchísima mas informacion. Todo lo que esta debajo hay que subirlo numContArbi.
                                IAlarm.vecUmbral(CInt(dr1.Item("TipoContam") + numContArbi - 1)) = CDbl(dr1.Item("umbral"))
                            End If
                        End If
                    Next
                    ' The loop writes slots 0 to 7 + numContArbi - npc, each followed by a space.
                    ' The line after it uses i, by then 8 + numContArbi - npc, for the last value
                    ' with no trailing space. With numContArbi = 2 and npc = 0, that is 11 values,
                    ' slots 0 to 10.
                    For i = 0 To 7 + numContArbi - npc
                        wr.Write(IAlarm.vecUmbral(i))
                        wr.Write(" ")
                    Next
                    wr.Write(IAlarm.vecUmbral(i))
                    wr.WriteLine()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes the header, then numC as given rather than counted from the table, then the month
    ''' label line. After that, each curve of scenario Esce gets its name through cCom and its
    ''' twelve values on one line, from October to September.
    ''' </summary>
    Friend Sub EscribirCurvasTemp(ByVal DatCurvas As DataTable, ByVal numC As Integer, ByVal Esce As Integer)
        Dim dr As DataRow
        wr.WriteLine(My.Resources.Gesc_CurvMod)
        wr.WriteLine(numC)
        wr.WriteLine(My.Resources.Etiq_Meses)
        For Each dr In DatCurvas.Rows
            If dr.Item("CodEscenario") = Esce Then
                wr.WriteLine(cCom(dr.Item("NomCurva")))
                wr.Write(dr.Item("oct")) : wr.Write(" ")
                wr.Write(dr.Item("nov")) : wr.Write(" ")
                wr.Write(dr.Item("dic")) : wr.Write(" ")
                wr.Write(dr.Item("ene")) : wr.Write(" ")
                wr.Write(dr.Item("feb")) : wr.Write(" ")
                wr.Write(dr.Item("mar")) : wr.Write(" ")
                wr.Write(dr.Item("abr")) : wr.Write(" ")
                wr.Write(dr.Item("may")) : wr.Write(" ")
                wr.Write(dr.Item("jun")) : wr.Write(" ")
                wr.Write(dr.Item("jul")) : wr.Write(" ")
                wr.Write(dr.Item("ago")) : wr.Write(" ")
                wr.Write(dr.Item("sep"))
                wr.WriteLine()
            End If
        Next
    End Sub
    '
    Friend Sub EscribeEsto(ByVal as1 As String)
        wr.WriteLine(as1)
    End Sub

    ''' <summary>
    ''' Returns, for each element of the requested type in the current scenario, the 1-based
    ''' position of its curve id among the scenario's modulation curves sorted by id, each preceded
    ''' by a space. Example: with curve ids 4, 7 and 9, an element whose aCampo is 7 adds " 2".
    ''' </summary>
    Private Function numsCurva(ByVal aTabla, ByVal aCampo, aIelem) As String
        Dim dr1 As DataRow, dt1, dtM As DataTable
        Dim i, j, numC As Integer, IdC1, st3ElemsCurva As String
        st3ElemsCurva = ""
        IdC1 = "SELECT NomElem," & aCampo & " FROM TAuxEscElem INNER JOIN " & aTabla & " ON (TAuxEscElem.CodElemento=" & aTabla & ".gtCodOrigen) AND (TAuxEscElem.CodEscenario=" & aTabla & ".CodEscenario) WHERE "
        ' aIelem 50 selects types 50 to 54, 1201 and 1202 select type 12 with EpiHipolimnion true
        ' or false, and any other value is used as the type itself.
        If aIelem = 50 Then
            IdC1 += "(CodTipoElem)>=50 And (CodTipoElem)<=54 "
        ElseIf aIelem = 1201 Then
            IdC1 += "(codTipoElem)=12 and EpiHipolimnion=true"
        ElseIf aIelem = 1202 Then
            IdC1 += "(codTipoElem)=12 and EpiHipolimnion=false"
        Else
            IdC1 &= "(codTipoElem)=" & aIelem
        End If


        ' Ordering by CodTipoElem and NumUser fixes the order of the numbers in the result.
        IdC1 += " and TAuxEscElem.CodEscenario=" + CStr(mCL.Escenario) + " ORDER BY CodTipoElem, NumUser"

        dt1 = mCL.dtConsultaBD(IdC1)
        dtM = mCL.dtConsultaBD("SELECT id FROM MC_curvasModulacion WHERE CodEscenario=" + CStr(mCL.Escenario) + " ORDER BY id")
        For i = 0 To dt1.Rows.Count - 1
            dr1 = dt1.Rows(i)
            numC = CInt(dr1.Item(aCampo))
            ' An element whose curve id matches no row adds nothing, so the result can hold fewer
            ' numbers than elements.
            For j = 1 To dtM.Rows.Count
                If numC = dtM.Rows(j - 1).Item(0) Then
                    st3ElemsCurva = st3ElemsCurva + " " + CStr(j)
                End If
            Next j
        Next i
        Return st3ElemsCurva
    End Function

    ''' <summary>
    ''' Returns 0 for an empty field, which includes DBNull because its ToString is empty. It also
    ''' returns 0 for "-1" unless pruebaMenos1 is False; any other value comes back as its text.
    ''' </summary>
    Private Function RevisaDato(ByVal aDato As Object, Optional ByVal pruebaMenos1 As Boolean = True)
        Dim sDato As String = aDato.ToString()
        If sDato = "" Then Return 0
        If sDato = "-1" And pruebaMenos1 Then Return 0
        Return sDato
    End Function


#End Region


#End Region

End Class
