' Copies dissolved-oxygen quality-model coefficients from a table of parameter rows into the
' shared conduit arrays CondT1 to CondT5 and the reservoir array Embalses. When ModOD is set, it
' then writes those coefficients through the shared writer wr as space-separated text lines. A row
' is applied to an element only when both its gtCodOrigen and its codEscenario equal the element's
' codElem and codEsc. Output is one line per coefficient: first a conduit block, where each line
' holds every T1 value and then the T2, T3, T4 and T5 values in that order, then a separate
' reservoir block. ModNitrogeno and, nested inside it, ModFito decide how many coefficient lines
' each block gets.
Imports System.Data

Partial Class ClaseEscrituraGesCal
    'ESCRITURA  DEL MODELO DE CALIDAD: OXÍGENO DISUELTO
    '------------------------------------------------------------
    Friend Sub EscribirDatOxigenoDisuelto(ByVal DatOxig As Data.DataTable)

        ' Holds the current input row while the For Each below walks the table; every column
        ' lookup in the copy phase reads from it.
        Dim Parametros As DataRow
        ' dato is a first-value flag: 1 means the next value starts a line and is written without
        ' a leading space, 0 means a space separator is needed. indice is the shared loop counter
        ' reused by every loop in the method.
        Dim dato, indice As Integer


        ' Each row is tested against every element of all five conduit arrays and the reservoir
        ' array, so the work grows as rows times total elements. If several rows carry the same
        ' code and scenario, the later row overwrites the earlier one. Elements that no row
        ' matches keep whatever values they already held, and an empty table copies nothing.
        For Each Parametros In DatOxig.Rows


            ' Valid T1 indices are 0 to contConduccT1 - 1. With a counter of 0 the body never
            ' runs, and the matching T1 values are simply absent from every output line.
            For indice = 0 To contConduccT1 - 1
                ' And, unlike AndAlso, evaluates both comparisons every time. The row cells are
                ' Objects, so each comparison is resolved at run time against the element's field
                ' type. A match needs both the element code and the scenario code to agree.
                If CondT1(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And CondT1(indice).codEsc = Parametros.Item("codEscenario") Then


                    ' DataRow.Item with a column name throws when the table has no such column, so
                    ' the input table must carry every column name used in this block. Each cell
                    ' is converted implicitly to the type of the field it is assigned to.
                    CondT1(indice).Ka = Parametros.Item("ctteReairKA")
                    CondT1(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    CondT1(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    CondT1(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    CondT1(indice).VelSedNO = Parametros.Item("VelSedimNitOrg")
                    CondT1(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    CondT1(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    ' The phytoplankton, phosphorus and light values are copied whatever the
                    ' ModFito and ModNitrogeno flags say; those flags only decide what gets
                    ' written later.
                    CondT1(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    CondT1(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    CondT1(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    CondT1(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    CondT1(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    CondT1(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    ' The curve-number fields are filled here, but the lines written later for the
                    ' radiation and photoperiod curves come from numsCurva, not from these fields.
                    CondT1(indice).RadMedia = Parametros.Item("radiacMedia")
                    CondT1(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    CondT1(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    CondT1(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    CondT1(indice).IntSatLum = Parametros.Item("Isat")
                    CondT1(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    ' AlfaFit is the last column copied for T1. The T2 to T5 blocks copy the same
                    ' twenty columns in a slightly different order, which has no effect because
                    ' every assignment is independent.
                    CondT1(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")

                End If

            Next
            ' Same matching rule as for T1, applied to the second conduit array and bounded by
            ' contConduccT2.
            For indice = 0 To contConduccT2 - 1
                ' ReDim without Preserve replaces vecCont1 with a new array of numContArbi + 1
                ' default-valued elements; for example, numContArbi = 3 gives indices 0 to 3. This
                ' sits inside the row loop and before the match test, so every T2 element gets a
                ' fresh array on every row, matched or not. With an empty table it never runs.
                ReDim CondT2(indice).vecCont1(numContArbi)

                ' Both conditions must hold for the row's values to be stored into this T2
                ' element.
                If CondT2(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And CondT2(indice).codEsc = Parametros.Item("codEscenario") Then

                    ' The T2 assignments pull the same columns as T1, so a row with a given code
                    ' and scenario sets identical coefficients on any element in any array that
                    ' shares that pair.
                    CondT2(indice).Ka = Parametros.Item("ctteReairKA")
                    CondT2(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    CondT2(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    CondT2(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    CondT2(indice).VelSedNO = Parametros.Item("VelSedimNitOrg")
                    CondT2(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    CondT2(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    CondT2(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    CondT2(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    CondT2(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    CondT2(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    CondT2(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    CondT2(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    ' Ke is assigned before the radiation columns here, unlike in T1. The values
                    ' stored do not depend on this order.
                    CondT2(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    CondT2(indice).RadMedia = Parametros.Item("radiacMedia")
                    CondT2(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    CondT2(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    CondT2(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    CondT2(indice).IntSatLum = Parametros.Item("Isat")
                    CondT2(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")

                End If
            Next
            ' Third conduit array, bounded by contConduccT3, with the same per-row reallocation
            ' and matching as T2.
            For indice = 0 To contConduccT3 - 1
                ' Reallocates vecCont1 for each T3 element on each row, discarding its previous
                ' contents, before the match test runs.
                ReDim CondT3(indice).vecCont1(numContArbi)

                ' Code and scenario must both equal the row's gtCodOrigen and codEscenario.
                If CondT3(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And CondT3(indice).codEsc = Parametros.Item("codEscenario") Then

                    CondT3(indice).Ka = Parametros.Item("ctteReairKA")
                    CondT3(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    CondT3(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    CondT3(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    CondT3(indice).VelSedNO = Parametros.Item("VelSedimNitOrg")
                    CondT3(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    CondT3(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    CondT3(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    CondT3(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    CondT3(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    CondT3(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    CondT3(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    CondT3(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    CondT3(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    CondT3(indice).RadMedia = Parametros.Item("radiacMedia")
                    CondT3(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    CondT3(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    CondT3(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    CondT3(indice).IntSatLum = Parametros.Item("Isat")
                    CondT3(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")

                End If
            Next
            ' Fourth conduit array, bounded by contConduccT4, processed exactly like T2 and T3.
            For indice = 0 To contConduccT4 - 1
                ' Gives each T4 element a new numContArbi + 1 element vecCont1 on every row.
                ReDim CondT4(indice).vecCont1(numContArbi)

                ' Matching rule is the same pair test used for every array in this method.
                If CondT4(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And CondT4(indice).codEsc = Parametros.Item("codEscenario") Then

                    CondT4(indice).Ka = Parametros.Item("ctteReairKA")
                    CondT4(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    CondT4(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    CondT4(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    CondT4(indice).VelSedNO = Parametros.Item("VelSedimNitOrg")
                    CondT4(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    CondT4(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    CondT4(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    CondT4(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    CondT4(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    CondT4(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    CondT4(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    CondT4(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    CondT4(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    CondT4(indice).RadMedia = Parametros.Item("radiacMedia")
                    CondT4(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    CondT4(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    CondT4(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    CondT4(indice).IntSatLum = Parametros.Item("Isat")
                    CondT4(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")

                End If
            Next
            'Lectura de las conducciones5
            For indice = 0 To contConduccT5 - 1
                ' Fifth conduit array. Its vecCont1 is reset on every row just like T2 to T4.
                ReDim CondT5(indice).vecCont1(numContArbi)

                ' Only the T5 elements whose code and scenario both match receive this row's
                ' values.
                If CondT5(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And CondT5(indice).codEsc = Parametros.Item("codEscenario") Then

                    CondT5(indice).Ka = Parametros.Item("ctteReairKA")
                    CondT5(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    CondT5(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    CondT5(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    CondT5(indice).VelSedNO = Parametros.Item("VelSedimNitOrg")
                    CondT5(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    CondT5(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    CondT5(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    CondT5(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    CondT5(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    CondT5(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    CondT5(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    CondT5(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    CondT5(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    CondT5(indice).RadMedia = Parametros.Item("radiacMedia")
                    CondT5(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    CondT5(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    CondT5(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    CondT5(indice).IntSatLum = Parametros.Item("Isat")

                    ' AlfaFit fills CoefAdicBaseAtenuaLum, which becomes the last coefficient line
                    ' of the conduit block when ModFito and ModNitrogeno are both set.
                    CondT5(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")

                End If
            Next
            'Lectura de los embalses
            For indice = 0 To EmbalsesHipo.Count - 1
                ' The loop runs to EmbalsesHipo.Count - 1 but indexes Embalses, so Embalses must
                ' have at least EmbalsesHipo.Count elements or an IndexOutOfRangeException is
                ' raised. Each reservoir's vecCont1 is reset on every row, as for T2 to T5.
                ReDim Embalses(indice).vecCont1(numContArbi)
                ' Reservoirs use the same code and scenario pair test as the conduits.
                If Embalses(indice).codElem = Parametros.Item("gtCodOrigen") _
                    And Embalses(indice).codEsc = Parametros.Item("codEscenario") Then

                    Embalses(indice).Ka = Parametros.Item("ctteReairKA")
                    ' Only reservoirs take the wind speed columns; the conduit records receive no
                    ' wind values.
                    Embalses(indice).VelViento = Parametros.Item("velocViento")
                    Embalses(indice).NumCurvaVTVelViento = Parametros.Item("ncVariacVelocVto")
                    Embalses(indice).Kd = Parametros.Item("ctteDegrMatOrgKd")
                    Embalses(indice).Vsd = Parametros.Item("ctteSedimMatOrgVsd")
                    Embalses(indice).Knoa = Parametros.Item("ctteDegrNitOrgKnoa")
                    ' The reservoir field is VelSedimNO while the conduit field is VelSedNO, but
                    ' both are filled from the same VelSedimNitOrg column.
                    Embalses(indice).VelSedimNO = Parametros.Item("VelSedimNitOrg")
                    Embalses(indice).CteNitriNH4 = Parametros.Item("ctteNitrifAmo")
                    Embalses(indice).CteDesNitri = Parametros.Item("ctteDesnitrif")
                    Embalses(indice).CteCreciFito = Parametros.Item("ctteCrecimFito")
                    Embalses(indice).CteRespFito = Parametros.Item("CtteRespirFito")
                    Embalses(indice).VelSedimFito = Parametros.Item("VelSedimFito")
                    Embalses(indice).CteDegraFosfo = Parametros.Item("ctteDegrFosOrg")
                    Embalses(indice).VelSedFosfo = Parametros.Item("velSedimFosOrg")
                    Embalses(indice).CteDegraFosfa = Parametros.Item("Kfosf")
                    Embalses(indice).CteBaseAtenuaLum = Parametros.Item("Ke")
                    Embalses(indice).RadMedia = Parametros.Item("radiacMedia")
                    Embalses(indice).NumCurvaVTRA = Parametros.Item("ncVariacRadAtm")
                    Embalses(indice).FotoPeriodo = Parametros.Item("Fotoperiodo")
                    Embalses(indice).NumCurvaVTF = Parametros.Item("ncVariacFotop")
                    Embalses(indice).IntSatLum = Parametros.Item("Isat")
                    ' After the last row has been applied, every matched element holds the values
                    ' of the last row that matched it.
                    Embalses(indice).CoefAdicBaseAtenuaLum = Parametros.Item("AlfaFit")
                End If
            Next
        Next

        ' Nothing is written unless ModOD is set. The copied field values stay in the shared
        ' arrays either way.
        If ModOD Then

            '   conducciones 1-2-3-4-5
            dato = 1
            ' Starts the oxygen section with a header resource string followed by a line break.
            wr.Write(My.Resources.Resources.Gesc_OxDis)
            wr.WriteLine()

            ' The conduit block header comes first, followed by the conduit names line. The value
            ' lines below are written in T1, T2, T3, T4, T5 order, so the names line has to follow
            ' the same order for the columns to line up.
            wr.WriteLine(My.Resources.Resources.Gesc_Conducc)
            wr.WriteLine(msNombresConducciones)

            'Variables de estado SIN VARIACION ARBITRARIA
            'Coeficiente difusión reaireación

            For indice = 0 To contConduccT1 - 1
                ' Only the T1 loop consults dato; the T2 to T5 loops always prefix a space.
                ' Example: T1 Ka values 0.5 and 0.6 and one T2 value 0.7 give "0.5 0.6 0.7". With
                ' contConduccT1 = 0 the same T2 value gives " 0.7" with a leading space, and with
                ' every counter at 0 an empty line is still written.
                If dato = 1 Then
                    wr.Write(CondT1(indice).Ka)
                    dato = 0
                Else
                    wr.Write(" " & CondT1(indice).Ka)
                End If
            Next
            ' T2 values are appended after T1 on the same line, each preceded by a space.
            For indice = 0 To contConduccT2 - 1
                wr.Write(" " & CondT2(indice).Ka)
            Next
            For indice = 0 To contConduccT3 - 1
                wr.Write(" " & CondT3(indice).Ka)
            Next
            For indice = 0 To contConduccT4 - 1
                wr.Write(" " & CondT4(indice).Ka)
            Next
            For indice = 0 To contConduccT5 - 1
                wr.Write(" " & CondT5(indice).Ka)
            Next
            ' Resetting dato to 1 before the line break lets the next coefficient line start
            ' without a separator. Every line below ends the same way.
            dato = 1
            wr.WriteLine()

            'Constante degradación materia organica

            For indice = 0 To contConduccT1 - 1
                ' Second conduit line: the organic-matter degradation constant Kd for all
                ' conduits, using the same first-value rule.
                If dato = 1 Then
                    wr.Write(CondT1(indice).Kd)
                    dato = 0
                Else
                    wr.Write(" " & CondT1(indice).Kd)
                End If
            Next
            For indice = 0 To contConduccT2 - 1
                wr.Write(" " & CondT2(indice).Kd)
            Next
            For indice = 0 To contConduccT3 - 1
                wr.Write(" " & CondT3(indice).Kd)
            Next
            For indice = 0 To contConduccT4 - 1
                wr.Write(" " & CondT4(indice).Kd)
            Next
            For indice = 0 To contConduccT5 - 1
                wr.Write(" " & CondT5(indice).Kd)
            Next
            dato = 1
            wr.WriteLine()

            'Velocidad sedimentación materia organica
            '  conducciones 1-2-3-4-5
            For indice = 0 To contConduccT1 - 1
                ' Third conduit line: Vsd. Without ModNitrogeno this is the last conduit line, so
                ' the block then holds three value lines after its three header lines.
                If dato = 1 Then
                    wr.Write(CondT1(indice).Vsd)
                    dato = 0
                Else
                    wr.Write(" " & CondT1(indice).Vsd)
                End If
            Next
            For indice = 0 To contConduccT2 - 1
                wr.Write(" " & CondT2(indice).Vsd)
            Next
            For indice = 0 To contConduccT3 - 1
                wr.Write(" " & CondT3(indice).Vsd)
            Next
            For indice = 0 To contConduccT4 - 1
                wr.Write(" " & CondT4(indice).Vsd)
            Next
            For indice = 0 To contConduccT5 - 1
                wr.Write(" " & CondT5(indice).Vsd)
            Next

            dato = 1
            wr.WriteLine()

            ' Nitrogen lines are written only when ModNitrogeno is set, which adds four lines:
            ' Knoa, VelSedNO, CteNitriNH4 and CteDesNitri. Whatever reads the file must apply the
            ' same flag to know how many lines to expect.
            If ModNitrogeno Then

                'Constante degradación nitrógeno orgánico
                '  conducciones 1-2-3-4-5
                For indice = 0 To contConduccT1 - 1
                    ' Knoa row; dato is 1 here because the Vsd line reset it.
                    If dato = 1 Then
                        wr.Write(CondT1(indice).Knoa)
                        dato = 0
                    Else
                        wr.Write(" " & CondT1(indice).Knoa)
                    End If
                Next
                For indice = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(indice).Knoa)
                Next
                For indice = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(indice).Knoa)
                Next
                For indice = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(indice).Knoa)
                Next
                For indice = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(indice).Knoa)
                Next

                dato = 1
                wr.WriteLine()

                'Velocidad sedimentación de materia organica nitrógenada
                '  conducciones 1-2-3-4-5
                For indice = 0 To contConduccT1 - 1
                    ' VelSedNO row for all five conduit arrays, in the same T1 to T5 order.
                    If dato = 1 Then
                        wr.Write(CondT1(indice).VelSedNO)
                        dato = 0
                    Else
                        wr.Write(" " & CondT1(indice).VelSedNO)
                    End If
                Next
                For indice = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(indice).VelSedNO)
                Next
                For indice = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(indice).VelSedNO)
                Next
                For indice = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(indice).VelSedNO)
                Next
                For indice = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(indice).VelSedNO)
                Next
                dato = 1
                wr.WriteLine()

                'Constante nitrificacion amonio
                '  conducciones 1-2-3-4-5
                For indice = 0 To contConduccT1 - 1
                    ' CteNitriNH4 row, from the ctteNitrifAmo column.
                    If dato = 1 Then
                        wr.Write(CondT1(indice).CteNitriNH4)
                        dato = 0
                    Else
                        wr.Write(" " & CondT1(indice).CteNitriNH4)
                    End If
                Next
                For indice = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(indice).CteNitriNH4)
                Next
                For indice = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(indice).CteNitriNH4)
                Next
                For indice = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(indice).CteNitriNH4)
                Next
                For indice = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(indice).CteNitriNH4)
                Next
                dato = 1
                wr.WriteLine()

                'Constante desnitrificación
                '  conducciones 1-2-3-4-5
                For indice = 0 To contConduccT1 - 1
                    ' CteDesNitri row. Without ModFito it ends the conduit block at seven value
                    ' lines.
                    If dato = 1 Then
                        wr.Write(CondT1(indice).CteDesNitri)
                        dato = 0
                    Else
                        wr.Write(" " & CondT1(indice).CteDesNitri)
                    End If
                Next
                For indice = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(indice).CteDesNitri)
                Next
                For indice = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(indice).CteDesNitri)
                Next
                For indice = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(indice).CteDesNitri)
                Next
                For indice = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(indice).CteDesNitri)
                Next

                dato = 1
                wr.WriteLine()

                'Modelo de fitoplancton en conducciones
                '  conducciones 1-2-3-4-5 
                If ModFito Then

                    For indice = 0 To contConduccT1 - 1
                        ' First of thirteen ModFito lines in the conduit block: CteCreciFito,
                        ' CteRespFito, VelSedimFito, CteDegraFosfo, VelSedFosfo, CteDegraFosfa,
                        ' CteBaseAtenuaLum, RadMedia, a curve line, FotoPeriodo, a curve line,
                        ' IntSatLum and CoefAdicBaseAtenuaLum. That makes twenty value lines in
                        ' total.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CteCreciFito)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CteCreciFito)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CteCreciFito)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CteCreciFito)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CteCreciFito)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CteCreciFito)
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Constante respiración fitoplancton
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' CteRespFito row, following the same first-value pattern.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CteRespFito)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CteRespFito)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CteRespFito)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CteRespFito)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CteRespFito)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CteRespFito)
                    Next

                    dato = 1
                    wr.WriteLine()

                    'Velocidad sedimentación fitoplancton
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' VelSedimFito row.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).VelSedimFito)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).VelSedimFito)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).VelSedimFito)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).VelSedimFito)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).VelSedimFito)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).VelSedimFito)
                    Next

                    dato = 1
                    wr.WriteLine()

                    'Constante degradación fósforo orgánico
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' CteDegraFosfo row, from the ctteDegrFosOrg column.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CteDegraFosfo)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CteDegraFosfo)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CteDegraFosfo)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CteDegraFosfo)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CteDegraFosfo)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CteDegraFosfo)
                    Next
                    dato = 1
                    wr.WriteLine()


                    'Velocidad sedimentación fósforo orgánico
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' VelSedFosfo row.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).VelSedFosfo)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).VelSedFosfo)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).VelSedFosfo)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).VelSedFosfo)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).VelSedFosfo)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).VelSedFosfo)
                    Next

                    dato = 1
                    wr.WriteLine()

                    'Constante degradación fósforo inorgánico
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' CteDegraFosfa row, taken from the Kfosf column.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CteDegraFosfa)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CteDegraFosfa)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CteDegraFosfa)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CteDegraFosfa)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CteDegraFosfa)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CteDegraFosfa)
                    Next

                    dato = 1
                    wr.WriteLine()

                    'Modelo de luz de conducciones
                    '  Conducciones 1-2-3-4-5

                    For indice = 0 To contConduccT1 - 1
                        ' CteBaseAtenuaLum row, taken from the Ke column.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CteBaseAtenuaLum)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CteBaseAtenuaLum)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CteBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CteBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CteBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CteBaseAtenuaLum)
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Radiacion media
                    '  conducciones 1-2-3-4-5
                    For indice = 0 To contConduccT1 - 1
                        ' RadMedia row; the curve line written next falls between it and the
                        ' FotoPeriodo row.
                        If dato = 1 Then
                            wr.Write(CondT1(indice).RadMedia)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).RadMedia)
                        End If
                    Next

                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).RadMedia)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).RadMedia)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).RadMedia)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).RadMedia)
                    Next

                    dato = 1
                    wr.WriteLine()

                    'Variación temporal de radiación
                    ' conducciones 1-2-3-4-5
                    wr.WriteLine(numsCurva("MC_OxigenoDisuelto", "ncVariacRadAtm", 50))
                    ' The row right after the radiation curve line holds FotoPeriodo values, so
                    ' the reader must expect them in this position.
                    For indice = 0 To contConduccT1 - 1
                        If dato = 1 Then
                            wr.Write(CondT1(indice).FotoPeriodo)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).FotoPeriodo)
                        End If
                    Next
                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).FotoPeriodo)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).FotoPeriodo)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).FotoPeriodo)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).FotoPeriodo)
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Variación temporal de fotoperiodo
                    'conducciones 1-2-3-4-5
                    wr.WriteLine(numsCurva("MC_OxigenoDisuelto", "ncVariacFotop", 50))

                    ' After the ncVariacFotop curve line comes the IntSatLum row, taken from the
                    ' Isat column.
                    For indice = 0 To contConduccT1 - 1
                        If dato = 1 Then
                            wr.Write(CondT1(indice).IntSatLum)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).IntSatLum)
                        End If
                    Next

                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).IntSatLum)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).IntSatLum)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).IntSatLum)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).IntSatLum)
                    Next

                    dato = 1
                    wr.WriteLine()
                    ' CoefAdicBaseAtenuaLum, from the AlfaFit column, is the last conduit line.
                    For indice = 0 To contConduccT1 - 1
                        If dato = 1 Then
                            wr.Write(CondT1(indice).CoefAdicBaseAtenuaLum)
                            dato = 0
                        Else
                            wr.Write(" " & CondT1(indice).CoefAdicBaseAtenuaLum)
                        End If
                    Next

                    For indice = 0 To contConduccT2 - 1
                        wr.Write(" " & CondT2(indice).CoefAdicBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT3 - 1
                        wr.Write(" " & CondT3(indice).CoefAdicBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT4 - 1
                        wr.Write(" " & CondT4(indice).CoefAdicBaseAtenuaLum)
                    Next
                    For indice = 0 To contConduccT5 - 1
                        wr.Write(" " & CondT5(indice).CoefAdicBaseAtenuaLum)
                    Next
                    dato = 1
                    wr.WriteLine()

                End If
            End If
        End If
        ' A second ModOD check guards the reservoir block, which always follows the complete
        ' conduit block. It is skipped entirely when EmbalsesHipo is empty, so then no reservoir
        ' header is written.
        If ModOD Then
            ' Escritura de los datos de los embalses de hipsometria
            If EmbalsesHipo.Count > 0 Then
                ' Reservoir header resource, then the names line, so the reservoir block starts
                ' with two header lines.
                wr.Write(My.Resources.Resources.Gesc_Emb)
                wr.WriteLine()
                wr.WriteLine(msNombresEmbalses)
                'Variables de estado SIN VARIACION ARBITRARIA
                'Coeficiente difusión reaireación

                'Embalses de hipsometria

                For indice = 0 To EmbalsesHipo.Count - 1
                    ' dato is already 1 here because every conduit line reset it before its line
                    ' break. The reservoir lines contain only Embalses values, so none of them
                    ' starts with a space unless the count is 0.
                    If dato = 1 Then
                        wr.Write(Embalses(indice).Ka)
                        dato = 0
                    Else
                        wr.Write(" " & Embalses(indice).Ka)
                    End If
                Next
                dato = 1
                wr.WriteLine()

                'Velocidad del viento embalses de hipsometria

                For indice = 0 To EmbalsesHipo.Count - 1
                    ' VelViento row; the wind curve line from numsCurva with 12 follows it, so the
                    ' base reservoir block has five lines: Ka, VelViento, wind curve, Kd and Vsd.
                    If dato = 1 Then
                        wr.Write(Embalses(indice).VelViento)
                        dato = 0
                    Else
                        wr.Write(" " & Embalses(indice).VelViento)
                    End If
                Next
                dato = 1
                wr.WriteLine()

                'Variación temporal de la velocidad del viento embalses de hipsometria
                wr.WriteLine(numsCurva("MC_OxigenoDisuelto", "ncVariacVelocVto", 12))

                'Constante degradación materia organica embalses de hipsometria

                For indice = 0 To EmbalsesHipo.Count - 1
                    ' Kd row for reservoirs, after the wind curve line.
                    If dato = 1 Then
                        wr.Write(Embalses(indice).Kd)
                        dato = 0
                    Else
                        wr.Write(" " & Embalses(indice).Kd)
                    End If
                Next
                dato = 1
                wr.WriteLine()

                'Velocidad sedimentación materia organica embalses de hipsometria

                For indice = 0 To EmbalsesHipo.Count - 1
                    ' Vsd row. Without ModNitrogeno the reservoir block ends here.
                    If dato = 1 Then
                        wr.Write(Embalses(indice).Vsd)
                        dato = 0
                    Else
                        wr.Write(" " & Embalses(indice).Vsd)
                    End If
                Next
                dato = 1
                wr.WriteLine()
                ' Same nesting as the conduit block: four nitrogen lines with ModNitrogeno, and
                ' thirteen more only when ModFito is also set, giving 5, 9 or 22 reservoir value
                ' lines.
                If ModNitrogeno Then
                    'Constante degradación nitrógeno orgánico embalses de hipsometria

                    For indice = 0 To EmbalsesHipo.Count - 1
                        If dato = 1 Then
                            ' Knoa row for reservoirs.
                            wr.Write(Embalses(indice).Knoa)
                            dato = 0
                        Else
                            wr.Write(" " & Embalses(indice).Knoa)
                        End If
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Velocidad sedimentación de materia organica nitrógenada embalses de hipsometria

                    For indice = 0 To EmbalsesHipo.Count - 1
                        If dato = 1 Then
                            ' VelSedimNO row, the reservoir counterpart of the conduit VelSedNO
                            ' line.
                            wr.Write(Embalses(indice).VelSedimNO)
                            dato = 0
                        Else
                            wr.Write(" " & Embalses(indice).VelSedimNO)
                        End If
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Constante nitrificacion amonio embalses de hipsometria

                    For indice = 0 To EmbalsesHipo.Count - 1
                        If dato = 1 Then
                            ' CteNitriNH4 row for reservoirs.
                            wr.Write(Embalses(indice).CteNitriNH4)
                            dato = 0
                        Else
                            wr.Write(" " & Embalses(indice).CteNitriNH4)
                        End If
                    Next
                    dato = 1
                    wr.WriteLine()

                    'Constante desnitrificación embalses de hipsometria

                    For indice = 0 To EmbalsesHipo.Count - 1
                        If dato = 1 Then
                            ' CteDesNitri row; without ModFito the reservoir block stops after
                            ' this line.
                            wr.Write(Embalses(indice).CteDesNitri)
                            dato = 0
                        Else
                            wr.Write(" " & Embalses(indice).CteDesNitri)
                        End If
                    Next
                    dato = 1
                    wr.WriteLine()
                    ' Reservoir phytoplankton and light lines, in the same order as the conduit
                    ' ones.
                    If ModFito Then
                        'Constante crecimiento fitoplancton embalses de hipsometria

                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' CteCreciFito row for reservoirs.
                                wr.Write(Embalses(indice).CteCreciFito)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CteCreciFito)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Constante respiración fitoplancton embalses de hipsometria

                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' CteRespFito row.
                                wr.Write(Embalses(indice).CteRespFito)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CteRespFito)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Velocidad sedimentación fitoplancton embalses de hipsometria

                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' VelSedimFito row.
                                wr.Write(Embalses(indice).VelSedimFito)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).VelSedimFito)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Constante degradación fósforo orgánico embalses de hipsometria
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' CteDegraFosfo row.
                                wr.Write(Embalses(indice).CteDegraFosfo)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CteDegraFosfo)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Velocidad sedimentación fósforo orgánico embalses de hipsometria
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' VelSedFosfo row.
                                wr.Write(Embalses(indice).VelSedFosfo)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).VelSedFosfo)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()
                        'Constante degradación fósforo inorgánico embalses de hipsometria

                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' CteDegraFosfa row.
                                wr.Write(Embalses(indice).CteDegraFosfa)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CteDegraFosfa)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Modelo de luz de embalses de hipsometria

                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' CteBaseAtenuaLum row from the Ke column.
                                wr.Write(Embalses(indice).CteBaseAtenuaLum)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CteBaseAtenuaLum)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Radiacion media embalses de hipsometria
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                ' RadMedia row; the radiation curve line with 12 is written next.
                                wr.Write(Embalses(indice).RadMedia)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).RadMedia)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Variación temporal de radiación embalses de hipsometria
                        wr.WriteLine(numsCurva("MC_OxigenoDisuelto", "ncVariacRadAtm", 12))
                        ' FotoPeriodo row, placed after the radiation curve line as in the conduit
                        ' block.
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                wr.Write(Embalses(indice).FotoPeriodo)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).FotoPeriodo)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        'Variación temporal de fotoperiodo embalses de hipsometria
                        wr.WriteLine(numsCurva("MC_OxigenoDisuelto", "ncVariacFotop", 12))
                        ' IntSatLum row, after the photoperiod curve line.
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                wr.Write(Embalses(indice).IntSatLum)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).IntSatLum)
                            End If
                        Next
                        dato = 1
                        wr.WriteLine()

                        ' CoefAdicBaseAtenuaLum row is the final reservoir line; no closing marker
                        ' is written after it.
                        For indice = 0 To EmbalsesHipo.Count - 1
                            If dato = 1 Then
                                wr.Write(Embalses(indice).CoefAdicBaseAtenuaLum)
                                dato = 0
                            Else
                                wr.Write(" " & Embalses(indice).CoefAdicBaseAtenuaLum)
                            End If
                        Next
                        ' Resetting dato after the final line keeps it at 1 when the method
                        ' returns.
                        dato = 1
                        wr.WriteLine()
                    End If
                End If
            End If

        End If

    End Sub

End Class
