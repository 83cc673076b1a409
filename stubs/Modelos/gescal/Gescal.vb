' Stand-in for gescal.exe, the GesCal water-quality model, which cannot be had here. Started without
' arguments in the scenario folder, it reads GesArch.cal, the files named there (the SimGes physical
' file and results file, the quality data file and the quality inflow file) and writes the partial
' results of conduits and reservoirs, the results file, the CSV results, the calibration files and the
' error file named in GesArch.cal. It does not simulate: every conduit and reservoir gets the mean
' concentration of the inflows for each constituent of the inflow file.
Module Gescal

    Sub Main()
        ' líneas de GesArch.cal: 1 físico, 2 resultados de SIMGES, 5 datos de calidad, 6 aportaciones,
        ' 9 y 10 parciales de conducciones y embalses, 11 resultados, 12 CSV, 14 a 17 calibración, 19 errores
        Dim a() As String = Lineas("GesArch.cal").Select(Function(l) If(Campos(l).FirstOrDefault, "")).ToArray
        Dim incidencias As New List(Of String)
        Try
            Dim datos() As String = Lineas(a(5))
            Dim secciones As List(Of Seccion) = Modelos.Secciones(Lineas(a(1)), 0)
            Dim conducciones As List(Of Elemento) = ElementosDe(secciones, "CONDUCCIONES")
            Dim embalses As List(Of Elemento) = ElementosDe(secciones, "EMBALSES")

            Dim nany, nani As Integer, nomapi() As String = {}
            Try
                Dim xml As XDocument = XDocument.Load(a(2))
                nany = CInt(xml.Descendants("NANY").First.Value)
                nani = CInt(xml.Descendants("NANI").First.Value)
                nomapi = Campos(xml.Descendants("NOMAPI").First.Value.Replace(","c, " "c))
            Catch ex As Exception
                incidencias.Add("No se puede leer el archivo de resultados de SIMGES " & a(2) & ": " & ex.Message)
            End Try

            ' aportaciones de calidad: 4 líneas de cabecera y, por constituyente, su nombre, los nombres
            ' ("AÑO", "MES" y las aportaciones), una línea por mes y FIN
            Dim constituyentes As New List(Of String), medias As New List(Of Double())
            Try
                Dim apo() As String = Lineas(a(6))
                Dim i As Integer = 4
                While i < apo.Length
                    constituyentes.Add(Campos(apo(i))(0))
                    Dim nombres() As String = Campos(apo(i + 1)).Skip(2).ToArray
                    If nomapi.Length > 0 And Not nombres.SequenceEqual(nomapi) Then incidencias.Add("Las aportaciones de " & constituyentes.Last & " no son las de SIMGES: " & String.Join(", ", nombres))
                    If nomapi.Length > 0 And Val(Campos(apo(i + 2))(0)) <> nani Then incidencias.Add("Las aportaciones de " & constituyentes.Last & " empiezan en " & Campos(apo(i + 2))(0) & " y la simulación de SIMGES en " & nani)
                    Dim filas As List(Of Double()) = apo.Skip(i + 2).TakeWhile(Function(l) l <> "FIN").Select(Function(l) Campos(l).Skip(2).Select(Function(v) Val(v)).ToArray).ToList
                    medias.Add(Enumerable.Range(0, nombres.Length).Select(Function(j) filas.Average(Function(f) f(j))).ToArray)
                    i += 3 + filas.Count
                End While
            Catch ex As Exception
                incidencias.Add("No se puede leer el archivo de aportaciones de calidad " & a(6) & ": " & ex.Message)
            End Try
            Dim mezcla() As Double = medias.Select(Function(m) If(m.Length > 0, m.Average, 0)).ToArray

            Dim cabecera As String = "Elemento " & String.Join(" ", constituyentes.Select(Function(c) """" & c & """"))
            Dim tabla = Function(elementos As List(Of Elemento)) elementos.Select(Function(e) """" & e.Nombre & """ " & String.Join(" ", mezcla.Select(AddressOf Txt)))
            File.WriteAllLines(a(9), {"RESULTADOS PARCIALES DE CONDUCCIONES", cabecera}.Concat(tabla(conducciones)))
            File.WriteAllLines(a(10), {"RESULTADOS PARCIALES DE EMBALSES", cabecera}.Concat(tabla(embalses)))
            File.WriteAllLines(a(15), {"DATOS PARA CALIBRACION DE CONDUCCIONES (indicador " & a(14) & ")", cabecera}.Concat(tabla(conducciones)))
            File.WriteAllLines(a(17), {"DATOS PARA CALIBRACION DE EMBALSES (indicador " & a(16) & ")", cabecera}.Concat(tabla(embalses)))
            File.WriteAllLines(a(12), {"Elemento;Constituyente;Concentracion"}.Concat(
                conducciones.Concat(embalses).SelectMany(Function(e) constituyentes.Select(Function(c, k) e.Nombre & ";" & c & ";" & Txt(mezcla(k))))))

            Dim res As New List(Of String) From {"RESULTADOS DE GESCAL", datos(0), datos(1), "Simulación de SIMGES: " & nany & " años desde " & nani,
                "Conducciones: " & conducciones.Count, "Embalses: " & embalses.Count, "Constituyentes: " & constituyentes.Count}
            For k As Integer = 0 To constituyentes.Count - 1
                res.Add("  " & constituyentes(k) & ": media de las aportaciones " & Txt(mezcla(k)) & " (" & String.Join(" ", medias(k).Select(AddressOf Txt)) & ")")
            Next
            File.WriteAllLines(a(11), res)
        Catch ex As Exception
            incidencias.Add(ex.Message)
        End Try
        File.WriteAllLines(a(19), {"INCIDENCIAS DE GESCAL: " & incidencias.Count}.Concat(incidencias))
    End Sub

End Module
