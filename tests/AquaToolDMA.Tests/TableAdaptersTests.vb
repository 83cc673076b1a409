Imports AquaToolDMA.AQTDataSetTableAdapters
Imports Xunit

Public Class TableAdaptersTests

    Private ReadOnly mCadena As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CopiaPlantilla()
    ''' <summary>
    ''' Months in hydrological-year order, October first; the monthly queries below must return
    ''' their twelve rows in this exact order.
    ''' </summary>
    Private ReadOnly mMesesHidrologicos() As Integer = {10, 11, 12, 1, 2, 3, 4, 5, 6, 7, 8, 9}

    ''' <summary>
    ''' Sets the connection through late binding on Object, so one helper serves every adapter type,
    ''' and returns the same adapter so a call can be chained onto it.
    ''' </summary>
    Private Function Conecta(Of A)(ByVal adaptador As A) As A
        CObj(adaptador).Connection.ConnectionString = mCadena
        Return adaptador
    End Function

    ' El primer escenario, con los valores de Data.PrimerEscenario; devuelve el adaptador de escenarios.
    Private Function PrimerEscenario() As EscenarioTableAdapter
        Dim escenarios As EscenarioTableAdapter = Conecta(New EscenarioTableAdapter)
        ' Creates the scenario that later reads fetch with GetDataByCodEscenario(1); its argument
        ' list must match the adapter's Insert signature in order and count.
        escenarios.Insert("Título", "Escenario", 1, 0, "esquema.tpa", "escenario001", "simges.apo", "salanupp.tmp", 1980, 1, False, 3, 3, False, False, 2, 1, 20000, 10000, 0, 0, 0)
        Return escenarios
    End Function

    <Fact>
    Public Sub LasSeriesMensualesDanLosDoceMesesDelTipoPedidoDeOctubreASeptiembre()
        Dim medio As TAuxMensualMedioTableAdapter = Conecta(New TAuxMensualMedioTableAdapter)
        For mes As Byte = 1 To 12
            ' Element 5, scenario 1: series 214 stores +mes and series 202 stores −mes, so the
            ' sign shows which series a query returned (October is 10 in one and −10 in the
            ' other).
            medio.Insert(mes, mes, 214, 5, 1)
            medio.Insert(mes, -mes, 202, 5, 1)
        Next

        For Each serie As AquaToolDMA.AQTDataSet.TAuxMensualMedioDataTable In {medio.GetDataByDemandaTotal(5, 1), medio.GetDataByApoMedio(5, 1, 214)}
            Assert.Equal(mMesesHidrologicos, serie.Select(Function(f) CInt(f.Mes)))
            ' Valor equal to Mes proves that both queries returned only the positive series, with
            ' no negative rows mixed in.
            Assert.All(serie, Sub(f) Assert.Equal(CSng(f.Mes), f.Valor))
            ' NombreMes pads the month to two digits, so row 0 is October and row 11 is September.
            Assert.Equal({"10 - Octubre", "09 - Septiembre"}, {serie(0)("NombreMes"), serie(11)("NombreMes")})
        Next
        ' The view reads the negative series, so its October row carries −10.
        Dim vista As AquaToolDMA.AQTDataSet.AportacionMediaDataTable = Conecta(New AportacionMediaTableAdapter).GetDataBy(1, 5, 202)
        Assert.Equal(mMesesHidrologicos, vista.Select(Function(f) CInt(f.Mes)))
        Assert.Equal("10 - Octubre", vista(0).NombreMes)
        Assert.Equal(-10.0F, vista(0).Valor)
    End Sub

    <Fact>
    Public Sub UnaFilaEditadaYGuardadaConUpdateSeLeeCambiada()
        Dim escenarios As EscenarioTableAdapter = PrimerEscenario()
        Dim escenario As AquaToolDMA.AQTDataSet.EscenarioRow = escenarios.GetDataByCodEscenario(1)(0)
        escenario.NomEscenario = "Cambiado"
        ' Update with a single row writes back only that row; the read that follows goes through
        ' another query, so the change has to come from the database.
        escenarios.Update(escenario)

        Assert.Equal("Cambiado", escenarios.GetData()(0).NomEscenario)

        ' Una tabla leída con la columna de la rejilla (el nombre del contaminante) se guarda igual.
        Conecta(New MCDatosGeneralesContaminantesTableAdapter).NuevoEscenario(1, 0)
        Dim depuracion As MC_DepuracionTableAdapter = Conecta(New MC_DepuracionTableAdapter)
        ' Inserted after NuevoEscenario above because the Contaminante value read back ("OD")
        ' depends on the general contaminant rows that call creates for scenario 1.
        depuracion.Insert(7, 2, -1, 1)
        Dim tabla As AquaToolDMA.AQTDataSet.MC_DepuracionDataTable = depuracion.GetDataBy(1, 7)
        Assert.Equal("OD", tabla(0)("Contaminante"))
        tabla(0).concSalida = 5
        depuracion.Update(tabla)
        Assert.Equal(5.0, depuracion.GetDataBy(1, 7)(0).concSalida)
    End Sub

    ' Los campos que guardan -1 cuando no hay elección encuentran en su lista la fila "ninguno"; las de acciones y
    ' parámetros, como fila general (CodAcu -1), la que dejan los filtros de los formularios.
    <Fact>
    Public Sub LasListasDeEleccionLlevanLaFilaNingunoDeCodigoMenosUno()
        PrimerEscenario()
        Conecta(New TAuxEscElemTableAdapter).Insert(1, 7, 112, "Acuífero", 0, 0, 1)
        Conecta(New TAuxAccElemTableAdapter).Insert(1, 7, 1, "Recarga", 0, 0, 0, 0, 0)

        Dim acuiferos As AquaToolDMA.AQTDataSet.TAuxEscElemDataTable = Conecta(New TAuxEscElemTableAdapter).GetDataByListaAcuiferos(1)
        ' The "(Ninguno)" row with code −1 comes before the real element 7.
        Assert.Equal({-1, 7}, acuiferos.Select(Function(f) f.CodElemento))
        Assert.Equal("(Ninguno)", acuiferos(0).NomElem)
        Dim acciones As AquaToolDMA.AQTDataSet.TAuxAccElemDataTable = Conecta(New TAuxAccElemTableAdapter).GetDataListaAcciones(1)
        ' The filter keeps only the general rows (−1) and those of element 7, so any other rows in
        ' the list don't change the expected pair.
        Assert.Equal({-1, 1}, acciones.Select("CodAcu=-1 or CodAcu=7").Select(Function(f) CInt(f("CODAcElem"))))
        ' No control parameters or indicators were inserted, so each list holds only its −1 row.
        Assert.Equal({-1}, Conecta(New TAuxParContTableAdapter).GetDataListaParamControl(1).Select(Function(f) f.CodParCont))
        Assert.Equal({-1}, Conecta(New IndicAlarmaTableAdapter).GetDataByListaIndicadores(1).Select(Function(f) f.CodElemento))
    End Sub

    ' Update escribe las filas nuevas, busca las editadas por su clave original (aquí Valor es parte de la clave) y borra las borradas.
    <Fact>
    Public Sub UpdateInsertaEditaPorLaClaveOriginalYBorra()
        Dim estadisticas As RK_EstadisticasTableAdapter = Conecta(New RK_EstadisticasTableAdapter)
        Dim tabla As AquaToolDMA.AQTDataSet.RK_EstadisticasDataTable = estadisticas.GetDataByTipoDato(1, 7, 703)
        ' Rows.Add fills columns in order: scenario 1, element 7, data type 703, then Valor.
        tabla.Rows.Add(1, 7, 703, 10.0)
        tabla.Rows.Add(1, 7, 703, 20.0)
        estadisticas.Update(tabla)

        ' Valor is part of the key, so the second Update must find this row by its original 10 and
        ' not by 30.
        tabla(0).Valor = 30.0
        tabla(1).Delete()
        estadisticas.Update(tabla)

        Dim leida As AquaToolDMA.AQTDataSet.RK_EstadisticasDataTable = estadisticas.GetDataByTipoDato(1, 7, 703)
        Assert.Equal({30.0}, leida.Select(Function(f) f.Valor))
        ' After a successful Update the table has accepted its changes, so nothing is left
        ' pending.
        Assert.Null(tabla.GetChanges())
    End Sub

    ' BorrarElemento filtra en cada tabla por su columna del elemento (CodAcu, CodDato, codOrigen, CodElemento) y deja los demás elementos.
    <Fact>
    Public Sub BorrarElementoQuitaSoloLasFilasDelElementoEnCadaTabla()
        Dim acciones As TAuxAccElemTableAdapter = Conecta(New TAuxAccElemTableAdapter)
        Dim archivos As TauxArchivosTableAdapter = Conecta(New TauxArchivosTableAdapter)
        Dim difusa As MC_TAuxCargaContDifusaTableAdapter = Conecta(New MC_TAuxCargaContDifusaTableAdapter)
        Dim medio As TAuxMensualMedioTableAdapter = Conecta(New TAuxMensualMedioTableAdapter)
        For Each elemento As Integer In {7, 8}
            acciones.Insert(1, elemento, 1, "Acción", 0, 0, 0, 0, 0)
            archivos.Insert(elemento, 1, "Serie", 202, 1)
            difusa.Insert(elemento, 1, 0.5, 1)
            medio.Insert(10, 1, 101, elemento, 1)
        Next

        For Each adaptador As Object In New Object() {acciones, archivos, difusa, medio}
            ' Late-bound call: each adapter has its own BorrarElemento, filtered by a different
            ' column.
            adaptador.BorrarElemento(1, 7)
        Next

        Assert.Equal({8}, acciones.GetData().Where(Function(f) f.CodEscenario = 1).Select(Function(f) f.CodAcu))
        Assert.Equal({8}, archivos.GetData().Where(Function(f) f.CodEscenario = 1).Select(Function(f) f.CodDato))
        Assert.Equal({8}, difusa.GetData().Where(Function(f) f.CodEscenario = 1).Select(Function(f) f.codOrigen))
        Assert.Equal({8}, medio.GetData().Where(Function(f) f.CodEscenario = 1).Select(Function(f) f.CodElemento))
    End Sub

End Class
