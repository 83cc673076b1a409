' Generates the text input files for a Simrisk run from scenario data in the database, driving a
' held simges writer in its Simrisk mode. EscribeSimrisk first lets that writer produce its own
' output, then writes simrisk.vol with start-month volumes and simrisk.dat with dates, priority
' groups and per-element percentile blocks. EscribePunteo and EscribeGenesis separately write
' punteo.dat and the GENESIS.dat/GENESIS.ini pair. Every query goes through mEscSimges.mCL, and
' errors are caught and returned as text instead of thrown. When percentile or group tables are
' too short, default rows are inserted into the database before writing, depending on
' mEscSimges.version.
Option Explicit On

Imports System.IO
Imports System.Text

Public Class Simrisk
    Implements IDisposable

    ''' <summary>
    ''' Shared writer whose version, connection layer (mCL) and aportation helpers every method here
    ''' uses; each public entry point sets its paraSimrisk flag before using it.
    ''' </summary>
    Dim mEscSimges As New simges
    ''' <summary>
    ''' Used only to fetch numbered message texts through msg for error reports.
    ''' </summary>
    Dim mCEsc As New clsFunciones

    ''' <summary>
    ''' Set to True by restrGruposIsop when, even after seeding, fewer than two priority groups
    ''' exist.
    ''' </summary>
    Dim mbInboEstado As Boolean = False
    ''' <summary>
    ''' Collects warning lines raised while simrisk.dat is built; EscribeSimrisk appends it to its
    ''' result.
    ''' </summary>
    Dim msInfoEstado As String

    ''' <summary>
    ''' Returns the concatenated diagnostics: the simges writer's result, then escribeVolIni's and
    ''' escribeDatGen's error text (empty on success), then the queued warnings.
    ''' </summary>
    Public Function EscribeSimrisk(ByVal asBD As String, ByVal aiEscenario As Integer) As String
        'Archivos de configuración y control
        'geomCalibPremin.cal
        'Fijado en W-simriskWin:
        '    simrisk.dat VOLINI.vol simrisk.apo SimRiskTFM.cfg SimRiskTFM.ctr

        'Archivos apo (se leen los existentes)
        'simrisk.apo en general

        mEscSimges.paraSimrisk = True

        'Escenario de Simrisk creado por los datos existentes en la BD Aqueduct
        EscribeSimrisk = mEscSimges.EscribeSimges(asBD, aiEscenario)

        'simrisk.vol
        EscribeSimrisk += escribeVolIni()
        'Simrisk.dat
        EscribeSimrisk += escribeDatGen()
        ' Must stay after escribeDatGen, because msInfoEstado is only filled while simrisk.dat is
        ' being written.
        EscribeSimrisk += msInfoEstado
    End Function

    ''' <summary>
    ''' Writes each type-12 element's name and its TipoDato 201 value at the simulation start month,
    ''' then one name-and-value pair per initial volume of each type-110 element. Returns empty text
    ''' on success, or the current element's name plus the exception.
    ''' </summary>
    Private Function escribeVolIni() As String
        Dim odtTabla, odtHistor, odHistorAcuif As DataTable
        Dim odrFila As DataRow
        Dim i1, mes1 As Integer
        Dim s As String
        Dim iNV, jj As Integer  ' Nº vol net iniciales
        Dim dVolIniAcuif, dValor As Single

        Try
            s = ""
            odtTabla = mEscSimges.mCL.leerTipoEnTAuxEscElem(12, -1)
            odtHistor = mEscSimges.mCL.dtConsultaBD("select RKAnioInicioSimulacion,RKMesInicioSimulacion from ArchivosSimulacion where CodEscenario=" & mEscSimges.mCL.Escenario)
            ' Start year and month come from the first ArchivosSimulacion row of the scenario; Val
            ' turns an empty or non-numeric field into 0.
            i1 = CInt(Val(odtHistor.Rows(0).Item(0)))
            mes1 = CInt(Val(odtHistor.Rows(0).Item(1)))
            Using objSW As StreamWriter = New StreamWriter(msPathEsc & "simrisk.vol")

                For Each odrFila In odtTabla.Rows
                    ' Keeps the current element name so the outer Catch can report which element
                    ' was being written when something failed.
                    s = CStr(odrFila.Item("NomElem"))
                    objSW.WriteLine(cCom(odrFila.Item("NomElem").ToString))

                    ' RevisaDato turns a missing value or -1 into 0, so an element without a
                    ' start-month record is written as 0.
                    objSW.WriteLine(RevisaDato(mEscSimges.mCL.sConsultaBD("select Valor from TAuxMensualHistor where CodEscenario=" & mEscSimges.mCL.Escenario & _
                                            " and CodElemento=" & odrFila.Item("CodElemento") & _
                                            " and Annio=" & i1 & _
                                            " and Mes=" & mes1 & _
                                            " and TipoDato=201"), True))

                Next

                odtTabla = mEscSimges.mCL.leerTipoEnTAuxEscElem(110, -1)
                For Each odrFila In odtTabla.Rows
                    s = CStr(odrFila.Item("NomElem"))
                    ' The row's own CodTipoElem chooses the volume source: for 113, 115, 116 and
                    ' 117 the number of AcuifEstadoInicial rows sets how many volumes are written;
                    ' any other type writes one volume, defaulting to aVInicial.
                    Select Case odrFila.Item("CodTipoElem") ' Si Acuif con CodModelo hace falta leer los valores
                        Case 113, 115, 116, 117 'Acuif con modelo CodModelo y ACuif con NumUser
                            odHistorAcuif = mEscSimges.mCL.dtConsultaBD("select * from AcuifEstadoInicial where CodEscenario=" & mEscSimges.mCL.Escenario & _
                                                    " and CodElemento=" & odrFila.Item("CodElemento") & " order by IndiceAutovalor")
                            iNV = odHistorAcuif.Rows.Count

                        Case Else
                            iNV = 1
                            dVolIniAcuif = CSng(Val(mEscSimges.mCL.sConsultaBD("select aVInicial from Acuiferos where " & _
                                            " CodEscenario=" & mEscSimges.mCL.Escenario & _
                                            " and CodElemento=" & odrFila.Item("CodElemento"))))
                    End Select
                    ' History rows above TipoDato 1100 at the start month hold volume jj under
                    ' code 1100 + jj and take priority over the fallbacks read above.
                    odtHistor = mEscSimges.mCL.dtConsultaBD("select * from TAuxMensualHistor where CodEscenario=" & mEscSimges.mCL.Escenario & _
                                    " and CodElemento=" & odrFila.Item("CodElemento") & _
                                    " and Annio=" & i1 & _
                                    " and Mes=" & mes1 & " and TipoDato>1100 order by TipoDato")

                    For jj = 1 To iNV
                        objSW.WriteLine(cCom(odrFila.Item("NomElem").ToString & ": v" & jj))
                        Try
                            ' When no row with TipoDato 1100 + jj exists, Select returns an empty
                            ' array and indexing it throws, which routes control to the fallback.
                            ' Example: three AcuifEstadoInicial rows and only 1101 in history give
                            ' v1 from history and v2, v3 from IndiceAutovalor 2 and 3.
                            dValor = CSng(odtHistor.Select("TipoDato=" & 1100 + jj)(0).Item("Valor"))
                        Catch
                            ' Fallback is the AcuifEstadoInicial row with matching
                            ' IndiceAutovalor, or the single aVInicial value; if this also fails,
                            ' the outer Catch reports it with the element name.
                            Select Case odrFila.Item("CodTipoElem") ' Si Acuif con CodModelo hace falta leer los valores
                                Case 113, 115, 116, 117 'Acuif con modelo CodModelo y ACuif con NumUser
                                    dValor = CSng(odHistorAcuif.Select("IndiceAutovalor=" & jj)(0).Item("Valor"))
                                Case Else
                                    dValor = dVolIniAcuif
                            End Select
                        End Try
                        objSW.WriteLine(RevisaDato(dValor, True)) 'v1 v2 etc
                    Next
                Next
                objSW.Close()
            End Using
            Return ""
        Catch ex As Exception
            Return vbCrLf & s & " : " & ex.ToString
        End Try
    End Function

    ''' <summary>
    ''' Sections go out in a fixed order: model and scenario names, the date line, priority groups,
    ''' reservoir percentiles, demands, power stations, aquifers, then alarm indicators.
    ''' </summary>
    Private Function escribeDatGen() As String
        'Simrisk.dat (similar a genesis.dat y otros archivos)
        Dim odt As DataTable

        Try
            Using objSw As StreamWriter = New StreamWriter(msPathEsc & "simrisk.dat", False, Encoding.GetEncoding(28591))

                odt = mEscSimges.mCL.dtConsultaBD("select * from Escenario where CodEscenario=" & mEscSimges.mCL.Escenario)

                objSw.WriteLine(cCom(odt.Rows(0)("NomModelo")))

                objSw.WriteLine(cCom(odt.Rows(0)("NomEscenario")))

                ' fechasSimulacion and restrGruposIsop return text without a trailing line break,
                ' so WriteLine is used; the block builders after them end every line with vbCrLf
                ' themselves and go through Write.
                objSw.WriteLine(fechasSimulacion())
                objSw.WriteLine(restrGruposIsop())
                objSw.Write(datosEmbalses(False)) 'no alarma (modelo+NumUser)
                objSw.Write(datosDemandas())
                objSw.Write(datosCentrales())
                ' The [ACUIFEROS] header and its contents appear only when the version is at least
                ' 3.039.
                If mEscSimges.version >= 3.039 Then
                    objSw.WriteLine("[ACUIFEROS]")
                    objSw.Write(datosAcuiferos())
                End If

                ' The reservoir builder is reused with IAlarma True, switching to type-100
                ' elements, their gtNombre and statistic types 706/705.
                objSw.WriteLine("[INDICADORES ALARMA]")
                objSw.Write(datosEmbalses(True)) 'alarma (gtNombre)

                objSw.Close()
            End Using
            Return ""
        Catch ex As Exception
            Return vbCrLf & ex.ToString
        End Try
    End Function

    ''' <summary>
    ''' Returns "startMonth startYear endMonth endYear simulations", the end month being the last of
    ''' RKMesesSimulacion months counted from the start.
    ''' </summary>
    Private Function fechasSimulacion() As String
        ' Elabora la línea 3 de simrisk.dat
        Dim odt As DataTable
        Dim s As String
        Dim i1, me1 As Integer

        odt = mEscSimges.mCL.dtConsultaBD("select * from ArchivosSimulacion where CodEscenario=" & mEscSimges.mCL.Escenario)

        i1 = CInt(Val(odt.Rows(0)("RKAnioInicioSimulacion")))
        me1 = CInt(Val(odt.Rows(0)("RKMesInicioSimulacion")))
        s = me1 & " " & i1 & " "

        ' Example: start month 10 of year Y with 15 months gives me1 = 10 + 15 - 1 = 24, i1 = Y +
        ' Int(24/12) = Y + 2 and 24 Mod 12 = 0, corrected to month 12 of Y + 1. Start month 3 with
        ' 5 months gives month 7 of the same year.
        me1 = CInt(me1 + Val(odt.Rows(0)("RKMesesSimulacion")) - 1)
        i1 = CInt(i1 + Int(me1 / 12))
        me1 = me1 Mod 12
        If me1 = 0 Then
            me1 = 12
            i1 = i1 - 1
        End If
        s = s & me1 & " " & i1 & " " & Val(odt.Rows(0)("RKNumeroSimulaciones"))
        fechasSimulacion = s
    End Function
    ''' <summary>
    ''' Writes the count of groups after the first, their NGrupo values on one line, their CoefRestr
    ''' values on the next, then the first row's CoefRestr. Example: rows (-1000, 0), (1, 0.5), (2,
    ''' 0.8) give "2", "1 2 ", "0.5 0.8 ", "0".
    ''' </summary>
    Private Function restrGruposIsop() As String
        Dim odt As DataTable
        Dim i As Integer
        Dim sConsulta As String

        sConsulta = "select NGrupo,CoefRestr from RK_Isop where CodEscenario=" & mEscSimges.mCL.Escenario & " ORDER BY NGrupo"
        odt = mEscSimges.mCL.dtConsultaBD(sConsulta)
        ' Fewer than two rows triggers seeding RK_Isop from the demand intake priorities, followed
        ' by a fresh read.
        If odt.Rows.Count < 2 Then
            rellenaRK_Isop()
            odt = mEscSimges.mCL.dtConsultaBD(sConsulta)
        End If
        ' If seeding still leaves fewer than two groups, a warning is queued and an empty line is
        ' written in place of the block.
        If odt.Rows.Count < 2 Then
            msInfoEstado += My.Resources.SRK_isoprioritarios & vbCrLf
            mbInboEstado = True
            Return ""
        End If


        ' Row 0, the lowest NGrupo (the -1000 row when seeded), stays out of the counted lists and
        ' only supplies the final coefficient.
        restrGruposIsop = CInt(odt.Rows.Count - 1) & vbCrLf

        For i = 1 To odt.Rows.Count - 1
            restrGruposIsop = restrGruposIsop & odt.Rows(i).Item(0).ToString & " "
        Next

        restrGruposIsop = restrGruposIsop & vbCrLf

        For i = 1 To odt.Rows.Count - 1
            restrGruposIsop = restrGruposIsop & odt.Rows(i).Item(1).ToString & " "
        Next

        restrGruposIsop = restrGruposIsop & vbCrLf & odt.Rows(0).Item("CoefRestr").ToString

    End Function

    ''' <summary>
    ''' Builds, per reservoir or alarm indicator, a name line and two percentile blocks from
    ''' RK_Estadisticas: statistic type iTipoDEstInv, then iTipoDEstInv - 1, each ordered by Valor.
    ''' Up to version 3.04 missing percentiles are seeded with defaults and the second block is
    ''' padded to nine values; later versions prefix each block with its count.
    ''' </summary>
    Private Function datosEmbalses(Optional ByVal IAlarma As Boolean = False) As String
        Dim odt, odtEmb As DataTable
        Dim str As String
        Dim odrN, odrP As DataRow
        Dim iNumPerc As Integer
        Dim dValores() As Single
        Dim iTipoDEst, iTipoDEstInv As Integer

        ' Devuelve por cada embalse (o indicador de alarma):
        '       Descripción del embalse
        '       Info de los percentiles
        '       Información de percentiles invertidos (para problemas de calidad)

        ' idestad = CPtesElem= 701 percentiles, 702 perc. inversos (ambos gestión de alto nivel)

        datosEmbalses = ""

        ' Alarm mode reads type-100 elements with statistic types 706 and 705; normal mode reads
        ' type-12 elements with 702 and 701.
        If IAlarma Then
            iTipoDEst = 100 'gtEmbalse
            iTipoDEstInv = 706
        Else
            iTipoDEst = 12
            iTipoDEstInv = 702
        End If
        odtEmb = mEscSimges.mCL.leerTipoEnTAuxEscElem(iTipoDEst, -1)
        For Each odrN In odtEmb.Rows

            ' From version 3.05 on, alarm rows whose tipoElemento is 20 are skipped entirely, name
            ' line included.
            If IAlarma And mEscSimges.version > 3.049 Then
                If odrN.Item("tipoElemento") = 20 Then
                    Continue For 'Excluimos causes si se editan en SimGes y versiones 3.05+
                End If
            End If

            datosEmbalses = datosEmbalses & cCom(odrN.Item(IIf(IAlarma, "gtNombre", "NomElem")).ToString) & vbCrLf
            ' percentiles 'X'
            str = "Select * from RK_Estadisticas where CodEscenario=" & Escenario & " and CodElemento=" & odrN.Item("CodElemento").ToString & " and TipoDato=" & iTipoDEstInv & " order by Valor"

            odt = mEscSimges.mCL.dtConsultaBD(str)
            ' Seeding happens only up to version 3.04 and only with fewer than three rows; the
            ' defaults are stored in RK_Estadisticas and the query repeated so the file shows the
            ' stored rows.
            If mEscSimges.version <= 3.04 Then 'añadido 20110922
                If odt.Rows.Count < 3 Then
                    '-- creamos los percentiles !!
                    dValores = {10, 20, 30, 40, 50, 60, 70, 80, 90, 99}

                    rellenaRK_Estadisticas(CInt(odrN.Item("CodElemento")), iTipoDEstInv, dValores)
                    odt = mEscSimges.mCL.dtConsultaBD(str)
                End If
            End If

            ' Count and values of the first block are both capped at 20: with 25 stored rows the
            ' header says 20 and only the 20 lowest values are written.
            iNumPerc = IIf(odt.Rows.Count < 20, odt.Rows.Count, 20)
            datosEmbalses = datosEmbalses & iNumPerc & vbCrLf

            iNumPerc = 0
            For Each odrP In odt.Rows
                iNumPerc = iNumPerc + 1
                datosEmbalses = datosEmbalses & odrP.Item("Valor").ToString & " "
                If iNumPerc = 20 Then Exit For
            Next
            datosEmbalses = datosEmbalses & vbCrLf

            ' percentiles '100-x'
            str = "Select * from RK_Estadisticas where CodEscenario=" & Escenario & " and CodElemento=" & odrN.Item("CodElemento").ToString & " and TipoDato=" & (iTipoDEstInv - 1) & " order by Valor"

            odt = mEscSimges.mCL.dtConsultaBD(str)
            If mEscSimges.version <= 3.04 Then 'añadido 20110922
                If odt.Rows.Count < 3 Then
                    '-- creamos los percentiles !!
                    dValores = {10, 20, 30, 40, 50, 60, 70, 80, 90}

                    rellenaRK_Estadisticas(CInt(odrN.Item("CodElemento")), iTipoDEstInv - 1, dValores)
                    odt = mEscSimges.mCL.dtConsultaBD(str)
               End If
            End If

            iNumPerc = 0
            ' Only versions after 3.04 give the second block a count line; older versions get no
            ' count but are padded to nine values below.
            If mEscSimges.version > 3.04 Then 'añadido 20110922
                datosEmbalses = datosEmbalses & odt.Rows.Count & vbCrLf
            End If
            For Each odrP In odt.Rows
                iNumPerc = iNumPerc + 1
                datosEmbalses = datosEmbalses & odrP.Item("Valor").ToString & " "
            Next

            ' Example: with six values iNumPerc becomes 7 and the loop writes "100 " for 7, 8 and
            ' 9, giving nine entries; with nine or more nothing is added.
            If mEscSimges.version <= 3.04 And iNumPerc < 9 Then 'añadido 20110922
                iNumPerc = iNumPerc + 1
                Do While iNumPerc <= 9
                    datosEmbalses = datosEmbalses & "100 "
                    iNumPerc = iNumPerc + 1
                Loop
            End If

            datosEmbalses = datosEmbalses & vbCrLf


        Next
    End Function
    ''' <summary>
    ''' For each type-30 demand, writes its name, its RKCoefRestr from DemandaCons, percentile
    ''' blocks for statistic types 704 then 703, and the name and RKCoefRestr of each type-40 intake
    ''' whose NudoDestino is that demand, ordered by NumUser.
    ''' </summary>
    Private Function datosDemandas() As String
        ' Descripción de la demanda más nivel de prioridad (tomadaDemanda)
        ' Restricciones de la demanda
        Dim odt, odtDem, odtTD As DataTable
        Dim str As String
        Dim odrN, odrP As DataRow
        Dim iElemDem, iNumPerc As Integer
        Dim dValores() As Single

        datosDemandas = ""

        odtDem = mEscSimges.mCL.leerTipoEnTAuxEscElem(30, -1)
        For Each odrN In odtDem.Rows
            iElemDem = CInt(odrN.Item("CodElemento"))
            ' Descripción  (TAuxEscElem (codTipoElem=30)
            datosDemandas = datosDemandas & cCom(odrN.Item("NomElem").ToString) & vbCrLf

            odt = mEscSimges.mCL.LeerTabla("DemandaCons", iElemDem, "")
            ' Only the first DemandaCons row is read; an empty or -1 coefficient is written as 0
            ' through RevisaDato.
            datosDemandas = datosDemandas & RevisaDato(odt.Rows(0).Item("RKCoefRestr").ToString) & vbCrLf

            ' percentiles demanda RK12
            str = "Select * from RK_Estadisticas where CodEscenario=" & Escenario & " and CodElemento=" & iElemDem.ToString & " and TipoDato=704 order by Valor"
            odt = mEscSimges.mCL.dtConsultaBD(str)
            ' Defaults {25, 50, 75, 98} are seeded only with fewer than two rows and version at
            ' most 3.04; unlike the reservoir blocks there is no padding.
            If odt.Rows.Count < 2 AndAlso mEscSimges.version <= 3.04 Then 'añadido 20110922
                ' creamos los percentiles
                dValores = {25, 50, 75, 98}

                rellenaRK_Estadisticas(CInt(odrN.Item("CodElemento")), 704, dValores)
                odt = mEscSimges.mCL.dtConsultaBD(str)

            End If

            iNumPerc = 0
            If mEscSimges.version > 3.04 Then 'añadido 20110922
                datosDemandas = datosDemandas & odt.Rows.Count & vbCrLf
            End If
            For Each odrP In odt.Rows
                iNumPerc = iNumPerc + 1
                datosDemandas = datosDemandas & odrP.Item("Valor").ToString & " "
            Next
            datosDemandas = datosDemandas & vbCrLf

            ' percentiles demanda RK13
            str = "Select * from RK_Estadisticas where CodEscenario=" & Escenario & " and CodElemento=" & iElemDem.ToString & " and TipoDato=703 order by Valor"
            odt = mEscSimges.mCL.dtConsultaBD(str)
            If odt.Rows.Count < 2 AndAlso mEscSimges.version <= 3.04 Then 'añadido 20110922
                ' creamos los percentiles
                dValores = {25, 50, 75, 98}

                rellenaRK_Estadisticas(CInt(odrN.Item("CodElemento")), 703, dValores)
                odt = mEscSimges.mCL.dtConsultaBD(str)

            End If
            iNumPerc = 0
            If mEscSimges.version > 3.04 Then 'añadido 20110922
                datosDemandas = datosDemandas & odt.Rows.Count & vbCrLf
            End If
            For Each odrP In odt.Rows
                iNumPerc = iNumPerc + 1
                datosDemandas = datosDemandas & odrP.Item("Valor").ToString & " "
            Next
            datosDemandas = datosDemandas & vbCrLf

            ' Coeficientes de restricción de las tomas de la demanda

            str = "SELECT NomElem, NumUser, RKCoefRestr "
            ' The join matches intakes to elements on both element code and scenario, so intakes
            ' of other scenarios are excluded.
            str += "FROM TAuxEscElem INNER JOIN TomaDemanda ON (TomaDemanda.CodElemento = TAuxEscElem.CodElemento) AND (TAuxEscElem.CodEscenario=TomaDemanda.CodEscenario) "
            str += "WHERE CodTipoElem = 40 And TAuxEscElem.CodEscenario =" & mEscSimges.mCL.Escenario & " AND NudoDestino=" & iElemDem
            str += " ORDER BY NumUser"

            odtTD = mEscSimges.mCL.dtConsultaBD(str)
            For Each odrP In odtTD.Rows
                datosDemandas = datosDemandas & cCom(odrP.Item("NomElem").ToString) & vbCrLf
                datosDemandas = datosDemandas & odrP.Item("RKCoefRestr").ToString & vbCrLf
            Next

        Next

    End Function

    ''' <summary>
    ''' For each type-80 element, writes its name and the RKCoefRestr of its first CentralHidro row,
    ''' as stored and without RevisaDato.
    ''' </summary>
    Private Function datosCentrales() As String
        Dim odtC As DataTable
        Dim odt As DataTable
        Dim odrN As DataRow

        datosCentrales = ""
        ' Parámetros 2º bloque para la herramienta de optimización (deben existir porque los crea -si no- Aqueduct al abrir el Escenario)
        odtC = mEscSimges.mCL.leerTipoEnTAuxEscElem(80, -1)
        For Each odrN In odtC.Rows
            datosCentrales = datosCentrales & cCom(odrN.Item("NomElem").ToString) & vbCrLf
            odt = mEscSimges.mCL.LeerTabla("CentralHidro", CInt(odrN.Item("CodElemento")), "")
            datosCentrales = datosCentrales & odt.Rows(0).Item("RKCoefRestr").ToString & vbCrLf
        Next

    End Function

    ''' <summary>
    ''' For each type-110 element, writes its name, one line with the value count of each of its
    ''' numPCAcu series, then one line of values per series; series iAcu uses TipoDato 720 + iAcu,
    ''' sorted by Valor and cut to 19 values.
    ''' </summary>
    Private Function datosAcuiferos() As String
        Dim odtC As DataTable
        Dim odt As DataTable
        Dim odrN As DataRow
        Dim iCodAcu, iAcu, iNumPC, iNumDatos, iDato As Integer
        Dim sCons, sDatos, sNumDatos As String

        datosAcuiferos = ""
        ' Parámetros del módulo de acuíferos
        odtC = mEscSimges.mCL.leerTipoEnTAuxEscElem(110, -1)
        For Each odrN In odtC.Rows
            sDatos = ""
            sNumDatos = ""
            iCodAcu = CInt(odrN.Item("CodElemento"))

            datosAcuiferos = datosAcuiferos & cCom(odrN.Item("NomElem").ToString) & vbCrLf

            iNumPC = numPCAcu(CInt(odrN.Item("CodTipoElem")), iCodAcu)

            For iAcu = 1 To iNumPC
                'el TipoDato es 720+iAcu, con iAcu de 1 a iNumPC (numPCAcu)
                sCons = "Select * from RK_Estadisticas where CodEscenario=" & GlobalGescal.Escenario & " and CodElemento=" & iCodAcu & " and TipoDato=" & 720 + iAcu & " order by Valor"
                odt = mEscSimges.mCL.dtConsultaBD(sCons)
                iNumDatos = CInt(IIf(odt.Rows.Count <= 19, odt.Rows.Count, 19))
                sNumDatos = sNumDatos & iNumDatos & " "
                For iDato = 0 To iNumDatos - 1
                    sDatos = sDatos & (odt.Rows(iDato).Item("Valor") & " ")
                Next
                sDatos = sDatos & vbCrLf
            Next
            ' Example: two series with 5 and 25 stored rows produce "5 19 ", then a line of 5
            ' values and a line of the 19 lowest values.
            datosAcuiferos = datosAcuiferos & sNumDatos & vbCrLf & sDatos
        Next

    End Function
    ''' <summary>
    ''' Returns the series count for element type p1: for 117 it counts the element's TAuxParCont
    ''' rows, otherwise it reads iTab at p1 - 110, so type 110 gives 1 and type 113 gives 3; other
    ''' values index outside iTab and raise an exception.
    ''' </summary>
    Private Function numPCAcu(ByVal p1 As Integer, ByVal codAcu As Integer) As Integer
        Dim iTab() As Integer = {1, 2, 2, 3, 4, 2, 4}

        If p1 = 117 Then
            numPCAcu = CInt(mEscSimges.mCL.sConsultaBD("select count(*) from TAuxParCont where CodEscenario=" & GlobalGescal.Escenario & " and CodAcu=" & codAcu))
        Else
            numPCAcu = iTab(p1 - 110)
        End If
    End Function

    ''' <summary>
    ''' Seeds RK_Isop with one row per distinct gtNPrioridad of the scenario's demand intakes plus a
    ''' group -1000, all with coefficient 0, and returns escribeDataTable's result.
    ''' </summary>
    Private Function rellenaRK_Isop() As String
        Dim odt As DataTable

        odt = mEscSimges.mCL.dtConsultaBD("Select distinct CodEscenario, gtNPrioridad as NGrupo from TomaDemanda where CodEscenario=" & mEscSimges.mCL.Escenario & " order by gtNPrioridad")

        ' The third argument of Columns.Add is a column expression, so CoefRestr is computed as 0
        ' for every row.
        odt.Columns.Add("CoefRestr", GetType(Single), 0.0)
        ' Group -1000 sorts ahead of any larger priority when read back ordered by NGrupo, making
        ' it the row restrGruposIsop handles separately.
        odt.Rows.Add(mEscSimges.mCL.Escenario, -1000, 0.0)
        rellenaRK_Isop = mEscSimges.mCL.escribeDataTable("RK_Isop", odt)

    End Function
    ''' <summary>
    ''' Inserts one RK_Estadisticas row per value of aVals for element aElem and type aTipoDato;
    ''' callers re-query afterwards to see them.
    ''' </summary>
    Private Function rellenaRK_Estadisticas(ByVal aElem As Integer, ByVal aTipoDato As Integer, ByVal aVals() As Single) As String
        Dim odt As DataTable
        Dim i As Integer

        '' creamos los percentiles !!
        odt = New DataTable
        odt.Columns.Add("Valor", GetType(Double))

        For i = 0 To UBound(aVals)
            odt.Rows.Add(aVals(i))
        Next
        ' Added after the rows as expression columns, so the constant scenario, element and type
        ' values apply to every row already present.
        odt.Columns.Add("CodEscenario", GetType(Integer), Escenario)
        odt.Columns.Add("CodElemento", GetType(Integer), aElem)
        odt.Columns.Add("TipoDato", GetType(Integer), aTipoDato)

        mEscSimges.mCL.escribeDataTable("RK_Estadisticas", odt)
        Return ""
    End Function

    ''' <summary>
    ''' Writes two header lines, the start year, month, month count and aProbSuperacion (-1 when
    ''' omitted), the aportation block, then the quoted path of the aportations file from the simges
    ''' writer; returns IniciaDatos' message plus any error text.
    ''' </summary>
    Public Function EscribePunteo(ByVal asBD As String, ByVal aiEscenario As Integer, ByVal ani1 As Integer, ByVal mes1 As Integer, ByVal nMeses As Integer, Optional ByVal aProbSuperacion As Double = -1) As String
        Dim msg1 As String

        mEscSimges.paraSimrisk = True
        'Escenario de Simrisk creado por los datos existentes en la BD Aqueduct
        msg1 = mEscSimges.IniciaDatos(asBD, aiEscenario)

        Try
            Using objSW As StreamWriter = New StreamWriter(msPathEsc & "punteo.dat", False, Encoding.GetEncoding(28591))

                objSW.WriteLine(My.Resources.SRK_Version)
                objSW.WriteLine(2)

                objSW.WriteLine(My.Resources.SRK_cosas)
                objSW.WriteLine(ani1 & " " & mes1 & " " & nMeses & " " & aProbSuperacion)

                objSW.WriteLine(numsAports())
                objSW.WriteLine(My.Resources.SRK_datosHisto)

                ' If the aportations file cannot be written, the method returns with message 4001;
                ' Using still closes punteo.dat, which then lacks its final line.
                If mEscSimges.EscribeAportaciones(asBD, aiEscenario) = False Then
                    Return msg1 & vbCrLf & mCEsc.msg(4001)
                Else
                    objSW.WriteLine(Chr(34) & mEscSimges.ArchivoAportaciones & Chr(34))
                End If
                objSW.Close()
            End Using
            Return msg1
        Catch ex As Exception
            Return msg1 & vbCrLf & ex.ToString
        End Try
    End Function

    ''' <summary>
    ''' Returns a header, the number of type-20 elements, a second header, then one number per
    ''' element on a single line, with no trailing line break.
    ''' </summary>
    Private Function numsAports() As String
        Dim odt As DataTable
        Dim i, iEscritas As Integer
        Dim iNumEnDatosAporta As Integer

        numsAports = My.Resources.SRK_numSeries & vbCrLf

        odt = mEscSimges.mCL.leerTipoEnTAuxEscElem(20, -1)
        iEscritas = odt.Rows.Count


        numsAports = numsAports & iEscritas & vbCrLf

        ' DatosAportacionesSimGes is read only for database versions of at least 2.7; a value
        ' outside 1 to 3, or an older database, counts as 3.
        If GlobalGescal.mNVERSIBD >= 2.7 Then
            Dim t As DataTable
            t = mEscSimges.mCL.LeerTabla("Escenario", -1, "")
            iNumEnDatosAporta = CInt(t.Rows(0).Item("DatosAportacionesSimGes"))
            If iNumEnDatosAporta < 1 Or iNumEnDatosAporta > 3 Then iNumEnDatosAporta = 3
        Else
            iNumEnDatosAporta = 3
        End If

        numsAports = numsAports & My.Resources.SRK_numSerieEnOrden & vbCrLf
        ' With setting 3 each element gets the column ColAport assigns for type 202; otherwise
        ' elements are numbered 1, 2, 3 in row order.
        For i = 0 To iEscritas - 1
            If iNumEnDatosAporta = 3 Then
                numsAports = numsAports & mEscSimges.ColAport(CInt(odt.Rows(i).Item("CodElemento")), 202) & " "
            Else
                numsAports = numsAports & i + 1 & " "
            End If
        Next

    End Function

    ''' <summary>
    ''' Writes three file names to GENESIS.dat and to GENESIS.ini the header "numeroSeries year
    ''' month nMeses 0" plus the two prior aportation values of each series. Each file has its own
    ''' Try, so a failure on the first still lets the second be written; all messages go into the
    ''' returned text.
    ''' </summary>
    Public Function EscribeGenesis(ByVal asBD As String, ByVal aiEscenario As Integer, ByVal ani1 As Integer, ByVal mes1 As Integer, ByVal nMeses As Integer, ByRef numeroSeries As Integer) As String
        Dim msg1 As String

        mEscSimges.paraSimrisk = True

        msg1 = mEscSimges.IniciaDatos(asBD, aiEscenario)

        Try
            Using objSW As StreamWriter = New StreamWriter(msPathEsc & "GENESIS.dat", False, Encoding.GetEncoding(28591))

                objSW.WriteLine(cCom("genesis.gen"))
                objSW.WriteLine(cCom("genesis.ini"))
                objSW.WriteLine(cCom("simrisk.apo"))
                objSW.Close()
            End Using
        Catch ex As Exception
            msg1 = msg1 & vbCrLf & ex.ToString
        End Try

        Try
            Using objSW As StreamWriter = New StreamWriter(msPathEsc & "GENESIS.ini", False, Encoding.GetEncoding(28591))

                objSW.WriteLine(numeroSeries & " " & ani1 & " " & mes1 & " " & nMeses & " 0")

                objSW.WriteLine(apot_1(ani1, mes1, msg1))

                objSW.Close()
            End Using
        Catch ex As Exception
            msg1 = msg1 & vbCrLf & ex.ToString
        End Try


        Return msg1

    End Function

    ''' <summary>
    ''' For each type-20 element, returns one line with its TipoDato 202 value for the month before
    ''' lmes1/lanio1 and for the month before that. Missing values are written as 0 and reported in
    ''' aMSG with message 4002 and the year-month; exceptions also go to aMSG.
    ''' </summary>
    Private Function apot_1(ByVal lanio1 As Integer, ByVal lmes1 As Integer, ByRef aMSG As String) As String
        Dim odt As DataTable
        Dim odr As DataRow
        Dim i, iAnio, iMes, iEscritas, iNumEnDatosAporta As Integer
        Dim s As String
        Dim iCol() As Integer
        Dim odta As String

        apot_1 = ""
        Try
            'a leer: series aportaciones del Esc mensual (no tieneCodParam y Axi1)
            odt = mEscSimges.mCL.leerTipoEnTAuxEscElem(20, -1)
            iEscritas = odt.Rows.Count
            If GlobalGescal.mNVERSIBD >= 2.7 Then
                Dim t As DataTable
                t = mEscSimges.mCL.LeerTabla("Escenario", -1, "")
                iNumEnDatosAporta = CInt(t.Rows(0).Item("DatosAportacionesSimGes"))
                If iNumEnDatosAporta < 1 Or iNumEnDatosAporta > 3 Then iNumEnDatosAporta = 3
            Else
                iNumEnDatosAporta = 3
            End If

            ReDim iCol(iEscritas)

            For i = 1 To iEscritas
                If iNumEnDatosAporta = 3 Then
                    iCol(mEscSimges.ColAport(CInt(odt.Rows(i - 1).Item("CodElemento")), 202)) = i
                Else
                    iCol(i) = i
                End If
            Next

            For i = 1 To iEscritas 'solo las series que existan
                odr = odt.Rows(i - 1)
                s = "select Valor from TAuxMensualHistor where CodEscenario=" & mEscSimges.mCL.Escenario & " and CodElemento=" & odr.Item("CodElemento") & " and TipoDato=202"

                ' Example: a start in month 1 of year Y reads month 12 of Y - 1, then month 11 of
                ' Y - 1; a start in month 2 reads month 1 of Y, then month 12 of Y - 1.
                iMes = CInt(IIf(lmes1 = 1, 12, lmes1 - 1))
                iAnio = CInt(IIf(iMes = 12, lanio1 - 1, lanio1))

                odta = mEscSimges.mCL.sConsultaBD(s & " and Annio=" & iAnio & " and Mes=" & iMes)
                If odta.ToString = "" Then
                    aMSG = aMSG & vbCrLf & mCEsc.msg(4002) & " " & iAnio & "-" & iMes
                End If
                apot_1 = apot_1 & (RevisaDato(odta) & " ")

                iMes = CInt(IIf(iMes = 1, 12, iMes - 1))
                iAnio = CInt(IIf(iMes = 12, iAnio - 1, iAnio))
                odta = mEscSimges.mCL.sConsultaBD(s & " and Annio=" & iAnio & " and Mes=" & iMes)
                If odta.ToString = "" Then
                    aMSG = aMSG & vbCrLf & mCEsc.msg(4002) & " " & iAnio & "-" & iMes
                End If
                apot_1 = apot_1 & (RevisaDato(odta) & vbCrLf)
            Next

        Catch ex As Exception
            aMSG = aMSG & vbCrLf & ex.ToString
        End Try

    End Function


    ''' <summary>
    ''' Empty text becomes 0, "-1" becomes 0 unless pruebaMenos1 is False, and anything else returns
    ''' as its string form; only the exact text "-1" matches.
    ''' </summary>
    Private Function RevisaDato(ByVal aDato As Object, Optional ByVal pruebaMenos1 As Boolean = True) As Object
        Dim sDato As String = aDato.ToString

        Select Case sDato
            Case ""
                Return 0
            Case "-1"
                If pruebaMenos1 Then Return 0
        End Select
        Return sDato
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean = False ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Restores the application culture to OriginalCulture, only on an explicit Dispose
                ' and only the first time.
                My.Application.ChangeCulture(OriginalCulture)
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
