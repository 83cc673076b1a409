' Stand-in for simges.exe, the SimGes simulation model, which cannot be had here. Started without
' arguments in the scenario folder, it reads the control file simges.ctl, the physical data file and
' the inflow file named there, and writes the echo of the data, the summary, the annual results,
' simges.err and the results file (XML with NANY, NANI, NAPINT, NOMAPI) named in the control file.
' It does not simulate the system: the results are the sums and counts of the data it read.
Module Simges

    Sub Main()
        Dim incidencias As New List(Of String)
        Try
            ' VERSION, "modelo", "escenario", Agnio1 NumAgnios MesInicial, indicadores y los archivos:
            ' físico, aportaciones, resultados, eco, resumen, anuales...
            Dim ctl() As String = Lineas("simges.ctl")
            Dim arch() As String = ctl.Skip(5).Select(Function(l) Campos(l)(0)).ToArray
            Dim agnio1 As Integer = CInt(Campos(ctl(3))(0)), nAgnios As Integer = CInt(Campos(ctl(3))(1))
            Dim fis() As String = Lineas(arch(0))
            Dim secciones As List(Of Seccion) = Modelos.Secciones(fis, 0)
            File.WriteAllLines(arch(3), {"ECO DE DATOS DE SIMGES", "", "simges.ctl:"}.Concat(ctl).Concat({"", arch(0) & ":"}).Concat(fis))

            ' la columna de cada aportación en el archivo de aportaciones es el último campo de su línea
            Dim apos As List(Of Elemento) = ElementosDe(secciones, "APORTACIONES")
            Dim columnas() As Integer = apos.Select(Function(e) CInt(Val(e.Campos.Last))).ToArray
            Dim serie As New Aportaciones(arch(1))
            If serie.Valores.Count < 12 * nAgnios Then incidencias.Add("El archivo de aportaciones " & arch(1) & " tiene " & serie.Valores.Count & " meses; la simulación necesita " & 12 * nAgnios)
            For j As Integer = 0 To apos.Count - 1
                If columnas(j) < 1 Or columnas(j) > serie.Nombres.Length Then incidencias.Add("La aportación " & apos(j).Nombre & " usa la columna " & columnas(j) & " y el archivo de aportaciones tiene " & serie.Nombres.Length & " series")
            Next

            Dim anual(nAgnios - 1, apos.Count - 1) As Double
            For k As Integer = 0 To nAgnios - 1
                For j As Integer = 0 To apos.Count - 1
                    For m As Integer = 0 To 11
                        anual(k, j) += serie.Valor(12 * k + m, columnas(j))
                    Next
                Next
            Next
            Dim demanda As Double = TotalAnual(ElementosDe(secciones, "DEMANDAS"), "214")
            Dim totalApo As Double = anual.Cast(Of Double).Sum

            Dim res As New List(Of String) From {"RESUMEN DE RESULTADOS DE SIMGES", "Modelo: " & Campos(ctl(1))(0), "Escenario: " & Campos(ctl(2))(0),
                "Años: " & agnio1 & " a " & (agnio1 + nAgnios - 1) & " (" & nAgnios & ")", "", "ELEMENTOS"}
            res.AddRange(Resumen(secciones))
            res.Add("")
            res.Add("APORTACIONES (total del periodo, media anual)")
            For j As Integer = 0 To apos.Count - 1
                Dim total As Double = Enumerable.Range(0, nAgnios).Sum(Function(k) anual(k, j))
                res.Add("  " & apos(j).Nombre & ": " & Txt(total) & " " & Txt(total / nAgnios))
            Next
            res.Add("Aportación media anual: " & Txt(totalApo / nAgnios))
            res.Add("Demanda anual: " & Txt(demanda))
            res.Add("Balance medio anual (aportación - demanda): " & Txt(totalApo / nAgnios - demanda))
            File.WriteAllLines(arch(4), res)

            Dim anu As New List(Of String) From {"RESULTADOS ANUALES DE SIMGES", "Año " & String.Join(" ", apos.Select(Function(e) """" & e.Nombre & """")) & " Total Demanda"}
            For k As Integer = 0 To nAgnios - 1
                Dim fila As Integer = k
                Dim valores() As Double = Enumerable.Range(0, apos.Count).Select(Function(j) anual(fila, j)).ToArray
                anu.Add((agnio1 + k) & "/" & Right(CStr(agnio1 + k + 1), 2) & " " & String.Join(" ", valores.Select(AddressOf Txt)) & " " & Txt(valores.Sum) & " " & Txt(demanda))
            Next
            File.WriteAllLines(arch(5), anu)

            Call New XDocument(New XElement("SIMGES", New XElement("NANY", nAgnios), New XElement("NANI", agnio1), New XElement("NAPINT", apos.Count),
                New XElement("NOMAPI", String.Join(",", apos.Select(Function(e) """" & Left(e.Nombre, 10) & """"))))).Save(arch(2))
        Catch ex As Exception
            incidencias.Add(ex.Message)
        End Try
        File.WriteAllLines("simges.err", {"INCIDENCIAS DE LA SIMULACION: " & incidencias.Count}.Concat(incidencias))
    End Sub

End Module
