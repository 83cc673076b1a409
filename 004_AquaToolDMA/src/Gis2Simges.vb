Public Class Gis2Simges
    Private m_Capa As String
    Private m_GistoSimges As AQTDataSet.GistoSimGesDataTable

    Private Sub Gis2Simges_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GuardarCambios()
    End Sub

    Private Sub Gis2Simges_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim GisCapas = New AQTDataSet.GisCapasDataTable
        GisCapas = Main.AqtData.DameGisMasasAgua

        'Inicializamos combo de selección de capa
        ToolCapas.ComboBox.DataSource = GisCapas
        ToolCapas.ComboBox.DisplayMember = "Capa"

        'Inicializamos combo de selección de elementos
        Elem.DataSource = Main.AqtData.DameListaElementosConTipo
        Elem.DisplayMember = "NombreConTipo"
        Elem.ValueMember = "CodElemento"


    End Sub

    Private Sub ToolCapas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolCapas.SelectedIndexChanged
        Dim praCodEscenario As Integer
        Dim DBFElementos As DataView
        Dim GistoSimGesRow As AQTDataSet.GistoSimGesRow
        Dim elemRowView As DataRowView
        Dim CamposActu(1) As String

        ' Pending edits are saved before m_Capa and m_GistoSimges are replaced by the new layer's
        ' data.
        GuardarCambios()

        m_Capa = ToolCapas.ComboBox.SelectedItem("Capa")

        CamposActu(0) = "CampoID"
        CamposActu(1) = "CampoEtiqueta"

        ' Grid and combo sources are cleared before swapping, so stored IdGis values are not
        ' checked against the previous layer's list.
        dGrid.DataSource = Nothing
        ElemGis.DisplayMember = Nothing
        ElemGis.DataSource = Nothing

        m_GistoSimges = Main.AqtData.DameGis2SimGes(m_Capa)

        'Combo de selección del elemento Gis
        'Pasamos los elementos del DBF, ordenamos por el campo etiqueta
        DBFElementos = Main.AqtData.DameDBFCapa(m_Capa).DefaultView.ToTable(True, CamposActu).DefaultView
        DBFElementos.Sort = CamposActu(1)

        ElemGis.DataSource = DBFElementos
        ElemGis.DisplayMember = CamposActu(1)
        ElemGis.ValueMember = CamposActu(0)

        'Comprobar que todos los elementos existen, sinó lis incluimos en muestra tabla
        praCodEscenario = Main.AqtData.praCodEscenario
        ' Missing features are looked for whenever the layer has features.
        If DBFElementos.Count > 0 Then
            For Each elemRowView In DBFElementos
                Try
                    ' elemRowView(0) is CampoID, the first column of CamposActu. If a lookup
                    ' fails, its message is shown and that feature is skipped.
                    GistoSimGesRow = m_GistoSimges.FindByCodEscenarioCapaIdGis(praCodEscenario, _
                                                        m_Capa, elemRowView(0))
                    If GistoSimGesRow Is Nothing Then
                        GistoSimGesRow = m_GistoSimges.NewGistoSimGesRow
                        Try
                            GistoSimGesRow.CampoEtiqueta = elemRowView("CampoEtiqueta")
                            GistoSimGesRow.Capa = m_Capa
                            GistoSimGesRow.SetCodElemNull()
                            GistoSimGesRow.CodEscenario = praCodEscenario
                            ' New links start with no model element and both coefficients set to
                            ' 1.
                            GistoSimGesRow.Coef1 = 1
                            GistoSimGesRow.Coef2 = 1
                            GistoSimGesRow.IdGis = elemRowView("CampoID")
                            m_GistoSimges.AddGistoSimGesRow(GistoSimGesRow)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        End If
        GistoSimGesBindingSource.DataSource = m_GistoSimges
        dGrid.DataSource = GistoSimGesBindingSource

    End Sub

    Private Sub dGrid_DataError(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) _
            Handles dGrid.DataError
        If dGrid.Columns(e.ColumnIndex) Is Elem AndAlso ValorComboRejilla(dGrid) Then Exit Sub
        MsgBox(e.Exception.Message)
    End Sub

    'el elemento Gis elegido entra con su código, así uno ya enlazado lo rechaza dGrid_DataError;
    'la fila que el enlace tenga en edición se confirma antes, para que el código no quede solo propuesto
    Private Sub dGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dGrid.CellValidating
        If dGrid.Columns(e.ColumnIndex) IsNot ElemGis Then Exit Sub
        GistoSimGesBindingSource.EndEdit()
        e.Cancel = ValorComboRejilla(dGrid)
    End Sub

    'los desplegables se abren en el elemento de su fila
    Private Sub dGrid_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dGrid.EditingControlShowing
        If TypeOf e.Control Is ComboBox Then ComboEnSuCelda(dGrid, e.Control)
    End Sub

    Private Sub GistoSimGesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GistoSimGesBindingSource.CurrentChanged
        Dim elemRowView As DataRowView
        Dim bs As BindingSource
        bs = sender

        If bs.Current Is Nothing Then Exit Sub
        If bs.Current.GetType IsNot GetType(DataRowView) Then Exit Sub

        elemRowView = bs.Current
        ' Rows added from the grid's new-row line get the active scenario, layer and default
        ' coefficients. Existing rows raise SelecElemGis instead.
        If elemRowView.IsNew Then
            elemRowView("CodEscenario") = Main.AqtData.praCodEscenario
            elemRowView("Capa") = m_Capa
            elemRowView("Coef1") = 1
            elemRowView("Coef2") = 1
        Else
            RaiseEvent SelecElemGis(m_Capa, elemRowView("idGis").ToString)
        End If
    End Sub

    Private Sub GistoSimGesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GistoSimGesBindingNavigatorSaveItem.Click
        GuardarCambios()
    End Sub


    Private Sub GuardarCambios()
        If GistoSimGesBindingSource.DataSource Is Nothing Then Exit Sub
        ' Until a layer is chosen, the binding source still points at the whole designer dataset,
        ' so there is nothing to save.
        If GistoSimGesBindingSource.DataSource.GetType Is GetType(AQTDataSet) Then Exit Sub

        ' Validate commits the cell being edited (Mono's does not: the grid's EndEdit does it), then
        ' EndEdit commits the row, before the table is written.
        Me.Validate()
        dGrid.EndEdit()
        GistoSimGesBindingSource.EndEdit()
        Main.AqtData.UpdateGis2SimGes(m_GistoSimges)
    End Sub

    'Evento de selección de elemento en el Gis
    Public Event SelecElemGis(ByVal Capa As String, ByVal CampoID As String)

End Class
