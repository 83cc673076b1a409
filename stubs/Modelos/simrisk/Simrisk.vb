' Stand-in for simrisk.exe, the SimRisk risk model, which cannot be had here. Started without arguments
' in the scenario folder, it reads simrisk.dat, the initial volumes (simrisk.vol) and the inflow series
' (simrisk.apo, from genesis.exe or punteo.exe) and writes simrisk.res: the echo of simrisk.dat, the
' initial volumes and their total, and the total inflow of each series. It does not assess risk.
Module Simrisk

    Sub Main()
        Dim incidencias As New List(Of String)
        ' "modelo", "escenario", mes y año iniciales, mes y año finales, número de simulaciones, ...
        Dim dat() As String = Lineas("simrisk.dat")
        Dim fechas() As String = Campos(dat(2))
        Dim res As New List(Of String) From {"RESULTADOS DE SIMRISK", "Modelo: " & Campos(dat(0))(0), "Escenario: " & Campos(dat(1))(0),
            "Simulación de " & fechas(0) & "/" & fechas(1) & " a " & fechas(2) & "/" & fechas(3) & ", " & fechas(4) & " simulaciones", "", "VOLUMENES INICIALES"}
        ' simrisk.vol: nombre y volumen inicial de cada embalse y acuífero
        Dim vol() As String = Lineas("simrisk.vol")
        For i As Integer = 0 To vol.Length - 2 Step 2
            res.Add("  " & Campos(vol(i))(0) & ": " & vol(i + 1))
        Next
        res.Add("Total: " & Txt(Enumerable.Range(0, vol.Length \ 2).Sum(Function(i) Val(vol(2 * i + 1)))))
        res.Add("")
        res.Add("SERIES DE APORTACIONES (aportación total)")
        Try
            Dim series As List(Of Double()()) = LeeSeries("simrisk.apo")
            res.AddRange(series.Select(Function(s, i) "  Serie " & (i + 1) & ": " & Txt(s.Sum(Function(m) m.Sum))))
            If series.Count < Val(fechas(4)) Then incidencias.Add("simrisk.apo tiene " & series.Count & " series y se piden " & fechas(4) & " simulaciones")
        Catch ex As Exception
            incidencias.Add("No se pueden leer las series de simrisk.apo: " & ex.Message)
        End Try
        res.Add("")
        res.Add("INCIDENCIAS: " & incidencias.Count)
        res.AddRange(incidencias)
        res.Add("")
        res.Add("DATOS (simrisk.dat)")
        res.AddRange(dat)
        File.WriteAllLines("simrisk.res", res)
    End Sub

End Module
