' Copies the general parameters of conveyance elements from a DataTable into the five element
' arrays CondT1 to CondT5, then writes them out as one line per field. Each table row is matched,
' by origin code and scenario code, against every element in all five arrays. The write phase
' walks the same arrays in the same order, so the Nth value on every written line belongs to the
' same element. Option Strict Off is what lets the row values, typed Object, be compared and
' negated directly without explicit casts.
#Region "Option"
Option Strict Off
Option Explicit On
#End Region

Imports System.Data.SqlClient

Partial Friend Class ClaseEscrituraGesCal
#Region "Declaracion de Variables"
#End Region

#Region "Sección de Conducciones"

    'Datos de Archivos del Grupo 1
    ''' <summary>
    ''' Escribe los datos de conducciones
    ''' </summary>
    ''' <param name="DatConducc">Tabla de datos de conducciones</param>
    Friend Sub EscribirDatGeneralConducc(ByVal DatConducc As DataTable)

        ' dr and i are reused across the fill phase and each of the twelve write blocks. Every For
        ' loop resets i.
        Dim dr As DataRow
        Dim i As Integer
        ' cont works as a first-value flag: 1 means the next value is written with no leading
        ' space, and 0 means it gets a space in front. It is only checked in the CondT1 loops, so
        ' when contConduccT1 is 0 every written line begins with a space before the first CondT2
        ' value.
        Dim cont As Integer = 1

        ' The two header lines from the project resources come before the data, and their text
        ' comes from the resource file, not from this method.
        wr.WriteLine(My.Resources.Gesc_DatGenerElem)
        wr.WriteLine(My.Resources.Gesc_Conducc)

        ' The fill phase makes one comparison for each pair of row and element. A row that matches
        ' no element is ignored, and an element that no row matches keeps whatever values it
        ' already held.
        For Each dr In DatConducc.Rows

            ' Only indexes below contConduccT1 are visited here and in the write phase, so the
            ' counts, not the array lengths, bound which elements are filled and written.
            For i = 0 To contConduccT1 - 1
                ' And does not short-circuit, so both the code and the scenario comparison run for
                ' every element. If two rows carry the same origin and scenario codes, both match,
                ' and the later row's values overwrite the earlier ones.
                If CondT1(i).codElem = dr("gtCodOrigen") And CondT1(i).codEsc = dr("codEscenario") Then
                    ' A matched element takes all its fields from this one row. CDbl, CInt and
                    ' CBool throw InvalidCastException if a column holds DBNull, which stops the
                    ' method part way with the earlier elements already updated. Parciales is
                    ' stored negated: a resultParciales of 1 becomes -1, and 0 stays 0. That
                    ' negated value is what the second written line carries.
                    CondT1(i).SeSimula = CInt(dr("seSimula"))
                    'Manejo de parciales
                    CondT1(i).Parciales = (-1) * dr("resultParciales")
                    CondT1(i).Dispersion = CDbl(dr("dispersion"))
                    CondT1(i).Longitud = CDbl(dr("longitud"))
                    CondT1(i).AX = CDbl(dr("difCalculo"))
                    CondT1(i).Hidraulica = CInt(dr("FormHidraul"))
                    CondT1(i).CoefManningOVel = CDbl(dr("coefHidraul"))
                    CondT1(i).AnchoSTOExpo = CDbl(dr("anchoExpHidraul"))
                    CondT1(i).PendSoleraOCoef = CDbl(dr("pteSoCoefHidaul"))
                    CondT1(i).PendSeccionOExp = CDbl(dr("pteTrExpHidraul"))
                    CondT1(i).SalinidadInicial = CDbl(dr("salinInicio"))
                    CondT1(i).SalinidadFinal = CDbl(dr("salinFinal"))
                    ' HayCTDifusa is set on the element here but is not among the lines this
                    ' method writes.
                    CondT1(i).HayCTDifusa = CBool(dr("SimulaContDifusa"))
                End If
            Next i
            ' The CondT2 to CondT5 blocks repeat the CondT1 mapping column for column. A change to
            ' the mapping in one block leaves the other element types with the old mapping unless
            ' it is repeated in all five.
            For i = 0 To contConduccT2 - 1
                If CondT2(i).codElem = dr("gtCodOrigen") And CondT2(i).codEsc = dr("codEscenario") Then
                    CondT2(i).SeSimula = CInt(dr("seSimula"))
                    'Manejo de parciales
                    CondT2(i).Parciales = (-1) * dr("resultParciales")
                    CondT2(i).Dispersion = CDbl(dr("dispersion"))
                    CondT2(i).Longitud = CDbl(dr("longitud"))
                    CondT2(i).AX = CDbl(dr("difCalculo"))
                    CondT2(i).Hidraulica = CInt(dr("FormHidraul"))
                    CondT2(i).CoefManningOVel = CDbl(dr("coefHidraul"))
                    CondT2(i).AnchoSTOExpo = CDbl(dr("anchoExpHidraul"))
                    CondT2(i).PendSoleraOCoef = CDbl(dr("pteSoCoefHidaul"))
                    CondT2(i).PendSeccionOExp = CDbl(dr("pteTrExpHidraul"))
                    CondT2(i).SalinidadInicial = CDbl(dr("salinInicio"))
                    CondT2(i).SalinidadFinal = CDbl(dr("salinFinal"))
                    CondT2(i).HayCTDifusa = CBool(dr("SimulaContDifusa"))
                End If
            Next i
            For i = 0 To contConduccT3 - 1
                If CondT3(i).codElem = dr("gtCodOrigen") And CondT3(i).codEsc = dr("codEscenario") Then
                    CondT3(i).SeSimula = CInt(dr("seSimula"))
                    'Manejo de parciales
                    CondT3(i).Parciales = (-1) * dr("resultParciales")
                    CondT3(i).Dispersion = CDbl(dr("dispersion"))
                    CondT3(i).Longitud = CDbl(dr("longitud"))
                    CondT3(i).AX = CDbl(dr("difCalculo"))
                    CondT3(i).Hidraulica = CInt(dr("FormHidraul"))
                    CondT3(i).CoefManningOVel = CDbl(dr("coefHidraul"))
                    CondT3(i).AnchoSTOExpo = CDbl(dr("anchoExpHidraul"))
                    CondT3(i).PendSoleraOCoef = CDbl(dr("pteSoCoefHidaul"))
                    CondT3(i).PendSeccionOExp = CDbl(dr("pteTrExpHidraul"))
                    CondT3(i).SalinidadInicial = CDbl(dr("salinInicio"))
                    CondT3(i).SalinidadFinal = CDbl(dr("salinFinal"))
                    CondT3(i).HayCTDifusa = CBool(dr("SimulaContDifusa"))
                End If
            Next i
            For i = 0 To contConduccT4 - 1
                If CondT4(i).codElem = dr("gtCodOrigen") And CondT4(i).codEsc = dr("codEscenario") Then
                    CondT4(i).SeSimula = CInt(dr("seSimula"))
                    'Manejo de parciales
                    CondT4(i).Parciales = (-1) * dr("resultParciales")
                    CondT4(i).Dispersion = CDbl(dr("dispersion"))
                    CondT4(i).Longitud = CDbl(dr("longitud"))
                    CondT4(i).AX = CDbl(dr("difCalculo"))
                    CondT4(i).Hidraulica = CInt(dr("FormHidraul"))
                    CondT4(i).CoefManningOVel = CDbl(dr("coefHidraul"))
                    CondT4(i).AnchoSTOExpo = CDbl(dr("anchoExpHidraul"))
                    CondT4(i).PendSoleraOCoef = CDbl(dr("pteSoCoefHidaul"))
                    CondT4(i).PendSeccionOExp = CDbl(dr("pteTrExpHidraul"))
                    CondT4(i).SalinidadInicial = CDbl(dr("salinInicio"))
                    CondT4(i).SalinidadFinal = CDbl(dr("salinFinal"))
                    CondT4(i).HayCTDifusa = CBool(dr("SimulaContDifusa"))
                End If
            Next i
            For i = 0 To contConduccT5 - 1
                If CondT5(i).codElem = dr("gtCodOrigen") And CondT5(i).codEsc = dr("codEscenario") Then
                    CondT5(i).SeSimula = CInt(dr("seSimula"))
                    'Manejo de parciales
                    CondT5(i).Parciales = (-1) * dr("resultParciales")
                    CondT5(i).Dispersion = CDbl(dr("dispersion"))
                    CondT5(i).Longitud = CDbl(dr("longitud"))
                    CondT5(i).AX = CDbl(dr("difCalculo"))
                    CondT5(i).Hidraulica = CInt(dr("FormHidraul"))
                    CondT5(i).CoefManningOVel = CDbl(dr("coefHidraul"))
                    CondT5(i).AnchoSTOExpo = CDbl(dr("anchoExpHidraul"))
                    CondT5(i).PendSoleraOCoef = CDbl(dr("pteSoCoefHidaul"))
                    CondT5(i).PendSeccionOExp = CDbl(dr("pteTrExpHidraul"))
                    CondT5(i).SalinidadInicial = CDbl(dr("salinInicio"))
                    CondT5(i).SalinidadFinal = CDbl(dr("salinFinal"))
                    CondT5(i).HayCTDifusa = CBool(dr("SimulaContDifusa"))
                End If
            Next i
        Next dr

        ' msNombresConducciones is written as its own line ahead of the values. Each value line
        ' that follows lists elements in the order CondT1, CondT2, CondT3, CondT4, CondT5, from
        ' index 0 upward within each array.
        wr.WriteLine(msNombresConducciones)
        ' The first value line holds the SeSimula integer of every element. With two CondT1
        ' elements holding 1 and 0 and one CondT2 element holding 1, the line reads "1 0 1".
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).SeSimula)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).SeSimula)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).SeSimula)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).SeSimula)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).SeSimula)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).SeSimula)
        Next i
        ' Setting cont back to 1 before each WriteLine lets the next field's line start without a
        ' leading space. Each of the twelve blocks repeats this reset.
        cont = 1
        wr.WriteLine()

        ' The second line holds the negated Parciales values set in the fill phase.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).Parciales)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).Parciales)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).Parciales)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).Parciales)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).Parciales)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).Parciales)
        Next i
        cont = 1
        wr.WriteLine()

        ' The third line holds Dispersion. Doubles are turned into text using the current culture,
        ' both by Write and by the string concatenation. So 0.5 appears as "0,5" under a culture
        ' with a comma decimal separator, and the space separator keeps such values apart.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).Dispersion)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).Dispersion)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).Dispersion)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).Dispersion)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).Dispersion)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).Dispersion)
        Next i
        cont = 1
        wr.WriteLine()

        ' The fourth line holds Longitud, copied from the longitud column.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).Longitud)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).Longitud)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).Longitud)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).Longitud)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).Longitud)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).Longitud)
        Next i
        cont = 1
        wr.WriteLine()

        ' The fifth line holds the value copied from the difCalculo column.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).AX)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).AX)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).AX)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).AX)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).AX)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).AX)
        Next i
        cont = 1
        wr.WriteLine()

        ' The sixth line holds Hidraulica, the integer taken from FormHidraul.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).Hidraulica)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).Hidraulica)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).Hidraulica)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).Hidraulica)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).Hidraulica)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).Hidraulica)
        Next i
        cont = 1
        wr.WriteLine()

        ' The seventh line holds the value taken from coefHidraul.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).CoefManningOVel)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).CoefManningOVel)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).CoefManningOVel)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).CoefManningOVel)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).CoefManningOVel)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).CoefManningOVel)
        Next i
        cont = 1
        wr.WriteLine()

        ' The eighth line holds the value taken from anchoExpHidraul.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).AnchoSTOExpo)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).AnchoSTOExpo)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).AnchoSTOExpo)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).AnchoSTOExpo)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).AnchoSTOExpo)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).AnchoSTOExpo)
        Next i
        cont = 1
        wr.WriteLine()

        ' The ninth line holds the value taken from pteSoCoefHidaul.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).PendSoleraOCoef)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).PendSoleraOCoef)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).PendSoleraOCoef)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).PendSoleraOCoef)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).PendSoleraOCoef)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).PendSoleraOCoef)
        Next i
        cont = 1
        wr.WriteLine()

        ' The tenth line holds the value taken from pteTrExpHidraul.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).PendSeccionOExp)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).PendSeccionOExp)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).PendSeccionOExp)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).PendSeccionOExp)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).PendSeccionOExp)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).PendSeccionOExp)
        Next i
        cont = 1
        wr.WriteLine()

        ' The eleventh line holds SalinidadInicial, taken from salinInicio.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).SalinidadInicial)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).SalinidadInicial)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).SalinidadInicial)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).SalinidadInicial)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).SalinidadInicial)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).SalinidadInicial)
        Next i
        cont = 1
        wr.WriteLine()

        ' The twelfth and last line holds SalinidadFinal, taken from salinFinal.
        For i = 0 To contConduccT1 - 1
            If cont = 1 Then
                wr.Write(CondT1(i).SalinidadFinal)
                cont = 0
            Else
                wr.Write(" " & CondT1(i).SalinidadFinal)
            End If
        Next i
        For i = 0 To contConduccT2 - 1
            wr.Write(" " & CondT2(i).SalinidadFinal)
        Next i
        For i = 0 To contConduccT3 - 1
            wr.Write(" " & CondT3(i).SalinidadFinal)
        Next i
        For i = 0 To contConduccT4 - 1
            wr.Write(" " & CondT4(i).SalinidadFinal)
        Next i
        For i = 0 To contConduccT5 - 1
            wr.Write(" " & CondT5(i).SalinidadFinal)
        Next i
        ' The final WriteLine ends the last value line. No trailer follows, so whatever is written
        ' next starts on a fresh line.
        cont = 1
        wr.WriteLine()

    End Sub

#End Region

End Class
