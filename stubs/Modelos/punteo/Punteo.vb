' Stand-in for punteo.exe, the SimRisk tool that takes inflow series out of the historic record, which
' cannot be had here. Started without arguments in the scenario folder, it reads punteo.dat and the
' SimGes inflow file named there, cuts from the record every series of the asked number of months that
' starts in the asked month, and writes them to simrisk.apo (all of them, or with an exceedance
' probability the one whose total inflow is exceeded with that probability) and their number to
' punteo.num.
Module Punteo

    Sub Main()
        ' VERSION, 2, rótulo, "año mes meses probabilidad", rótulo, número de series, rótulo, columnas
        ' de las series, rótulo y "archivo de aportaciones"
        Dim p() As String = Lineas("punteo.dat")
        Dim c() As String = Campos(p(3))
        Dim agnio As Integer = CInt(c(0)), mes As Integer = CInt(c(1)), meses As Integer = CInt(c(2))
        Dim prob As Double = Val(c(3))
        Dim columnas() As Integer = Campos(p(7)).Select(Function(v) CInt(v)).ToArray
        Dim apo As New Aportaciones(Campos(p(9))(0))

        Dim series As New List(Of Double()())
        For i As Integer = 0 To apo.Fechas.Count - meses
            If CInt(Campos(apo.Fechas(i))(1)) <> mes Then Continue For
            Dim inicio As Integer = i
            series.Add(Enumerable.Range(inicio, meses).Select(Function(m) columnas.Select(Function(col) apo.Valor(m, col)).ToArray).ToArray)
        Next
        If prob >= 0 And series.Count > 0 Then
            ' probabilidad en tanto por uno o por ciento
            If prob > 1 Then prob /= 100
            Dim orden As List(Of Double()()) = series.OrderByDescending(Function(s) s.Sum(Function(m) m.Sum)).ToList
            series = New List(Of Double()()) From {orden(Math.Max(0, Math.Min(orden.Count - 1, CInt(Math.Ceiling(prob * orden.Count)) - 1)))}
        End If
        EscribeSeries("simrisk.apo", columnas.Select(Function(col) If(col >= 1 And col <= apo.Nombres.Length, apo.Nombres(col - 1), "")), agnio, mes, series)
        File.WriteAllText("punteo.num", series.Count & vbCrLf)
    End Sub

End Module
