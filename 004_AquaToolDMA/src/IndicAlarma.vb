''' <summary>
''' Edits the alarm indicators of the current scenario (Main.AqtData.praCodEscenario) in dgIndic,
''' with detail grids for each indicator's calculation elements and volume-coefficient curves. The
''' host assigns four tables through the properties: Indicadores binds the indicator grid, and
''' ElementosCalculo and Curvas must be set before any row is shown, because MostrarDatos filters
''' their default views by the current CodElemento. Selecting or validating a row calls
''' MostrarDatos, which copies tipoCurva, tipoAccion and tipoElemento into radio buttons and month
''' checks, while the radio handlers write user changes back into the binding source's current row.
''' CodElemento links an indicator to its detail rows, so new rows get the next free code and new
''' detail rows copy it. Deleting an indicator takes two events: UserDeletingRow confirms and
''' captures the row, then UserDeletedRow deletes the matching detail rows.
''' </summary>
Public Class IndicAlarma
    ''' <summary>
    ''' Indicator row captured in dgIndic_UserDeletingRow so that dgIndic_UserDeletedRow can still
    ''' reach it after the grid row is gone.
    ''' </summary>
    Dim m_IndicBorrado As AQTDataSet.IndicAlarmaRow
    ''' <summary>
    ''' CodElemento of the captured row, copied while the row is intact, because a DataRow that has
    ''' been deleted no longer allows its current column values to be read.
    ''' </summary>
    Dim m_CodBorrado As Integer
    Dim m_Indic As AQTDataSet.IndicAlarmaDataTable
    Dim m_ElementosCalculo As AQTDataSet.TAuxIAEmbalsesDataTable
    Dim m_Curvas As AQTDataSet.TAuxIAVolCoefDataTable
    Dim m_ListaElemento As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' Shows the current indicator's data when estado is True; with False it only disables the
    ''' panels and leaves their contents as they were. Setting the radio buttons here also raises
    ''' their CheckedChanged handlers, which write the same values back into the current row.
    ''' </summary>
    Private Sub MostrarDatos(ByVal estado As Boolean)
        'Datos estáticos de la curva
        GroupBox1.Enabled = estado
        GroupBox2.Enabled = estado
        TabControl1.Enabled = estado
        If estado Then
            ' DataBoundItem is a DataRowView, and the late-bound .row returns its typed
            ' IndicAlarmaRow.
            Dim rw As AQTDataSet.IndicAlarmaRow = dgIndic.CurrentRow.DataBoundItem.row
            ' Panel1 is enabled only for criteria 1 and 4; a value outside 1..5 leaves the radios
            ' and the panel unchanged.
            If Not rw.IstipoCurvaNull Then 'graficamente solo para incompatibilidad
                Select Case rw.tipoCurva
                    Case 1
                        rbCriterio1.Checked = True
                        Panel1.Enabled = True
                    Case 2
                        rbCriterio2.Checked = True
                        Panel1.Enabled = False
                    Case 3
                        rbCriterio3.Checked = True
                        Panel1.Enabled = False
                    Case 4
                        rbCriterio4.Checked = True
                        Panel1.Enabled = True
                    Case 5
                        rbCriterio5.Checked = True
                        Panel1.Enabled = False
                End Select
            Else
                ' A null criterion clears all five radios, so no previous indicator's choice stays
                ' visible.
                rbCriterio1.Checked = False
                rbCriterio2.Checked = False
                rbCriterio3.Checked = False
                rbCriterio4.Checked = False
                rbCriterio5.Checked = False
            End If

            ' Unlike tipoCurva, a null or unknown tipoAccion leaves whichever action radio was
            ' already checked.
            If Not rw.IstipoAccionNull Then 'gráficamente incompatible como toca
                Select Case rw.tipoAccion
                    Case 1
                        rbTipo1.Checked = True
                    Case 2
                        rbTipo2.Checked = True
                End Select
            End If

            ' Only element type 20 uses the accumulated-months field; 12 and any other code
            ' disable it, and other codes leave both element radios as they were.
            If Not rw.IstipoElementoNull Then 'gráficamente incompatible como toca
                Select Case rw.tipoElemento
                    Case 12
                        rbElemento1.Checked = True
                        lblMesesAcumulados.Enabled = False
                        txtMesesAportacion.Enabled = False
                    Case 20
                        rbElemento2.Checked = True
                        lblMesesAcumulados.Enabled = True
                        txtMesesAportacion.Enabled = True
                    Case Else 'Exclusiones
                        lblMesesAcumulados.Enabled = False
                        txtMesesAportacion.Enabled = False
                End Select
            End If

            'Datos de los elementos
            m_ElementosCalculo.DefaultView.RowFilter = "CodElemento=" & rw.CodElemento
            ' The view now holds only this indicator's element rows, for example CodElemento=3,
            ' and the element grid is rebound to it.
            TAuxIAEmbalsesBindingSource.DataSource = m_ElementosCalculo.DefaultView

            'Curvas de de variación estacional
            m_Curvas.DefaultView.RowFilter = "CodElemento=" & rw.CodElemento
            ' Every month item is unchecked first, then each curve row of this indicator checks
            ' item gtMes-1, so month 1 maps to index 0. A repeated month simply checks the same
            ' item twice.
            Dim i As Integer
            For i = 0 To listMeses.Items.Count - 1
                listMeses.SetItemChecked(i, False)
            Next
            ' Changing the selection raises listMeses_SelectedIndexChanged, which refilters
            ' m_Curvas on its own.
            listMeses.SelectedIndex = -1

            Dim rc As DataRowView
            ' Each SetItemChecked raises listMeses_ItemCheck, which toggles Panel1; the Select
            ' Case below runs afterwards so it fixes Panel1's final state.
            For Each rc In m_Curvas.DefaultView
                listMeses.SetItemChecked(rc.Item("gtMes") - 1, True)
            Next

            If Not rw.IstipoCurvaNull Then 'Datos variacion estacional
                Select Case rw.tipoCurva
                    Case 1
                        ' Criteria 1 and 4 keep a single curve stored under month 1, so the first
                        ' month is selected and the curve grid is bound to the gtMes=1 rows.
                        listMeses.SelectedIndex = 0
                        m_Curvas.DefaultView.RowFilter = "CodElemento=" & rw.CodElemento & " and gtMes=" & 1
                        TAuxIAVolCoefBindingSource.DataSource = m_Curvas.DefaultView
                        Panel1.Enabled = True
                    Case 2
                        Panel1.Enabled = False
                    Case 3
                        Panel1.Enabled = False
                    Case 4
                        listMeses.SelectedIndex = 0
                        m_Curvas.DefaultView.RowFilter = "CodElemento=" & rw.CodElemento & " and gtMes=" & 1
                        TAuxIAVolCoefBindingSource.DataSource = m_Curvas.DefaultView
                        Panel1.Enabled = True
                    Case 5
                        Panel1.Enabled = False
                End Select
            End If

            ' The code column is hidden again after rebinding; dgCurva_Layout does the same on
            ' every layout pass.
            CodElementoC.Visible = False
            rw = Nothing
        End If
    End Sub

    ''' <summary>
    ''' New indicator codes continue from the largest code in the current scenario, for example 1, 2
    ''' and 5 give 6. Compute returns DBNull when the scenario has no indicators, which starts the
    ''' numbering at 1.
    ''' </summary>
    Private Sub dgIndic_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgIndic.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            If IsDBNull(IndicAlarmaBindingSource.DataSource.Compute("max(CodElemento)", "CodEscenario=" & Main.AqtData.praCodEscenario)) Then
                e.Row.Cells("CodElemento").Value = 1
            Else
                e.Row.Cells("CodElemento").Value = IndicAlarmaBindingSource.DataSource.Compute("max(CodElemento)", "CodEscenario=" & Main.AqtData.praCodEscenario) + 1
            End If
            e.Row.Cells("codEscenario").Value = Main.AqtData.praCodEscenario
            ' These defaults match the state the form shows for a fresh row: criterion 1, element
            ' type 12, action 1 and 12 months.
            e.Row.Cells("tipoCurva").Value = 1
            e.Row.Cells("tipoElemento").Value = 12
            e.Row.Cells("tipoAccion").Value = 1
            e.Row.Cells("mesesAportacion").Value = 12
        End If
    End Sub

    Private Sub dgIndic_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgIndic.RowValidated
        ' Refreshes the detail panels after the user leaves an edited row.
        MostrarDatos(True)
    End Sub

    Private Sub dgIndic_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgIndic.SelectionChanged
        Try
            ' The placeholder new row disables the panels, and any exception, such as a Nothing
            ' CurrentRow or a failure inside MostrarDatos, also ends with them disabled.
            MostrarDatos(Not CType(sender, DataGridView).CurrentRow.IsNewRow)
        Catch ex As Exception
            MostrarDatos(False)
        End Try
    End Sub

    Private Sub rbCriterio1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCriterio5.CheckedChanged, rbCriterio4.CheckedChanged, rbCriterio3.CheckedChanged, rbCriterio2.CheckedChanged, rbCriterio1.CheckedChanged
        If sender.Checked Then
            ' Tags hold the criterion number as a string; late binding converts it. The row is
            ' taken from the binding source's current item.
            CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoCurva = sender.tag
            ' Criteria 2, 3 and 5 show the month list with no month selected. Criteria 1 and 4
            ' hide it and select month index 0, which matches the single month-1 curve that
            ' MostrarDatos filters for.
            Select Case sender.tag
                Case 1 'Por volumen
                    listMeses.Visible = False
                    listMeses.SelectedIndex = 0
                    Panel1.Enabled = True
                Case 2 'Por variación estacional
                    listMeses.Visible = True
                    listMeses.SelectedIndex = -1
                    Panel1.Enabled = False
                Case 3 'Por variación del volumen
                    listMeses.Visible = True
                    listMeses.SelectedIndex = -1
                    Panel1.Enabled = True
                Case 4 'Por modelo neuronal por volumen
                    listMeses.Visible = False
                    listMeses.SelectedIndex = 0
                    Panel1.Enabled = True
                Case 5  'Por modelo neuronal de variacion del volumen
                    listMeses.Visible = True
                    listMeses.SelectedIndex = -1
                    Panel1.Enabled = True
            End Select
            ' Changing SelectedIndex above refilters m_Curvas, so this loop checks the months
            ' present in the view as it stands after that change.
            Dim rc As DataRowView
            For Each rc In m_Curvas.DefaultView
                listMeses.SetItemChecked(rc.Item("gtMes") - 1, True)
            Next
        End If
    End Sub

    Private Sub rbTipo1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTipo2.CheckedChanged, rbTipo1.CheckedChanged
        If sender.Checked Then
            ' The action radios share this handler; each radio's tag supplies the tipoAccion
            ' value.
            CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoAccion = sender.tag
        End If
    End Sub

    Property Indicadores() As AQTDataSet.IndicAlarmaDataTable
        Get
            Return m_Indic
        End Get
        Set(ByVal value As AQTDataSet.IndicAlarmaDataTable)
            m_Indic = value
            ' Setting the table also rebinds the indicator grid's binding source.
            IndicAlarmaBindingSource.DataSource = m_Indic
        End Set
    End Property

    Property ElementosCalculo() As AQTDataSet.TAuxIAEmbalsesDataTable
        Get
            Return m_ElementosCalculo
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAEmbalsesDataTable)
            ' No binding happens here; MostrarDatos filters and binds this table when a row is
            ' shown.
            m_ElementosCalculo = value
        End Set
    End Property

    Property Curvas() As AQTDataSet.TAuxIAVolCoefDataTable
        Get
            Return m_Curvas
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAVolCoefDataTable)
            ' Like ElementosCalculo, this table is only filtered and bound in MostrarDatos and
            ' listMeses_SelectedIndexChanged.
            m_Curvas = value
        End Set
    End Property

    Property ListaElementos() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return m_ListaElemento
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)

            m_ListaElemento = value
            ' The initial filter lists type-12 elements, matching the default tipoElemento of a
            ' new indicator; the element radio handlers switch it between 12 and 20.
            m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=12"
            TAuxEscElemBindingSource.DataSource = m_ListaElemento.DefaultView
        End Set
    End Property

    Private Sub dgElementos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgElementos.DataError
        ' Handling DataError stops the grid's default error dialog and shows this message box
        ' instead.
        MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Information)
    End Sub

    Private Sub dgElementos_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgElementos.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            ' A new element row copies the current indicator's CodElemento and the scenario, so it
            ' matches the view's filter and stays attached to that indicator.
            e.Row.Cells("CodElementoE").Value = CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).CodElemento
            e.Row.Cells("codEscenarioE").Value = Main.AqtData.praCodEscenario
        End If
    End Sub

    Private Sub dgCurva_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgCurva.DataError
        MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Information)
    End Sub

    Private Sub dgCurva_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgCurva.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            e.Row.Cells("CodElementoC").Value = CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).CodElemento
            e.Row.Cells("codEscenarioC").Value = Main.AqtData.praCodEscenario
            ' The new curve row takes the selected month (index plus one), or month 1 when no
            ' month is selected.
            If listMeses.SelectedIndex >= 0 Then
                e.Row.Cells("gtMes").Value = listMeses.SelectedIndex + 1
            Else
                e.Row.Cells("gtMes").Value = 1
            End If

            ' Rows.Count includes the new-row placeholder, so Count - 1 = 0 means the grid has no
            ' saved curve rows yet.
            If dgCurva.Rows.Count - 1 = 0 Then
                e.Row.Cells("orden").Value = 1 ' si no hay ninguno... orden=1
            Else 'Buscar MAXIMO y sumamos 1
                Dim max As Integer = 0
                For Each m As DataGridViewRow In dgCurva.Rows
                    ' Orden values are compared through late binding. With existing orders 1, 2
                    ' and 4, the new row gets 5.
                    If max < m.Cells("Orden").Value Then
                        max = m.Cells("Orden").Value
                    End If
                Next
                e.Row.Cells("orden").Value = max + 1
            End If

        End If
    End Sub

    Private Sub rbElemento1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbElemento1.CheckedChanged
        'el cambio de tipo de elemento debe poder borrar elementos del calculo
        'asi que advertir antes al usuario.
        If sender.Checked Then
            ' Choosing element type 12 records it in the row, disables the accumulated-months
            ' field, and points the GtCodEmbalse combo column at the type-12 elements only.
            CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoElemento = 12
            lblMesesAcumulados.Enabled = False
            txtMesesAportacion.Enabled = False
            m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=12"
            GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
        Else
            'consultar si el anterior checked==12
            If m_ElementosCalculo.DefaultView.Count > 0 Then
                ' The prompt appears only while the row still records 12 and this indicator has
                ' element rows. Answering Yes deletes them from the last index down, because each
                ' deleted row drops out of the filtered view and would shift the indexes of the
                ' later rows.
                If CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoElemento = 12 Then
                    If MsgBox(My.Resources.msgIndicadorBorrarElementos, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        Dim i As Integer
                        Try
                            For i = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
                                m_ElementosCalculo.DefaultView(i).Row.Delete()
                            Next
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    Else
                        ' Answering No re-checks this radio, which runs the checked branch again
                        ' and restores type 12.
                        rbElemento1.Checked = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub rbElemento2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbElemento2.CheckedChanged
        'el cambio de tipo de elemento debe poder borrar elementos del calculo
        'asi que advertir antes al usuario.
        If sender.Checked Then
            ' Mirror of rbElemento1_CheckedChanged for element type 20, which also enables the
            ' accumulated-months field.
            CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoElemento = 20
            lblMesesAcumulados.Enabled = True
            txtMesesAportacion.Enabled = True
            m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=20"
            GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
        Else
            'consultar si el anterior <>20 y bórrar
            If m_ElementosCalculo.DefaultView.Count > 0 Then
                If CType(CType(IndicAlarmaBindingSource.Current, DataRowView).Row, AQTDataSet.IndicAlarmaRow).tipoElemento = 20 Then
                    If MsgBox(My.Resources.msgIndicadorBorrarElementos, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        Dim i As Integer
                        Try
                            For i = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
                                m_ElementosCalculo.DefaultView(i).Row.Delete()
                            Next
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    Else
                        rbElemento2.Checked = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub listMeses_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles listMeses.ItemCheck
        ' ItemCheck fires before the check state changes, so the new state is read from
        ' e.NewValue; unchecking a month disables the curve panel.
        If e.NewValue = CheckState.Checked Then
            Panel1.Enabled = True
        Else
            Panel1.Enabled = False
        End If
    End Sub

    Private Sub listMeses_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listMeses.SelectedIndexChanged
        ' The curve view is narrowed to the selected month of the current indicator; with no
        ' selection, the index -1 gives the filter gtMes=0.
        m_Curvas.DefaultView.RowFilter = "gtMes=" & listMeses.SelectedIndex + 1 & " and CodElemento=" & CType(dgIndic.CurrentRow.DataBoundItem.row, AQTDataSet.IndicAlarmaRow).CodElemento
        TAuxIAVolCoefBindingSource.DataSource = m_Curvas.DefaultView
        If listMeses.SelectedIndex = -1 Then
            Panel1.Enabled = False
        Else
            ' The curve panel is editable only when the selected month is checked.
            If listMeses.GetItemChecked(listMeses.SelectedIndex) = True Then
                Panel1.Enabled = True
            Else
                Panel1.Enabled = False
            End If
        End If
    End Sub

    Private Sub dgIndic_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgIndic.UserDeletedRow
        'Eliminamos todos los elementos del calculo y las curvas relacionadas con el indicador de alarma
        Dim i As Integer
        ' Both views are filtered by the deleted indicator's code while its rows are deleted, and
        ' the previous filters are restored afterwards.
        Dim filtroE As String = m_ElementosCalculo.DefaultView.RowFilter
        ' Both filters are saved so that the detail grids keep showing the view they had before
        ' the cascade.
        Dim filtroC As String = m_Curvas.DefaultView.RowFilter
        m_ElementosCalculo.DefaultView.RowFilter = "CodElemento=" & m_CodBorrado
        m_Curvas.DefaultView.RowFilter = "CodElemento=" & m_CodBorrado
        ' Both loops run from the last index down, because deleted rows leave the filtered views.
        For i = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
            m_ElementosCalculo.DefaultView(i).Row.Delete()
        Next
        For i = m_Curvas.DefaultView.Count - 1 To 0 Step -1
            m_Curvas.DefaultView(i).Row.Delete()
        Next
        ' The original filters are restored after the cascade, so the detail grids show the same
        ' view as before.
        m_ElementosCalculo.DefaultView.RowFilter = filtroE
        m_Curvas.DefaultView.RowFilter = filtroC
        ' The row was captured in UserDeletingRow, because the grid row no longer exists here;
        ' the grid has normally deleted it already.
        If m_IndicBorrado.RowState <> DataRowState.Deleted AndAlso m_IndicBorrado.RowState <> DataRowState.Detached Then m_IndicBorrado.Delete()

    End Sub

    Private Sub dgIndic_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgIndic.UserDeletingRow
        ' The row is saved now because it is gone by the time UserDeletedRow runs.
        m_IndicBorrado = CType(CType(e.Row.DataBoundItem, DataRowView).Row, AQTDataSet.IndicAlarmaRow)
        m_CodBorrado = m_IndicBorrado.CodElemento
        If MsgBox(My.Resources.msgEliminarIndicadorAlarma, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            e.Cancel = False
        Else
            ' Cancelling keeps the row in the grid, and UserDeletedRow is then not raised, so no
            ' detail rows are removed.
            e.Cancel = True
        End If
    End Sub

    Private Sub dgCurva_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles dgCurva.Layout
        ' Hidden on every layout pass of the curve grid, as well as after each rebind in
        ' MostrarDatos, so the indicator code column stays out of view.
        CodElementoC.Visible = False
    End Sub
End Class
