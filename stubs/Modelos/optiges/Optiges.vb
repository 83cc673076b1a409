' Stand-in for optiges.exe, the OptiGes optimisation model, which cannot be had here. Started without
' arguments in the scenario folder, it reads DATGEN.OPT and writes the echo of the data (ecodatos.opt)
' and the summary (resumen.opt). It does not optimise: the summary holds the counts and sums of the
' data it read.
Module Optiges

    Sub Main()
        ' "V versión", "modelo", "escenario", OTTamOpti OTNumOpti Agnio1, indicadores, números de
        ' elementos, OTKConducciones OTKDemandas OTKByPass y las secciones de elementos
        Dim d() As String = Lineas("DATGEN.OPT")
        File.WriteAllLines("ecodatos.opt", {"ECO DE DATOS DE OPTIGES", ""}.Concat(d))
        Dim horizonte() As String = Campos(d(3)), k() As String = Campos(d(6))
        Dim secciones As List(Of Seccion) = Modelos.Secciones(d, 7)
        Dim res As New List(Of String) From {"RESUMEN DE RESULTADOS DE OPTIGES", "Versión: " & Campos(d(0))(0), "Modelo: " & Campos(d(1))(0), "Escenario: " & Campos(d(2))(0),
            "Horizonte: " & horizonte(0) & " x " & horizonte(1) & " años desde " & horizonte(2),
            "Coeficientes: conducciones " & k(0) & ", demandas " & k(1) & ", by-pass " & k(2), "", "ELEMENTOS"}
        res.AddRange(Resumen(secciones))
        res.Add("")
        res.Add("Demanda anual: " & Txt(TotalAnual(ElementosDe(secciones, "DEMANDAS"), "214")))
        File.WriteAllLines("resumen.opt", res)
    End Sub

End Module
