Imports AquaToolDMA.AQTDataSetTableAdapters
Imports Xunit

Public Class EsquemaTests

    ' Visor.PeticionBorrado y el nudo final (Data.DameNudoOrigen/DameNudoDestino) preguntan cuántos
    ' elementos salen de un elemento o llegan a él: un nudo con una conducción no se borra, la conducción sí.
    <Fact>
    Public Sub SoloCuentanComoConectadosLosElementosQueSalenOLleganAlElemento()
        Dim elementos As New TAuxEscElemTableAdapter
        elementos.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CopiaPlantilla()
        elementos.Insert(1, 1, 10, "Nudo nº 1", 0, 0, 1)
        elementos.Insert(1, 2, 12, "Embalse nº 1", 0, 0, 1)
        elementos.Insert(1, 3, 50, "Conducción tipo1 nº 1", 1, 2, 1)

        Assert.Equal({1, 0, 0}, {1, 2, 3}.Select(Function(c) CInt(elementos.NudoOrigen(1, c))))
        Assert.Equal({0, 1, 0}, {1, 2, 3}.Select(Function(c) CInt(elementos.NudoDestino(1, c))))
    End Sub

End Class
