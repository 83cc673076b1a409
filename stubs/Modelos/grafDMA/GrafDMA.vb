' Stand-in for grafDMA.exe, the viewer of result graphs, which cannot be had here. It is started with
' the XML order <Comandos>...</Comandos> as its argument and shows in a window what the order asks
' for: each tag (element type and name or GIS code, project, folder, model, scenario, result files,
' action, language) with its value.
Module GrafDMA

    Sub Main(ByVal args() As String)
        ' la orden llega sin comillas: los espacios de los valores la parten en varios argumentos
        Dim orden As XElement = XElement.Parse(String.Join(" ", args))
        Dim lista As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}
        lista.Columns.Add("Dato", 150)
        lista.Columns.Add("Valor", 500)
        For Each e As XElement In orden.Elements
            lista.Items.Add(New ListViewItem({e.Name.LocalName, RutaReal(e.Value)}))
        Next
        Dim elemento As String = If(orden.Element("NombreElemento"), orden.Element("CodElem"))?.Value
        Dim ventana As New Form With {.Text = "Gráfico de " & elemento & " (" & orden.Element("Modelo")?.Value & ")", .Size = New Size(700, 320)}
        ventana.Controls.Add(lista)
        Application.Run(ventana)
    End Sub

End Module
