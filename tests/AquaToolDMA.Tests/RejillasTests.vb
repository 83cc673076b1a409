Imports Xunit

Public Class RejillasTests

    ' Escribe los valores en la fila nueva de la rejilla, una celda visible tras otra, y deja la
    ' fila, como con Tab.
    Friend Shared Sub EscribeFila(ByVal rejilla As DataGridView, ByVal ParamArray valores() As String)
        Dim columnas As List(Of DataGridViewColumn) = rejilla.Columns.Cast(Of DataGridViewColumn).Where(Function(col) col.Visible).ToList
        For c As Integer = 0 To valores.Length - 1
            rejilla.CurrentCell = rejilla.Rows(If(c = 0, rejilla.NewRowIndex, rejilla.CurrentCell.RowIndex)).Cells(columnas(c).Index)
            rejilla.BeginEdit(True)
            rejilla.EditingControl.Text = valores(c)
        Next
        rejilla.EndEdit()
    End Sub

    ' Da a cada columna de la fila un valor vacío de su tipo: False, "" o 0.
    Friend Shared Sub RellenaFila(ByVal fila As DataRow)
        For Each c As DataColumn In fila.Table.Columns
            fila(c) = If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(String), CObj(""), CObj(0)))
        Next
    End Sub

    ' Los mensajes que la rejilla o el editor muestren se cierran y se cuentan.
    Private mMensajes As Integer

    Private Sub CierraMensajes(ByVal sender As Object, ByVal e As EventArgs)
        For Each msg As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.GetType().Name = "MessageBoxForm").ToList
            mMensajes += 1
            msg.DialogResult = DialogResult.OK
        Next
    End Sub

    ' Como escribe un usuario en la rejilla de autovalores: entra en la fila nueva y escribe índice y
    ' valor, fila tras fila; al aceptar la tabla tiene esas filas y ninguna más.
    <Fact>
    Public Sub LasFilasEscritasEnLaRejillaDeAutovaloresLleganALaTabla()
        Dim autovalores As New AQTDataSet.AcuifAutovaloresDataTable
        Dim acuiferos As New AQTDataSet.AcuiferosDataTable
        Dim acuifero As AQTDataSet.AcuiferosRow = acuiferos.NewAcuiferosRow
        acuifero.CodEscenario = 1
        acuifero.CodElemento = 8
        acuifero.gtValUmbPC = 0
        acuifero.gtContBombeos = 0
        acuiferos.AddAcuiferosRow(acuifero)
        AddHandler Application.Idle, AddressOf CierraMensajes
        Using frm As New Acuifero7
            frm.Tipo = Data.TipoElemento.teAcuiferoPluricelular
            frm.EstadoInicial = New AQTDataSet.AcuifEstadoInicialDataTable
            frm.Autovalores = autovalores
            frm.MatrizPaso = New AQTDataSet.AcuifMatrizdePasoDataTable
            frm.AccionesElementales = New AQTDataSet.TAuxAccElemDataTable
            frm.ParamControl = New AQTDataSet.TAuxParContDataTable
            frm.Elemento = acuifero
            frm.Show()
            Dim rejilla As DataGridView = CType(frm.Controls.Find("dwAutovalores", True)(0), DataGridView)
            For Each fila As String() In {({"1", CStr(0.9)}), ({"2", CStr(0.5)}), ({"3", CStr(0.1)})}
                EscribeFila(rejilla, fila)
            Next
            GetType(Acuifero7).GetMethod("btnAceptar_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, EventArgs.Empty})
        End Using
        RemoveHandler Application.Idle, AddressOf CierraMensajes
        Assert.Equal(0, mMensajes)
        Assert.Equal({"1 0.9", "2 0.5", "3 0.1"}, autovalores.Select("", "IndiceAutovalor").Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1}", r("IndiceAutovalor"), r("Valor"))))
    End Sub

    ' Como escribe un usuario la curva mensual de una regla: dos puntos en enero y después otro mes en
    ' la lista; al aceptar la tabla tiene los dos puntos de enero con la clave de la regla y su orden.
    <Fact>
    Public Sub LosPuntosDeCurvaEscritosEnLaReglaDeOperacionLleganALaTablaConSuMes()
        Dim indicadores As New AQTDataSet.IndicAlarmaDataTable
        Dim regla As AQTDataSet.IndicAlarmaRow = indicadores.NewIndicAlarmaRow
        regla.CodElemento = 3
        regla.CodEscenario = 1
        regla.gtNombre = "Regla"
        regla.tipoCurva = 3
        regla.tipoElemento = 12
        regla.tipoAccion = 1
        indicadores.AddIndicAlarmaRow(regla)
        Dim curvas As New AQTDataSet.TAuxIAVolCoefDataTable
        AddHandler Application.Idle, AddressOf CierraMensajes
        Using frm As New ReglasOperacionEditar
            frm.ListaElementos = New AQTDataSet.TAuxEscElemDataTable
            frm.ElementosCalculo = New AQTDataSet.TAuxIAEmbalsesDataTable
            frm.Curvas = curvas
            frm.Indicador = regla
            frm.Show()
            Dim meses As CheckedListBox = CType(frm.Controls.Find("listMeses", True)(0), CheckedListBox)
            meses.SelectedIndex = 0
            For Each punto As String() In {({"10", CStr(0.5)}), ({"20", CStr(0.8)})}
                EscribeFila(CType(frm.Controls.Find("dgCurva", True)(0), DataGridView), punto)
            Next
            meses.SelectedIndex = 1
            CType(frm.Controls.Find("btnAceptar", True)(0), Button).PerformClick()
        End Using
        RemoveHandler Application.Idle, AddressOf CierraMensajes
        Assert.Equal(0, mMensajes)
        Assert.Equal({"1 3 1 1 10 0.5", "1 3 1 2 20 0.8"}, curvas.Select("", "orden").Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2} {3} {4} {5}", r("gtMes"), r("CodElemento"), r("CodEscenario"), r("orden"), r("gtVolumen"), r("gtCoeficiente"))))
    End Sub

    ' Los umbrales de riesgo de una demanda escritos uno tras otro son de la demanda, de su escenario
    ' y del tipo de dato del riesgo de demanda.
    <Fact>
    Public Sub LasFilasEscritasEnLaRejillaDeRiesgoDeLaDemandaLleganALaTabla()
        Dim demandas As New AQTDataSet.DemandaConsDataTable
        Dim demanda As AQTDataSet.DemandaConsRow = demandas.NewDemandaConsRow
        RellenaFila(demanda)
        demanda.CodEscenario = 1
        demanda.CodElemento = 30
        demandas.AddDemandaConsRow(demanda)
        Dim riesgo As New AQTDataSet.RK_EstadisticasDataTable
        Using frm As New Demanda
            frm.Elemento = demanda
            frm.SimRiskRiesgoDemanda = riesgo
            frm.SimRiskCalcProb = New AQTDataSet.RK_EstadisticasDataTable
            frm.Show()
            For Each umbral As String In {CStr(0.2), CStr(0.4)}
                EscribeFila(CType(frm.Controls.Find("dwRiesgoDemanda", True)(0), DataGridView), umbral)
            Next
            GetType(Demanda).GetMethod("btnAceptar_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {Nothing, EventArgs.Empty})
        End Using
        Assert.Equal({"1 30 703 0.2", "1 30 703 0.4"}, riesgo.Select("", "Valor").Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2} {3}", r("CodEscenario"), r("CodElemento"), r("TipoDato"), r("Valor"))))
    End Sub

End Class
