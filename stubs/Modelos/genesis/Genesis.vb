' Stand-in for genesis.exe, the SimRisk generator of synthetic inflow series, which cannot be had here.
' Started without arguments in the scenario folder, it reads GENESIS.dat (the names of the report, the
' parameter file and the series file) and the parameter file (number of series, start year and month,
' number of months, and per inflow the inflows of the two months before the start), generates each
' month of each series as the mean of the two months before it times a factor drawn between 0.8 and 1.2
' (seeded with the series number), and writes the series file and the report.
Module Genesis

    Sub Main()
        Dim archivos() As String = Lineas("GENESIS.dat").Select(Function(l) Campos(l)(0)).ToArray
        Dim ini() As String = Lineas(archivos(1))
        Dim c() As String = Campos(ini(0))
        Dim nSeries As Integer = CInt(c(0)), agnio As Integer = CInt(c(1)), mes As Integer = CInt(c(2)), meses As Integer = CInt(c(3))
        Dim previas As List(Of Double()) = ini.Skip(1).Select(Function(l) Campos(l).Select(Function(v) Val(v)).ToArray).Where(Function(v) v.Length >= 2).ToList

        Dim series As New List(Of Double()())
        For s As Integer = 1 To nSeries
            Dim azar As New Random(s)
            Dim serie(meses - 1)() As Double
            For k As Integer = 0 To meses - 1
                serie(k) = New Double(previas.Count - 1) {}
                For i As Integer = 0 To previas.Count - 1
                    Dim anterior As Double = If(k > 0, serie(k - 1)(i), previas(i)(0))
                    Dim anterior2 As Double = If(k > 1, serie(k - 2)(i), If(k = 1, previas(i)(0), previas(i)(1)))
                    serie(k)(i) = (anterior + anterior2) / 2 * (0.8 + 0.4 * azar.NextDouble)
                Next
            Next
            series.Add(serie)
        Next
        EscribeSeries(archivos(2), Enumerable.Range(1, previas.Count).Select(Function(i) "Aportación " & i), agnio, mes, series)

        Dim gen As New List(Of String) From {"GENERACION DE SERIES DE APORTACIONES", "Series: " & nSeries, "Inicio: " & mes & "/" & agnio, "Meses: " & meses,
            "Aportaciones: " & previas.Count, "Aportaciones de los dos meses anteriores:"}
        gen.AddRange(previas.Select(Function(v, i) "  Aportación " & (i + 1) & ": " & Txt(v(0)) & " " & Txt(v(1))))
        gen.Add("Aportación total de cada serie:")
        gen.AddRange(series.Select(Function(s, i) "  Serie " & (i + 1) & ": " & Txt(s.Sum(Function(m) m.Sum))))
        gen.Add("Archivo de series: " & archivos(2))
        File.WriteAllLines(archivos(0), gen)
    End Sub

End Module
