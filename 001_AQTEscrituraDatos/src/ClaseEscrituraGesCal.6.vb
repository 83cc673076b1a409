' Writes parts of a text input file through the shared writer wr: general reservoir parameters,
' and per-contaminant data for the river conditions elements (mDTConds) and the reservoir elements
' (mDTEmb). EscribirDatGeneralEmbal first copies database rows into the shared Embalses entries
' and then prints them as one row per parameter, one column per reservoir. EscribirDatosToxicos
' prints each contaminant block as a quoted name line, an element-name header and six value lines,
' using the helpers below. Each header and its value lines are built from the same element table
' in the same row order, so the columns line up.
Option Strict Off
Imports System.io

Partial Friend Class ClaseEscrituraGesCal

    'LECTURA

    Friend Sub EscribirDatGeneralEmbal(ByVal DatEmbal As DataTable)


        ' Option Strict Off lets the Object values read from DataRow fields be compared, tested as
        ' Boolean and assigned to typed fields without explicit casts.
        Dim filaEmbal As DataRow
        Dim i As Integer
        Dim k As Integer = 1

        ' Each row is matched against the first EmbalsesHipo.Count entries of Embalses by element
        ' code and scenario. A row with no match changes nothing, and that entry keeps its
        ' previous values.
        For Each filaEmbal In DatEmbal.Rows
            For i = 0 To EmbalsesHipo.Count - 1
                ' VB And is not short-circuit, so both comparisons are always evaluated.
                If Embalses(i).codElem = filaEmbal("gtCodOrigen") And _
                     Embalses(i).codEsc = filaEmbal("codEscenario") Then
                    ' Boolean fields become 1/0 here, so the file gets numeric flags and not
                    ' True/False.
                    If filaEmbal("srEpilimnion") Then
                        Embalses(i).EpiOAnul = 1
                    Else
                        Embalses(i).EpiOAnul = 0
                    End If
                    If filaEmbal("srHipolimnion") Then
                        Embalses(i).HipoOAnul = 1
                    Else
                        Embalses(i).HipoOAnul = 0
                    End If
                    If filaEmbal("resParciales") Then
                        Embalses(i).ParciOAnul = 1
                    Else
                        Embalses(i).ParciOAnul = 0
                    End If
                    Embalses(i).DisperPatron = filaEmbal("dispEpiHipo")
                    Embalses(i).NumCurvaEvoCoefDisp = filaEmbal("NumCurvaDisp")
                    Embalses(i).FraccVolIniEpi = filaEmbal("fracEpiVIni")
                    Embalses(i).IncrementoCalculo = filaEmbal("intTpoCalculo")
                    Embalses(i).ValMedioFraccQINEpi = filaEmbal("fracQentEpi")
                    Embalses(i).NumCurvaEvoTempCoefIN = filaEmbal("ncQentEpi")
                    Embalses(i).ValMedioFraccQOUTEpi = filaEmbal("fracQsalEpi")
                    Embalses(i).NumCurvaEvoTempCoefOUT = filaEmbal("ncQsalEpi")
                    Embalses(i).ValMedioHTermo = filaEmbal("valTermoclina")
                    Embalses(i).NumCurvaEvoTempTermo = filaEmbal("ncTermoclina")

                    ' HayCTDifusa is stored on the entry, but this method does not write it.
                    Embalses(i).HayCTDifusa = filaEmbal("SimulaFlujoSedimentos")

                End If
            Next
        Next


        ' With no reservoirs, nothing is written, not even the section header.
        If EmbalsesHipo.Count > 0 Then
            wr.Write(My.Resources.Gesc_Emb)
            wr.WriteLine()
            wr.WriteLine(msNombresEmbalses)

            ' k marks the first value of a row: it is written bare, and later values get a leading
            ' space. For three reservoirs with EpiOAnul 1, 0, 1 the row reads "1 0 1". k must be
            ' reset to 1 before each row.
            k = 1
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).EpiOAnul)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).EpiOAnul))
                End If
            Next
            k = 1
            wr.WriteLine()
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).HipoOAnul)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).HipoOAnul))
                End If
            Next
            k = 1
            wr.WriteLine()
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).ParciOAnul)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).ParciOAnul))
                End If
            Next
            k = 1
            wr.WriteLine()
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).DisperPatron)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).DisperPatron))
                End If
            Next
            k = 1
            wr.WriteLine()
            ' The curve-number row is built by numsCurva from the MC_DGEmbalses column, not from
            ' NumCurvaEvoCoefDisp stored above. The same applies to the other numsCurva lines
            ' below.
            wr.WriteLine(numsCurva("MC_DGEmbalses", "NumCurvaDisp", 12))
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).FraccVolIniEpi)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).FraccVolIniEpi))
                End If
            Next
            k = 1
            wr.WriteLine()
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).IncrementoCalculo)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).IncrementoCalculo))
                End If
            Next
            k = 1
            wr.WriteLine()
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).ValMedioFraccQINEpi)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).ValMedioFraccQINEpi))
                End If
            Next
            k = 1
            wr.WriteLine()
            wr.WriteLine(numsCurva("MC_DGEmbalses", "ncQentEpi", 12))
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).ValMedioFraccQOUTEpi)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).ValMedioFraccQOUTEpi))
                End If
            Next
            k = 1
            wr.WriteLine()
            wr.WriteLine(numsCurva("MC_DGEmbalses", "ncQsalEpi", 12))
            For i = 0 To EmbalsesHipo.Count - 1
                If k = 1 Then
                    wr.Write(Embalses(i).ValMedioHTermo)
                    k = 0
                Else
                    wr.Write(" " & CStr(Embalses(i).ValMedioHTermo))
                End If
            Next
            k = 1
            wr.WriteLine()
            wr.WriteLine(numsCurva("MC_DGEmbalses", "ncTermoclina", 12))
        End If

    End Sub

    'gescal 11/11/13
    Friend Sub EscribirDatosToxicos(ByVal nTox As Integer)

        ' With nTox zero or negative, nothing is written.
        If nTox > 0 Then
            Dim i As Integer
            Dim sQ As String
            Dim dtCt As DataTable
            Dim dtST As DataTable
            Dim dtCtx As DataTable
            Dim filaCont As DataRow
            Dim linea As String = ""
            Dim sCabElems As String
            Dim sCabElemsEmb As String

            linea = My.Resources.Gesc_ContToxicos & vbNewLine
            ' The -1 and "IdCont" arguments differ from the empty string passed for the solids
            ' table. dtCt row i is the contaminant for position i in the loops below.
            dtCt = mCL.LeerTabla("MCTX_DatosGenerales", -1, "IdCont")
            dtST = mCL.LeerTabla("MCTX_SolidosSusp", -1, "")

            ' dtCt must hold exactly nTox rows. Any mismatch aborts writing with an exception.
            If dtCt.Rows.Count <> nTox Then
                Throw New Exception(My.Resources.err_mctx1)
            End If
            For i = 0 To nTox - 1
                ' The section line ends up as the header resource, a newline, then each
                ' contaminant's Valor followed by a space.
                linea = linea & dtCt.Rows(i)("Valor") & " "
            Next
            wr.WriteLine(linea)
            ' The first contaminant uses the suspended-solids tables, not MCTX_Toxicos. Only
            ' contaminants 1 to nTox-1 get toxic blocks below.
            wr.WriteLine(""""c & dtCt.Rows(0)("NombreContaminante") & """"c)

            sCabElems = listaNombresElems(mDTConds)
            wr.WriteLine(sCabElems)
            wr.WriteLine(datosSolidosSuspendidos(mDTConds, dtST))
            sCabElemsEmb = listaNombresElems(mDTEmb)
            ' The reservoir block is skipped entirely when there are no reservoir elements. The
            ' same rule is repeated for every toxic contaminant.
            If mDTEmb.Rows.Count > 0 Then
                wr.WriteLine(sCabElemsEmb)
                wr.WriteLine(datosSolidosSuspendidos(mDTEmb, dtST))
            End If

            For i = 1 To nTox - 1
                filaCont = dtCt.Rows(i)
                ' The query filters MCTX_Toxicos by the current scenario and the contaminant's
                ' IdCont, both concatenated straight into the SQL text.
                sQ = "select * from MCTX_Toxicos where CodEscenario=" & mCL.Escenario &
                    " and IdCont=" & filaCont("IdCont")
                dtCtx = mCL.dtConsultaBD(sQ)
                wr.WriteLine(""""c & filaCont("NombreContaminante") & """"c)
                wr.WriteLine(sCabElems)
                wr.WriteLine(datosContamToxicos(mDTConds, dtCtx))
                If mDTEmb.Rows.Count > 0 Then
                    wr.WriteLine(sCabElemsEmb)
                    wr.WriteLine(datosContamToxicos(mDTEmb, dtCtx))
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Returns every NomElem in double quotes, each followed by a space. For elements A and B the
    ''' result is "A" "B" with a trailing space.
    ''' </summary>
    Private Function listaNombresElems(ByRef adt As DataTable) As String

        Dim fila As DataRow
        Dim resul As String = ""

        For Each fila In adt.Rows
            resul = resul & """"c & fila("NomElem") & """"c & " "
        Next

        Return resul

    End Function

    ''' <summary>
    ''' Builds six lines, one per sediment property. Each value comes from the adtSolidos row with
    ''' the same CodElemento as the element row. Columns follow adtElems row order.
    ''' </summary>
    Private Function datosSolidosSuspendidos(ByRef adtElems As DataTable, ByRef adtSolidos As DataTable) As String

        Dim fila, filaS As DataRow
        Dim codE As Integer
        Dim ss1, ss2, ss3, ss4, ss5, ss6 As String

        ss1 = ""
        ss2 = ""
        ss3 = "" : ss4 = "" : ss5 = "" : ss6 = ""

        For Each fila In adtElems.Rows
            codE = CInt(fila("CodElemento"))
            ' Only the first matching row is used. An element with no row in adtSolidos makes the
            ' (0) index throw.
            filaS = adtSolidos.Select("CodElemento=" & codE)(0)
            ss1 = ss1 & filaS("TxVlcSedim") & " "
            ss2 = ss2 & filaS("TxVlcResusp") & " "
            ss3 = ss3 & filaS("TxVlcCompac") & " "
            ss4 = ss4 & filaS("TXDensSedim") & " "

            ss5 = ss5 & filaS("TxPorosSedim") & " "
            ss6 = ss6 & filaS("TxAltSedim") & " "
        Next

        ' There is no newline after the sixth line. WriteLine in the caller supplies it.
        Return ss1 & vbNewLine & ss2 & vbNewLine & ss3 & vbNewLine & ss4 & _
                vbNewLine & ss5 & vbNewLine & ss6

    End Function

    ''' <summary>
    ''' Uses the same six-line layout as datosSolidosSuspendidos, but the values come from the
    ''' contaminant's MCTX_Toxicos rows.
    ''' </summary>
    Private Function datosContamToxicos(ByRef adtElems As DataTable, ByRef adtContTox As DataTable) As String

        Dim fila, filaS As DataRow
        Dim codE As Integer
        Dim ss1, ss2, ss3, ss4, ss5, ss6 As String

        ss1 = ""
        ss2 = ""
        ss3 = "" : ss4 = "" : ss5 = "" : ss6 = ""

        For Each fila In adtElems.Rows
            codE = CInt(fila("CodElemento"))
            ' An element missing from adtContTox makes the (0) index throw, stopping the whole
            ' section.
            filaS = adtContTox.Select("CodElemento=" & codE)(0)
            ss1 = ss1 & filaS("CttDegrColAgua") & " "
            ss2 = ss2 & filaS("VlcVolatilizacion") & " "
            ss3 = ss3 & filaS("VlcDifusion") & " "
            ss4 = ss4 & filaS("CttDegrSedimento") & " "

            ss5 = ss5 & filaS("ConcInicSedimento") & " "
            ' The sixth line is always zeros, one per element. With three elements it reads "0 0 0
            ' " with a trailing space.
            ss6 = ss6 & "0 "
        Next

        Return ss1 & vbNewLine & ss2 & vbNewLine & ss3 & vbNewLine & ss4 & _
                vbNewLine & ss5 & vbNewLine & ss6

    End Function

End Class
