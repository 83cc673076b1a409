Imports Xunit

Public Class RejillasTests

    ' Escribe los valores en la fila nueva de la rejilla, una celda tras otra, como con Tab.
    Friend Shared Sub EscribeFila(ByVal rejilla As DataGridView, ByVal ParamArray valores() As String)
        For c As Integer = 0 To valores.Length - 1
            rejilla.CurrentCell = rejilla.Rows(If(c = 0, rejilla.NewRowIndex, rejilla.CurrentCell.RowIndex)).Cells(c)
            rejilla.BeginEdit(True)
            rejilla.EditingControl.Text = valores(c)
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
        ' Los mensajes que la rejilla o el editor muestren se cierran y se cuentan.
        Dim mensajes As Integer = 0
        Dim cierra As EventHandler = Sub(s, e)
                                         For Each msg As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.GetType().Name = "MessageBoxForm").ToList
                                             mensajes += 1
                                             msg.DialogResult = DialogResult.OK
                                         Next
                                     End Sub
        AddHandler Application.Idle, cierra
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
        RemoveHandler Application.Idle, cierra
        Assert.Equal(0, mensajes)
        Assert.Equal({"1 0.9", "2 0.5", "3 0.1"}, autovalores.Select("", "IndiceAutovalor").Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1}", r("IndiceAutovalor"), r("Valor"))))
    End Sub

End Class
