Partial Friend Class ClaseEscrituraGesCal

#Region "Declaraciones de números a crear en Gescal."

    'Arrays de conducciones tipo 1-5


#End Region

    Friend Sub EscribirDatCont1Orden(ByVal Dat As DataTable, _
                                     ByVal DatGeneral As DataTable, _
                                     ByVal DatEle As DataTable)

        Dim dRow As DataRow
        Dim contconduc As Integer
        Dim ordenado As ArrayList
        Dim arraObj As Cont1Ord
        Dim i2 As Integer

        arraObj = New Cont1Ord
        ordenado = New ArrayList
        Dim seHaHecho As Integer

#Region "VARIABLES DE CONTROL DE ERRORES"
        Dim nomTabla As String = My.Resources.Gesc_EscrDatos
        Dim campoTabla As String = ""
        Dim iRowCont As Integer = 9999
#End Region

        Try


#Region "Declaración de arrays"

            ' ReDim with upper bound Count gives Count + 1 slots; CopyTo fills the first Count,
            ' and every loop below stops at Count - 1.
            ReDim Embalses(EmbalsesHipo.Count)
            EmbalsesHipo.CopyTo(Embalses)

#End Region

            'Declaro el contador de líneas vacias.
            '-------Declaro array dimensionado según el número de embalses hidrológicos 
            'solamente y me guardo valor máximo de Id embalses:

            seHaHecho = 1
            contconduc = 0
            ContArbi = New ArrayList
            ' The section header is written only when there are arbitrary pollutants; with zero of
            ' them the loops below write nothing.
            If numContArbi <> 0 Then _
                wr.WriteLine(My.Resources.Gesc_Cont1rOr)
            '----------------------------------------------------------

            'ACTUALIZO VARIABLES DE CONTROL DE ERRORES.
            campoTabla = My.Resources.Gesc_CoefCorrTemp

            'GUARDAR COEFICIENTES (NO ARBITRARIOS SINO EN GENERAL DE CONTAMINANTES)
            'ADEMAS, LOS SIGUE GUARDANDO EN UN OBJETO ARBITRARIO:
            'Y ADEMAS HACE FALTA ARRAY PARA LOS DE CONTAMINANTES ARBITRARIOS.
            Dim i As Integer
            Dim masAlto As Integer = 0
            ' Only pollutants with IdCont above 9 are arbitrary; ContArbi keeps them in DatGeneral
            ' row order, which the caller reads by IdCont, while ordenado collects their codes for
            ' sorting.
            For Each dRow In DatGeneral.Rows
                'Identificamos los contaminantes arbitrarios.
                If dRow("IdCont") > 9 Then
                    With arraObj
                        .cod = dRow("IdCont")
                        .cad = dRow("NombreContaminante")
                        .CoefDeg = dRow("ValorTectaContaminante")
                    End With
                    ContArbi.Add(arraObj)
                    ordenado.Add(arraObj.cod)
                    'GUARDO CODIGO MAXIMO DE CONTAMINANTE ARBITRARIO.
                    If arraObj.cod > masAlto Then
                        masAlto = arraObj.cod
                    End If
                End If
            Next
            ordenado.Sort()
            ' posicion maps a pollutant code to its rank in ascending code order, e.g. codes 12,
            ' 10, 15 give posicion(10)=0, posicion(12)=1, posicion(15)=2. It is sized to the
            ' highest code so a code indexes it directly.
            ReDim posicion(masAlto)
            'Recorro el array de Contaminante arbitrarios y 
            'cargo el atributo código de Contaminante.
            For i = 0 To numContArbi - 1
                For i2 = 0 To ContArbi.Count - 1
                    If ordenado(i) = ContArbi(i2).cod Then _
                        posicion(ContArbi(i2).cod) = i
                Next
            Next
            'LECTURA DE TABLAS DE CONEXIONES (LLAMADA A MÉTODO).
            'ACTUALIZO VARIABLES DE CONTROL DE ERRORES.
            campoTabla = My.Resources.Gesc_CoefCorrTemp
            'NO falta un bucle For para recorrer el numero de contaminantes arbitrarios.
            For i = 0 To numContArbi - 1
                ' seHaHecho marks the first value on a line so it is written without a leading
                ' space.
                If seHaHecho = 1 Then
                    wr.Write(ContArbi(i).CoefDeg)
                    seHaHecho = 0
                Else
                    wr.Write(" " & ContArbi(i).CoefDeg)
                End If
            Next

            campoTabla = My.Resources.Gesc_ContArbitr

            ' Every conduit or reservoir whose origin code and scenario both match the row is
            ' updated, not just the first.
            For Each dRow In Dat.Rows

                For i = 0 To contConduccT1 - 1
                    If CondT1(i).codElem = dRow("gtCodOrigen") And _
                       CondT1(i).codEsc = dRow("codEscenario") Then

                        ' Preserve keeps the values stored from earlier rows for other pollutants
                        ' of the same element; the array has numContArbi + 1 slots, indexed by the
                        ' rank from posicion.
                        ReDim Preserve CondT1(i).vecCont1(numContArbi)

                        'BUSCO LA POSICIÓN DONDE VOY A GUARDAR EL CODIGO DE 
                        'CONTAMINANTE ARBITRARIO QUE CONSTITUYE LA CLAVE DE LA TABLA
                        'DE CONEXIONES Y Y LO GUARDO EN EL OBJETO PERTINENTE.
                        CondT1(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        CondT1(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next


                For i = 0 To contConduccT2 - 1
                    If CondT2(i).codElem = dRow("gtCodOrigen") And _
                        CondT2(i).codEsc = dRow("codEscenario") Then
                        ReDim Preserve CondT2(i).vecCont1(numContArbi)

                        'BUSCO LA POSICIÓN DONDE VOY A GUARDAR EL CODIGO DE 
                        'CONTAMINANTE ARBITRARIO QUE CONSTITUYE LA CLAVE DE LA TABLA
                        'DE CONEXIONES Y Y LO GUARDO EN EL OBJETO PERTINENTE.

                        CondT2(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        CondT2(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next


                For i = 0 To contConduccT3 - 1
                    If CondT3(i).codElem = dRow("gtCodOrigen") And _
                        CondT3(i).codEsc = dRow("codEscenario") Then

                        ReDim Preserve CondT3(i).vecCont1(numContArbi)

                        'BUSCO LA POSICIÓN DONDE VOY A GUARDAR EL CODIGO DE 
                        'CONTAMINANTE ARBITRARIO QUE CONSTITUYE LA CLAVE DE LA TABLA
                        'DE CONEXIONES Y Y LO GUARDO EN EL OBJETO PERTINENTE.

                        CondT3(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        CondT3(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next


                For i = 0 To contConduccT4 - 1
                    If CondT4(i).codElem = dRow("gtCodOrigen") And _
                        CondT4(i).codEsc = dRow("codEscenario") Then

                        ReDim Preserve CondT4(i).vecCont1(numContArbi)

                        'BUSCO LA POSICIÓN DONDE VOY A GUARDAR EL CODIGO DE 
                        'CONTAMINANTE ARBITRARIO QUE CONSTITUYE LA CLAVE DE LA TABLA
                        'DE CONEXIONES Y Y LO GUARDO EN EL OBJETO PERTINENTE.
                        CondT4(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        CondT4(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next
                For i = 0 To contConduccT5 - 1
                    If CondT5(i).codElem = dRow("gtCodOrigen") And _
                        CondT5(i).codEsc = dRow("codEscenario") Then

                        ReDim Preserve CondT5(i).vecCont1(numContArbi)

                        'BUSCO LA POSICIÓN DONDE VOY A GUARDAR EL CODIGO DE 
                        'CONTAMINANTE ARBITRARIO QUE CONSTITUYE LA CLAVE DE LA TABLA
                        'DE CONEXIONES Y Y LO GUARDO EN EL OBJETO PERTINENTE.

                        CondT5(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        CondT5(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next

                For i = 0 To EmbalsesHipo.Count - 1
                    If Embalses(i).codElem = dRow("gtCodOrigen") And _
                        Embalses(i).codEsc = dRow("codEscenario") Then

                        ReDim Preserve Embalses(i).vecCont1(numContArbi)
                        Embalses(i).vecCont1(posicion(dRow("codCtte"))).ctDegr1Ord = dRow("ctteDegradacion")
                        Embalses(i).vecCont1(posicion(dRow("codCtte"))).velSediment = dRow("velocSediment")
                    End If
                Next
            Next


            'TECLEO LAS CONEXIONES:
            If numContArbi <> 0 Then
                seHaHecho = 1
                wr.WriteLine()
            End If

            ' For each pollutant this writes its name, the conduit names, one line of decay
            ' constants and one line of settling velocities across types 1 to 5, then the same two
            ' lines for reservoirs when there are any.
            For i = 0 To numContArbi - 1
                wr.WriteLine(cCom(ContArbi(i).cad))
                wr.WriteLine(msNombresConducciones)

                'VOY A RECORRER LOS ELEMENTOS Y RECUPERAR LOS VALORES
                'CTDEGRA1

                'ACTUALIZO VARIABLES DE CONTROL DE ERRORES.
                campoTabla = My.Resources.Gesc_ContDegrad

                ' Each conduit must have received at least one row from Dat; otherwise vecCont1 is
                ' still Nothing and this write throws into the Catch, leaving the file partly
                ' written.
                For i2 = 0 To contConduccT1 - 1
                    If seHaHecho = 1 Then
                        wr.Write(CondT1(i2).vecCont1(i).ctDegr1Ord)
                        seHaHecho = 0
                    Else
                        wr.Write(" " & CondT1(i2).vecCont1(i).ctDegr1Ord)
                    End If
                Next

                For i2 = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(i2).vecCont1(i).ctDegr1Ord)
                Next

                For i2 = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(i2).vecCont1(i).ctDegr1Ord)
                Next

                For i2 = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(i2).vecCont1(i).ctDegr1Ord)
                Next

                For i2 = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(i2).vecCont1(i).ctDegr1Ord)
                Next

                ' Reset so the next line starts without a leading space.
                seHaHecho = 1
                wr.WriteLine()

                'VOY A RECORRER LOS ELEMENTOS Y RECUPERAR LOS VALORES
                'VELSEDIMENT
                'ACTUALIZO VARIABLES DE CONTROL DE ERRORES.
                campoTabla = My.Resources.Gesc_VelSed

                For i2 = 0 To contConduccT1 - 1
                    If seHaHecho = 1 Then
                        wr.Write(CondT1(i2).vecCont1(i).velSediment)
                        seHaHecho = 0
                    Else
                        wr.Write(" " & CondT1(i2).vecCont1(i).velSediment)
                    End If

                Next
                For i2 = 0 To contConduccT2 - 1
                    wr.Write(" " & CondT2(i2).vecCont1(i).velSediment)
                Next
                For i2 = 0 To contConduccT3 - 1
                    wr.Write(" " & CondT3(i2).vecCont1(i).velSediment)

                Next
                For i2 = 0 To contConduccT4 - 1
                    wr.Write(" " & CondT4(i2).vecCont1(i).velSediment)
                Next
                For i2 = 0 To contConduccT5 - 1
                    wr.Write(" " & CondT5(i2).vecCont1(i).velSediment)
                Next

                seHaHecho = 1
                wr.WriteLine()


                ' The whole reservoir block is omitted when there are no stratified reservoirs.
                If EmbalsesHipo.Count > 0 Then

                    wr.WriteLine(msNombresEmbalses)

                    'TECLEO EL NÚMERO DE INICIAL DE CADA EMBALSE HIPOLÍMNIO

                    For i2 = 0 To EmbalsesHipo.Count - 1
                        If seHaHecho = 1 Then
                            wr.Write(Embalses(i2).vecCont1(i).ctDegr1Ord)
                            seHaHecho = 0
                        Else
                            wr.Write(" " & Embalses(i2).vecCont1(i).ctDegr1Ord)
                        End If
                    Next

                    seHaHecho = 1
                    wr.WriteLine()

                    For i2 = 0 To EmbalsesHipo.Count - 1
                        If seHaHecho = 1 Then
                            wr.Write(Embalses(i2).vecCont1(i).velSediment)
                            seHaHecho = 0
                        Else
                            wr.Write(" " & Embalses(i2).vecCont1(i).velSediment)
                        End If
                    Next

                    seHaHecho = 1
                    wr.WriteLine()
                End If

            Next

        Catch ex As Exception

            ' campoTabla holds the stage reached when the failure happened, so the message names
            ' it; nothing is rethrown, so the Sub returns normally with the output written so far.
            MsgBox(My.Resources.Etiq_ERROR & " " & nomTabla & campoTabla & ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub


End Class
