' Writes the temperature block of the quality model's input file through the shared writer wr, and
' loads temperature data into class-level arrays of conductions, aquifers, returns and intakes.
' Element rows are first sorted into groups by type code. Each conduction group takes its base
' temperature and heat-exchange coefficient from the temperature row with the same element and
' scenario. Every group is then reordered by ascending user number before anything is written, so
' output columns follow that order. Reservoirs are split into epilimnion and hypolimnion lists,
' and liMetodoTemp chooses between meteorological rows read per element from the database (value
' 2) and lines of base temperatures, curve numbers and coefficients.
Option Strict Off
Option Explicit On
Imports System
Imports OleDb

Partial Friend Class ClaseEscrituraGesCal

    'Asignan numeros de console a los elementos para la salida de datos
    'Cargan los datos de temperatura para todos los elementos en la
    'estructura conducciones/embalses del programa de calidad

    ''' <summary>
    ''' Escribe datos de temperatura
    ''' </summary>
    Friend Sub EscribirDatTemperatura(ByVal Dat As System.Data.DataTable, ByVal DatEle As System.Data.DataTable, Optional ByVal liMetodoTemp As Integer = 0)

        Dim i As Integer
        Dim x As Integer
        ' The same CondTemp serves every conduction row, so any field the current row does not set
        ' keeps the value left by the previous element.
        Dim CondTemp, CondTemp1, CondTemp2, CondTemp3, CondTemp4, CondTemp5 As Conducc
        ' Staging arrays are filled in input order and then copied, in user-number order, into the
        ' class arrays CondT1 to CondT5.
        Dim Cond1(), Cond2(), Cond3(), Cond4(), Cond5() As Conducc
        Dim Acuif() As Acuif
        Dim Retor() As Retorn
        Dim Toms() As Toma
        CondTemp = New Conducc
        Dim AcuTemp As Acuif
        AcuTemp = New Acuif
        Dim ind, ind1, ind2, ind3, ind4, ind5, indret, indacu, indtom As Integer
        Dim indEm As Integer
        Dim EmbTemp As Embal
        EmbTemp = New Embal

        Dim rowDat As Global.System.Data.DataRow
        Dim Num As Integer
        Dim n As String
        Dim TipoElem, TemB, coefGIC As String
        Dim CodElem, CodEsc As String
        Dim Tcon1, Tcon2, Tcon3, Tcon4, Tcon5 As Object

        Dim rowEle As Global.System.Data.DataRow
        Dim c, c1, c2, c3, c4, c5, ra, ac, [to] As Integer
        Dim dtEmb As Global.System.Data.DataTable

        ' With As New, each name in this Dim gets its own ArrayList; each list collects the user
        ' numbers of one group so that the group can be sorted.
        Dim Nums1, Nums2, Nums3, Nums4, Nums5, Numsr, Numsa, numst As New ArrayList
        Dim rowTrans As Global.System.Data.DataRow
        Dim row As Global.System.Data.DataRow
        Dim Parte() As String
        Dim retTemp As Retorn
        retTemp = New Retorn
        Dim RetCad As String
        Dim TomaTemp As Toma
        TomaTemp = New Toma
        Dim TomaCad As String
        Dim Numsar As ArrayList

        'Es necesario hacerlo de este modo, para que se puedan ordenar los arrays

        'Inicializar los arrays que voy a utilizar en el ordenamiento
        x = 1
        ind = 0
        ind1 = 0
        ind2 = 0
        ind3 = 0
        ind4 = 0
        indEm = 0
        indacu = 0
        indret = 0
        indtom = 0
        ' ReDim without Preserve discards whatever these class arrays held from an earlier call.
        ' ReDim(n) makes n+1 slots (0 to n), and the fill loops below only reach n-1, so the last
        ' slot keeps its default value.
        ReDim CondT1(contConduccT1)
        ReDim CondT2(contConduccT2)
        ReDim CondT3(contConduccT3)
        ReDim CondT4(contConduccT4)
        ReDim CondT5(contConduccT5)
        ReDim Acuifers(NumAcu)
        ReDim Retornos(NumRet)
        ReDim Tomas(NumTom)

        ' Local arrays are sized the same way, and the scans below visit their extra,
        ' never-assigned slot as well.
        ReDim Cond1(contConduccT1)
        ReDim Cond2(contConduccT2)
        ReDim Cond3(contConduccT3)
        ReDim Cond4(contConduccT4)
        ReDim Cond5(contConduccT5)
        ReDim Retor(NumRet)
        ReDim Acuif(NumAcu)
        ReDim Toms(NumTom)

        ' The resource header line is written before anything else in this block.
        wr.WriteLine(My.Resources.Gesc_Temp)
        ' Query prefix for per-element temperature rows; the element code and scenario are
        ' appended later, e.g. prefix & 15 & Esce & 2 gives a filter on gtCodOrigen=15 and
        ' CodEscenario=2.
        Dim sSenEle As String = "Select * from MC_Temperatura where gtCodOrigen="
        Dim Esce As String = " and CodEscenario="
        'Ordenamiento de los elementos

        For Each rowEle In DatEle.Rows
            ' Type codes 50 to 54 feed conduction groups 1 to 5, codes 110 to 117 all feed the
            ' aquifer list, 90 feeds returns and 40 feeds intakes; rows with any other code are
            ' ignored. With Option Strict Off these comparisons are late-bound on the row values.
            If rowEle("CodTipoElem") = 50 Then
                'Ahora en elemento de calidad llevará tambien el número de usuario,
                'aunque sólo va a ser utilizado por la generador de datos
                CondTemp.cad = rowEle("NomElem")
                CondTemp.num = CInt(rowEle("NumUser"))
                CondTemp.HayCTDifusa = False
                ' Every temperature row is scanned; if several match the element and scenario, the
                ' last one wins, and if none match, the temperature fields keep their earlier
                ' values.
                For Each rowDat In Dat.Rows
                    If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") Then
                        CondTemp.tempBase = CDbl(rowDat("tempBase"))
                        CondTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                        CondTemp.codElem = CInt(rowDat("gtCodOrigen"))
                        CondTemp.codEsc = CInt(rowDat("CodEscenario"))
                    End If
                Next
                ' The element goes into the next free staging slot, and its user number is
                ' recorded for the sort.
                Cond1(ind) = CondTemp
                Nums1.Add(CondTemp.num)
                ind = ind + 1

            ElseIf rowEle("CodTipoElem") = 51 Then
                CondTemp.cad = rowEle("NomElem")
                CondTemp.num = CInt(rowEle("NumUser"))
                CondTemp.HayCTDifusa = False
                ' Unlike types 50 and 52, codElem and codEsc come from the element row first, so
                ' they are set even when no temperature row matches.
                CondTemp.codElem = rowEle("CodElemento")
                CondTemp.codEsc = CInt(rowEle("CodEscenario"))
                For Each rowDat In Dat.Rows
                    If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") Then
                        CondTemp.tempBase = CDbl(rowDat("tempBase"))
                        CondTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                        CondTemp.codElem = CInt(rowDat("gtCodOrigen"))
                        CondTemp.codEsc = CInt(rowDat("CodEscenario"))
                    End If
                Next
                Cond2(ind1) = CondTemp
                Nums2.Add(CondTemp.num)
                ind1 = ind1 + 1

            ElseIf rowEle("CodTipoElem") = 52 Then
                CondTemp.cad = rowEle("NomElem")
                CondTemp.num = CInt(rowEle("NumUser"))
                CondTemp.HayCTDifusa = False
                For Each rowDat In Dat.Rows
                    If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") Then
                        CondTemp.tempBase = CDbl(rowDat("tempBase"))
                        CondTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                        CondTemp.codElem = CInt(rowDat("gtCodOrigen"))
                        CondTemp.codEsc = CInt(rowDat("CodEscenario"))
                    End If
                Next
                Cond3(ind2) = CondTemp
                Nums3.Add(CondTemp.num)
                ind2 = ind2 + 1

            ElseIf rowEle("CodTipoElem") = 53 Then
                CondTemp.cad = rowEle("NomElem")
                CondTemp.num = CInt(rowEle("NumUser"))
                CondTemp.HayCTDifusa = False
                CondTemp.codElem = rowEle("CodElemento")
                CondTemp.codEsc = CInt(rowEle("CodEscenario"))
                For Each rowDat In Dat.Rows
                    If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") Then
                        CondTemp.tempBase = CDbl(rowDat("tempBase"))
                        CondTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                        CondTemp.codElem = CInt(rowDat("gtCodOrigen"))
                        CondTemp.codEsc = CInt(rowDat("CodEscenario"))
                    End If
                Next
                Cond4(ind3) = CondTemp
                Nums4.Add(CondTemp.num)
                ind3 = ind3 + 1

            ElseIf rowEle("CodTipoElem") = 54 Then
                CondTemp.cad = rowEle("NomElem")
                CondTemp.num = CInt(rowEle("NumUser"))
                CondTemp.HayCTDifusa = False
                CondTemp.codElem = rowEle("CodElemento")
                CondTemp.codEsc = CInt(rowEle("CodEscenario"))
                For Each rowDat In Dat.Rows
                    If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") Then
                        CondTemp.tempBase = CDbl(rowDat("tempBase"))
                        CondTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                        CondTemp.codElem = CInt(rowDat("gtCodOrigen"))
                        CondTemp.codEsc = CInt(rowDat("CodEscenario"))
                    End If
                Next
                Cond5(ind4) = CondTemp
                Nums5.Add(CondTemp.num)
                ind4 = ind4 + 1

            ElseIf rowEle("CodTipoElem") = 110 Then
                ' Aquifers carry no temperature values here, only name, codes and user number.
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 111 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 112 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 113 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 114 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 115 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 116 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1
            ElseIf rowEle("CodTipoElem") = 117 Then
                AcuTemp.cad = rowEle("NomElem")
                AcuTemp.HayCTDifusa = False
                AcuTemp.codElem = CInt(rowEle("CodElemento"))
                AcuTemp.codEsc = CInt(rowEle("CodEscenario"))
                AcuTemp.num = CInt(rowEle("NumUser"))
                Acuif(indacu) = AcuTemp
                Numsa.Add(AcuTemp.num)
                indacu = indacu + 1

            ElseIf rowEle("CodTipoElem") = 90 Then
                retTemp.cad = rowEle("NomElem")
                retTemp.codElem = rowEle("CodElemento")
                ' num is assigned from the row value without CInt, which relies on implicit
                ' conversion under Option Strict Off.
                retTemp.num = rowEle("numUser")
                retTemp.codEsc = CInt(rowEle("CodEscenario"))
                Retor(indret) = retTemp
                Numsr.Add(retTemp.num)
                indret = indret + 1

            ElseIf rowEle("CodTipoElem") = 40 Then
                ' Intakes are staged like returns, with all fields taken from the element row.
                TomaTemp.cad = rowEle("NomElem")
                TomaTemp.codElem = rowEle("CodElemento")
                TomaTemp.codEsc = rowEle("CodEscenario")
                TomaTemp.num = rowEle("numUser")
                Toms(indtom) = TomaTemp
                numst.Add(TomaTemp.num)
                indtom += 1

            End If
        Next

        ' Each list is sorted ascending with the default comparer, which fixes the output order of
        ' every group.
        Nums1.Sort()
        Nums2.Sort()
        Nums3.Sort()
        Nums4.Sort()
        Nums5.Sort()
        Numsr.Sort()
        Numsa.Sort()
        numst.Sort()

        'Carga de los datos de temperatura ordenados
        For c1 = 0 To contConduccT1 - 1
            ' For each sorted position, all staged entries are scanned and the one whose user
            ' number matches is copied. For example, staged numbers 7, 3, 5 sort to 3, 5, 7, so
            ' CondT1(0) gets element 3, CondT1(1) element 5 and CondT1(2) element 7. If two
            ' elements share a number, both positions get the later staged one. There must be at
            ' least contConduccT1 type-50 rows, or Nums1(c1) is out of range.
            For c = 0 To Cond1.Length - 1
                If Nums1(c1) = Cond1(c).num Then CondT1(c1) = Cond1(c)
            Next
        Next

        ' Groups 2 to 5 are placed the same way, each bounded by its own contConduccT count.
        For c2 = 0 To contConduccT2 - 1
            For c = 0 To Cond2.Length - 1
                If Nums2(c2) = Cond2(c).num Then CondT2(c2) = Cond2(c)
            Next
        Next

        For c3 = 0 To contConduccT3 - 1
            For c = 0 To Cond3.Length - 1
                If Nums3(c3) = Cond3(c).num Then CondT3(c3) = Cond3(c)
            Next
        Next

        For c4 = 0 To contConduccT4 - 1
            For c = 0 To Cond4.Length - 1
                If Nums4(c4) = Cond4(c).num Then CondT4(c4) = Cond4(c)
            Next
        Next

        For c5 = 0 To contConduccT5 - 1
            For c = 0 To Cond5.Length - 1
                If Nums5(c5) = Cond5(c).num Then CondT5(c5) = Cond5(c)
            Next
        Next

        ' Returns, aquifers and intakes are ordered the same way into the class arrays Retornos,
        ' Acuifers and Tomas; this method writes none of them to the file.
        For ra = 0 To NumRet - 1
            For c = 0 To Retor.Length - 1
                If Numsr(ra) = Retor(c).num Then Retornos(ra) = Retor(c)
            Next
        Next

        For ac = 0 To NumAcu - 1
            For c = 0 To Acuif.Length - 1
                If Numsa(ac) = Acuif(c).num Then Acuifers(ac) = Acuif(c)
            Next
        Next

        ' The loop variable is bracketed because To is a keyword in Visual Basic.
        For [to] = 0 To NumTom - 1
            For c = 0 To Toms.Length - 1
                If numst([to]) = Toms(c).num Then Tomas([to]) = Toms(c)
            Next
        Next

        'Nombre de las conducciones en la primera línea del fichero
        wr.WriteLine(msNombresConducciones)

        'Escribir datos de temperatura - MC_Temperatura
        If liMetodoTemp = 2 Then

            Dim rowTemp As DataRow
            Dim DTTemp As DataTable

            ' Ten output lines, one per meteorological field and its matching nc field. Each line
            ' gathers one space-terminated value per conduction. The strings start as Nothing, and
            ' &= treats that as empty.
            Dim lsLinea(9) As String

            ' Columns follow the row order of mDTConds, not the sorted CondT order, and the
            ' scenario comes from mCL.Escenario rather than from the element rows.
            For Each row In mDTConds.Rows
                DTTemp = mCL.dtConsultaBD(sSenEle & row.Item("CodElemento") & Esce & mCL.Escenario)
                ' Only the first returned row is used; if the query returns no rows, Rows(0)
                ' throws.
                rowTemp = DTTemp.Rows(0)

                lsLinea(0) &= rowTemp.Item("HSW") & " "
                lsLinea(1) &= rowTemp.Item("ncHSW") & " "
                lsLinea(2) &= rowTemp.Item("Taire") & " "
                lsLinea(3) &= rowTemp.Item("ncTaire") & " "
                lsLinea(4) &= rowTemp.Item("HumRel") & " "
                lsLinea(5) &= rowTemp.Item("ncHumRel") & " "
                lsLinea(6) &= rowTemp.Item("Nub") & " "
                lsLinea(7) &= rowTemp.Item("ncNub") & " "
                lsLinea(8) &= rowTemp.Item("VelViento") & " "
                lsLinea(9) &= rowTemp.Item("ncVelViento") & " "

            Next

            ' Lines are written in field order, each ending with the trailing space added above.
            For i = 0 To 9
                wr.WriteLine(lsLinea(i))
            Next

        Else

            'Imprimir valores de temperaturas
            For c1 = 0 To contConduccT1 - 1
                ' x marks the first value, so that no space comes before it. Only group 1 clears
                ' x, so if contConduccT1 is 0 the line begins with a space. For example, group 1
                ' values 12.5 and 14 plus group 2 value 9 give "12.5 14 9".
                If x = 1 Then
                    wr.Write(CondT1(c1).tempBase)
                    x = 0
                Else
                    wr.Write(" " & CondT1(c1).tempBase)
                End If
            Next

            For c2 = 0 To contConduccT2 - 1
                wr.Write(" " & CondT2(c2).tempBase)
            Next

            For c3 = 0 To contConduccT3 - 1
                wr.Write(" " & CondT3(c3).tempBase)
            Next

            For c4 = 0 To contConduccT4 - 1
                wr.Write(" " & CondT4(c4).tempBase)
            Next

            For c5 = 0 To contConduccT5 - 1
                wr.Write(" " & CondT5(c5).tempBase)
            Next
            ' x is reset so that the next line also starts without a leading space.
            x = 1
            wr.WriteLine()

            'Imprimir los números de las curvas de temperaturas de las conducciones
            wr.WriteLine(numsCurva("MC_Temperatura", "numeroCurva", 50))

            ' Coefficients are written in the same group and sorted order, with the same spacing
            ' as the temperatures above.
            For c1 = 0 To contConduccT1 - 1
                If x = 1 Then
                    wr.Write(CondT1(c1).coefGIC)
                    x = 0
                Else
                    wr.Write(" " & CondT1(c1).coefGIC)
                End If
            Next

            For c2 = 0 To contConduccT2 - 1
                wr.Write(" " & CondT2(c2).coefGIC)
            Next

            For c3 = 0 To contConduccT3 - 1
                wr.Write(" " & CondT3(c3).coefGIC)
            Next

            For c4 = 0 To contConduccT4 - 1
                wr.Write(" " & CondT4(c4).coefGIC)
            Next

            For c5 = 0 To contConduccT5 - 1
                wr.Write(" " & CondT5(c5).coefGIC)
            Next
            x = 1
            wr.WriteLine()

        End If

        'Inicializamos EmbalsesHipo y EmbalsesEpi
        EmbalsesHipo = New ArrayList
        ' Both reservoir lists are rebuilt on each call, so entries from a previous call are
        ' dropped.
        EmbalsesEpi = New ArrayList

        'Obtenemos todos los embalses
        Dim dtEmbalses As New DataTable
        ' Each row returned here must provide NomElem, NumUser, CodElemento and CodEscenario,
        ' which the loop below reads.
        dtEmbalses = mCL.leerTipoEnTAuxEscElem(12, -1)

        'si hay algún embalse
        '---Debemos recorrer todos los embalses de nuestro modelo.
        '   Si son hipolimnion los añadimos a EmbalsesHipo
        '   si son epilimnion los añadimos a EmbalsesEpi

        For Each rowEle In dtEmbalses.Rows

            'Rellenamos EmbTemp
            EmbTemp.cad = rowEle("NomElem")
            ' EmbTemp is reused like CondTemp, so curve number and coefficients carry over until a
            ' matching row overwrites them.
            EmbTemp.num = rowEle("NumUser")

            ' Each matching temperature row adds one list entry: a reservoir with both a True and
            ' a False EpiHipolimnion row appears in both lists, and one with no matching row
            ' appears in neither. Lists keep the dtEmbalses row order, with no sort by user
            ' number.
            For Each rowDat In Dat.Rows

                If rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") And rowDat("EpiHipolimnion") = True Then
                    EmbTemp.tempBase = CDbl(rowDat("tempBase"))
                    EmbTemp.numCurva = CInt(rowDat("numeroCurva"))
                    EmbTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                    EmbTemp.codElem = CInt(rowDat("gtCodOrigen"))
                    EmbTemp.codEsc = CInt(rowDat("CodEscenario"))

                    ' indEm counts the entries added across both lists.
                    indEm += 1
                    EmbalsesEpi.Add(EmbTemp)

                ElseIf rowDat("gtCodOrigen") = rowEle("CodElemento") And rowDat("CodEscenario") = rowEle("CodEscenario") And rowDat("EpiHipolimnion") = False Then
                    EmbTemp.tempBase = CDbl(rowDat("tempBase"))
                    EmbTemp.numCurva = CInt(rowDat("numeroCurva"))
                    EmbTemp.coefGIC = CDbl(rowDat("CoefIntercCalor"))
                    EmbTemp.codElem = CInt(rowDat("gtCodOrigen"))
                    EmbTemp.codEsc = CInt(rowDat("CodEscenario"))

                    indEm += 1
                    EmbalsesHipo.Add(EmbTemp)

                End If

            Next

        Next 'embalse


        ' The reservoir section is written only if there is at least one epilimnion entry;
        ' hypolimnion entries alone produce no output.
        If EmbalsesEpi.Count > 0 Then

            'Imprimir nombres de embalses
            wr.WriteLine(msNombresEmbalses)

            If liMetodoTemp = 2 Then

                Dim rowTemp As DataRow
                Dim DTTemp As DataTable

                ' Eleven lines: the ten conduction fields plus KeLum.
                Dim lsLinea(10) As String

                ' Columns follow the row order of mDTEmb, and each query uses the scenario in
                ' mCL.Escenario.
                For Each row In mDTEmb.Rows
                    DTTemp = mCL.dtConsultaBD(sSenEle & row.Item("CodElemento") & Esce & mCL.Escenario)
                    rowTemp = DTTemp.Rows(0)

                    lsLinea(0) &= rowTemp.Item("HSW") & " "
                    lsLinea(1) &= rowTemp.Item("ncHSW") & " "
                    lsLinea(2) &= rowTemp.Item("Taire") & " "
                    lsLinea(3) &= rowTemp.Item("ncTaire") & " "
                    lsLinea(4) &= rowTemp.Item("HumRel") & " "
                    lsLinea(5) &= rowTemp.Item("ncHumRel") & " "
                    lsLinea(6) &= rowTemp.Item("Nub") & " "
                    lsLinea(7) &= rowTemp.Item("ncNub") & " "
                    lsLinea(8) &= rowTemp.Item("VelViento") & " "
                    lsLinea(9) &= rowTemp.Item("ncVelViento") & " "
                    lsLinea(10) &= rowTemp.Item("KeLum") & " "

                Next

                ' Each of the eleven lines is written as built, with a trailing space.
                For i = 0 To 10
                    wr.WriteLine(lsLinea(i))
                Next

            Else


                'Imprimir valores de temperaturas embalses Epilimnion. 

                For i = 0 To EmbalsesEpi.Count - 1
                    If x = 1 Then
                        ' ArrayList items are Object, so reading tempBase here is a late-bound
                        ' call that needs Option Strict Off.
                        wr.Write(EmbalsesEpi(i).tempBase)
                        x = 0
                    Else
                        wr.Write(" " & EmbalsesEpi(i).tempBase)
                    End If
                Next
                ' x is reset so that the curve-number line and the hypolimnion lines start
                ' cleanly.
                x = 1
                wr.WriteLine()

                'Imprimir los números de las curvas de temperaturas de los embalses
                wr.WriteLine(numsCurva("MC_Temperatura", "numeroCurva", 1201))

                'Imprimir valores de temperaturas hipolimnion

                If EmbalsesHipo.Count > 0 Then

                    ' Hypolimnion output is its temperature line, then its curve-number line, then
                    ' a coefficient line; epilimnion coefficients are not written in this branch.
                    For i = 0 To EmbalsesHipo.Count - 1
                        If x = 1 Then
                            wr.Write(EmbalsesHipo(i).tempBase)
                            x = 0
                        Else
                            wr.Write(" " & EmbalsesHipo(i).tempBase)
                        End If
                    Next
                    x = 1
                    wr.WriteLine()

                    'Imprimir los números de las curvas de temperaturas del EpiHipolimnion
                    wr.WriteLine(numsCurva("MC_Temperatura", "numeroCurva", 1202))


                    'Imprimir coeficientes GIC
                    For i = 0 To EmbalsesHipo.Count - 1
                        If x = 1 Then
                            wr.Write(EmbalsesHipo(i).coefGIC)
                            x = 0
                        Else
                            wr.Write(" " & EmbalsesHipo(i).coefGIC)
                        End If
                    Next

                    ' Ends the coefficient line; x is not read again in this method after this
                    ' point.
                    wr.WriteLine()

                End If

            End If 'Si entra en GESCAL por IE 2 o por IE1

        End If

        ' NumeroRet stores how many type-90 elements were staged, which can differ from NumRet,
        ' the count that sized and bounded the return arrays.
        NumeroRet = indret

    End Sub

End Class
