' A Windows Forms dialog that edits one alarm indicator row together with its element rows and its
' per-month curve rows, which live in tables owned by the caller. The caller must set
' ElementosCalculo, Curvas and ListaElementos before Indicador, because the Indicador setter calls
' MostrarDatos, which filters all three tables and fills the grids from them. The radio buttons
' and the month list write their choices straight into the indicator row, and reading Indicador
' copies the rest of the controls back into it. FilaNueva is attached to both tables' TableNewRow
' when they are set and detached when the form closes; ConfirmarRejillas must succeed before the
' dialog returns OK.
Imports AQTLibValidacionDatosDMA

Public Class ReglasOperacionEditar
    Private m_Indicador As AQTDataSet.IndicAlarmaRow
    Private m_ElementosCalculo As AQTDataSet.TAuxIAEmbalsesDataTable
    Private m_Curvas As AQTDataSet.TAuxIAVolCoefDataTable
    Private m_ListaElemento As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' Index of the month selected in listMeses, where -1 means none; FilaNueva turns it into
    ''' gtMes, so -1 and 0 both give month 1.
    ''' </summary>
    Private m_MesCurva As Integer

    Public Property Indicador() As AQTDataSet.IndicAlarmaRow
        Get
            ' Every read of this property writes the controls into the row, so each read changes
            ' the caller's data.
            m_Indicador.gtNombre = Me.txtNombre.Text
            ' An empty box means 12 months. Any other text is assigned as it stands and converted
            ' implicitly, so text that is not a number fails here.
            If txtMesesAportacion.Text = "" Then
                m_Indicador.mesesAportacion = CInt("12")
            Else
                m_Indicador.mesesAportacion = txtMesesAportacion.Text
            End If
            ' When neither action button is checked, the action type falls back to 1.
            If rbTipo1.Checked Then
                m_Indicador.tipoAccion = 1
            ElseIf rbTipo2.Checked Then
                m_Indicador.tipoAccion = 2
            Else
                m_Indicador.tipoAccion = 1
            End If
            If rbCriterio1.Checked Then
                m_Indicador.tipoCurva = 1
            ElseIf rbCriterio2.Checked Then
                m_Indicador.tipoCurva = 2
            ElseIf rbCriterio3.Checked Then
                m_Indicador.tipoCurva = 3
            ElseIf rbCriterio4.Checked Then
                m_Indicador.tipoCurva = 4
            ElseIf rbCriterio5.Checked Then
                m_Indicador.tipoCurva = 5
            Else
                m_Indicador.SettipoCurvaNull()
            End If

            ' The element type codes 12 and 20 are the same values that the CodTipoElem filters
            ' use for the element combo's list.
            If rbElemento1.Checked Then
                m_Indicador.tipoElemento = 12
            ElseIf rbElemento2.Checked Then
                m_Indicador.tipoElemento = 20
            Else
                m_Indicador.SettipoElementoNull()
            End If
            Return m_Indicador
        End Get
        Set(ByVal value As AQTDataSet.IndicAlarmaRow)
            ' MostrarDatos reads the three tables, so they must already be set when this runs.
            m_Indicador = value
            MostrarDatos()
        End Set
    End Property

    Private Sub MostrarDatos()
        With m_Indicador
            Dim V As AQTDataSet.IndicAlarmaRow
            V = m_Indicador

            txtNombre.Text = m_Indicador.gtNombre
            If m_Indicador.IsmesesAportacionNull() Then
                txtMesesAportacion.Text = ""
            Else
                txtMesesAportacion.Text = m_Indicador.mesesAportacion
            End If

            ' Checking a criterion button here also raises rbCriterio1_CheckedChanged, which
            ' writes the same tipoCurva back and resets the month list's visibility and selection.
            If Not V.IstipoCurvaNull Then
                Select Case V.tipoCurva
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
                listMeses.Enabled = True
            Else
                rbCriterio1.Checked = False
                rbCriterio2.Checked = False
                rbCriterio3.Checked = False
                rbCriterio4.Checked = False
                rbCriterio5.Checked = False
                Panel1.Enabled = False
                listMeses.Enabled = False
            End If

            ' An action type other than 1 or 2 leaves both action buttons as they were.
            If Not V.IstipoAccionNull Then
                Select Case V.tipoAccion
                    Case 1
                        rbTipo1.Checked = True
                    Case 2
                        rbTipo2.Checked = True
                End Select
            End If

            ' The element type decides which CodTipoElem rows the element column's combo can
            ' offer; an unknown type disables the grid as a null type does.
            If Not V.IstipoElementoNull Then
                dgElementos.Enabled = True
                Select Case V.tipoElemento
                    Case 12
                        rbElemento1.Checked = True
                        lblMesesAcumulados.Enabled = False
                        txtMesesAportacion.Enabled = False
                        Me.m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=12"
                        GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
                    Case 20
                        rbElemento2.Checked = True
                        lblMesesAcumulados.Enabled = True
                        txtMesesAportacion.Enabled = True
                        Me.m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=20"
                        GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
                    Case Else
                        lblMesesAcumulados.Enabled = False
                        txtMesesAportacion.Enabled = False
                        dgElementos.Enabled = False
                End Select
            Else
                lblMesesAcumulados.Enabled = False
                txtMesesAportacion.Enabled = False
                dgElementos.Enabled = False
            End If

            ' Only this indicator's element rows are shown, matched on CodElemento.
            m_ElementosCalculo.DefaultView.RowFilter = "CodElemento=" & V.CodElemento
            LlenarRejilla(dgElementos, m_ElementosCalculo, m_ElementosCalculo.DefaultView.RowFilter)

            m_Curvas.DefaultView.RowFilter = "CodElemento=" & V.CodElemento
            ' All months are cleared first, so a month stays checked only if a curve row of this
            ' element has it.
            For j As Integer = 0 To Me.listMeses.Items.Count - 1
                Me.listMeses.SetItemChecked(j, False)
            Next
            Me.listMeses.SelectedIndex = -1

            Dim fila As DataRowView

            m_Curvas.DefaultView.RowFilter = "CodElemento=" & V.CodElemento
            ' gtMes is 1-based and the list is 0-based: a row with gtMes=3 checks item 2. A gtMes
            ' outside 1 to the item count would throw here.
            For Each fila In m_Curvas.DefaultView
                Me.listMeses.SetItemChecked(fila.Item("gtMes") - 1, True)
            Next
            ' Checking items raises listMeses_ItemCheck, which changes Panel1, so the panel state
            ' is set again here after the checks. For types 1 and 4 selecting index 0 raises
            ' listMeses_SelectedIndexChanged, which loads month 1's curve rows into dgCurva.
            If Not V.IstipoCurvaNull Then
                Select Case V.tipoCurva
                    Case 1
                        Me.listMeses.SelectedIndex = 0
                        Panel1.Enabled = True
                    Case 2
                        Panel1.Enabled = False
                    Case 3
                        Panel1.Enabled = False
                    Case 4
                        Me.listMeses.SelectedIndex = 0
                        Panel1.Enabled = True
                    Case 5
                        Panel1.Enabled = False
                End Select
            Else
                Panel1.Enabled = False
            End If
            ' The key column stays hidden. New rows get their value from FilaNueva.
            Me.CodElementoC.Visible = False
            ' Under Mono the element grid, edited on entering a cell, makes a blank row of its new
            ' row as soon as the dialog opens, so element rows are added with the + button.
            dgElementos.AllowUserToAddRows = False
        End With
    End Sub

    Public Property ElementosCalculo() As AQTDataSet.TAuxIAEmbalsesDataTable
        Get
            Return Me.m_ElementosCalculo
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAEmbalsesDataTable)
            Me.m_ElementosCalculo = value
            ' The handler is detached in ReglasOperacionEditar_FormClosed.
            AddHandler m_ElementosCalculo.TableNewRow, AddressOf FilaNueva
        End Set
    End Property

    Public Property Curvas() As AQTDataSet.TAuxIAVolCoefDataTable
        Get
            Return Me.m_Curvas
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAVolCoefDataTable)
            Me.m_Curvas = value
            AddHandler m_Curvas.TableNewRow, AddressOf FilaNueva
        End Set
    End Property


    Public Property ListaElementos() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return Me.m_ListaElemento
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            Me.m_ListaElemento = value
            ' The combo list starts with type 12 elements until MostrarDatos or an element button
            ' changes the filter.
            m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=12"
            Me.TAuxEscElemBindingSource.DataSource = m_ListaElemento.DefaultView
        End Set
    End Property

    ''' <summary>
    ''' Shared by the five criterion buttons, whose Tag holds the curve type 1 to 5. Only the button
    ''' that becomes checked acts, so the one being unchecked changes nothing.
    ''' </summary>
    Private Sub rbCriterio1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCriterio1.CheckedChanged, rbCriterio2.CheckedChanged, rbCriterio3.CheckedChanged, rbCriterio4.CheckedChanged, rbCriterio5.CheckedChanged
        If sender.Checked Then
            m_Indicador.tipoCurva = sender.tag
            Select Case sender.tag
                Case 1
                    ' Types 1 and 4 hide the list and fix the month to the first one, so their
                    ' curve is edited as month 1. Types 2, 3 and 5 show the list with no month
                    ' selected, which leaves dgCurva filtered on gtMes=0 and empty until a month
                    ' is picked.
                    Me.listMeses.Visible = False
                    Me.listMeses.SelectedIndex = 0

                    Panel1.Enabled = True

                Case 2
                    Me.listMeses.Visible = True
                    Me.listMeses.SelectedIndex = -1
                    Panel1.Enabled = False
                Case 3
                    Me.listMeses.Visible = True
                    Me.listMeses.SelectedIndex = -1
                    Panel1.Enabled = True

                Case 4
                    Me.listMeses.Visible = False
                    Me.listMeses.SelectedIndex = 0
                    Panel1.Enabled = True

                Case 5
                    Me.listMeses.Visible = True
                    Me.listMeses.SelectedIndex = -1
                    Panel1.Enabled = True

            End Select
            Dim fila As DataRowView

            ' The view keeps whatever filter it last had, so only rows passing that filter check
            ' their month; no month is unchecked here.
            For Each fila In m_Curvas.DefaultView
                Me.listMeses.SetItemChecked(fila.Item("gtMes") - 1, True)
            Next
        End If
    End Sub

    Private Sub rbTipo1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTipo1.CheckedChanged, rbTipo2.CheckedChanged
        If sender.Checked Then
            ' The Tag of the checked button (1 or 2) becomes the action type.
            m_Indicador.tipoAccion = sender.tag
        End If
    End Sub

    Private Sub dgElementos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgElementos.DataError
        ' When ValorComboRejilla returns True the grid error passes without a message.
        If ValorComboRejilla(dgElementos) Then Exit Sub
        MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' The element combo opens on the cell's element (none in a new row).
    ''' </summary>
    Private Sub dgElementos_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgElementos.EditingControlShowing
        ComboEnSuCelda(dgElementos, e.Control)
    End Sub

    ''' <summary>
    ''' The + buttons start a row in the grid (the curve grid's new row); the delete buttons remove the
    ''' rows of the grid's selected cells.
    ''' </summary>
    Private Sub BindingNavigatorItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorAddNewItem1.Click, BindingNavigatorDeleteItem.Click, BindingNavigatorDeleteItem1.Click
        ' Items on BindingNavigator1 act on the element grid; the items of the other navigator act
        ' on the curve grid.
        Dim Rejilla As DataGridView = If(CType(sender, ToolStripItem).Owner Is BindingNavigator1, dgElementos, dgCurva)
        Rejilla.Focus()
        If sender Is BindingNavigatorAddNewItem OrElse sender Is BindingNavigatorAddNewItem1 Then
            ' A grid that allows user rows already has a new row to move into. Otherwise Rows.Add
            ' appends a row and returns its index, which is the path dgElementos takes because
            ' MostrarDatos turns its new row off.
            Rejilla.CurrentCell = Rejilla.Rows(If(Rejilla.AllowUserToAddRows, Rejilla.NewRowIndex, Rejilla.Rows.Add())).Cells(0)
            Rejilla.BeginEdit(True)
        Else
            ' Cancelling first keeps a half-typed cell from being committed into a row that is
            ' about to go.
            Rejilla.CancelEdit()
            ' The rows are gathered into a list before any removal, because removing rows changes
            ' SelectedCells. Several selected cells in one row remove it once, and the new row is
            ' skipped because it cannot be removed.
            For Each Fila As DataGridViewRow In Rejilla.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.OwningRow).Distinct.Where(Function(f) Not f.IsNewRow).ToList
                Rejilla.Rows.Remove(Fila)
            Next
        End If
    End Sub

    Private Sub dgElementos_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgElementos.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            ' A new element row takes the indicator's element and scenario keys.
            e.Row.Cells("CodElementoE").Value = m_Indicador.CodElemento
            e.Row.Cells("codEscenarioE").Value = m_Indicador.CodEscenario
        End If
    End Sub

    Private Sub dgCurva_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgCurva.DataError
        MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Information)
    End Sub

    Private Sub dgCurva_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgCurva.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            Dim max As Integer
            e.Row.Cells("CodElementoC").Value = m_Indicador.CodElemento
            e.Row.Cells("codEscenarioC").Value = m_Indicador.CodEscenario
            ' The row takes the selected month (index 2 gives month 3), or month 1 when none is
            ' selected.
            If Me.listMeses.SelectedIndex >= 0 Then
                e.Row.Cells("gtMes").Value = listMeses.SelectedIndex + 1
            Else
                e.Row.Cells("gtMes").Value = 1
            End If
            ' A count of 1 means the grid holds only the new row, so the first order is 1.
            ' Otherwise the order is the highest one shown plus one: orders 1, 2 and 5 give 6.
            If dgCurva.Rows.Count - 1 = 0 Then
                e.Row.Cells("orden").Value = 1
            Else
                max = 0
                For Each Fila As DataGridViewRow In dgCurva.Rows
                    If max < Fila.Cells("Orden").Value Then
                        max = Fila.Cells("Orden").Value
                    End If

                Next
                e.Row.Cells("orden").Value = max + 1
            End If
        End If
    End Sub


    Private Sub rbElemento1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbElemento1.CheckedChanged
        ' Type 12 has no accumulated months, so that box is disabled, and the element combo then
        ' lists only type 12 elements.
        If sender.Checked Then
            m_Indicador.tipoElemento = 12
            Me.lblMesesAcumulados.Enabled = False
            Me.txtMesesAportacion.Enabled = False
            Me.m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=12"
            GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
        Else
            ' The question is asked only while the indicator still holds type 12, after the grid
            ' has been read back, and only if element rows exist.
            If m_Indicador.tipoElemento = 12 AndAlso ConfirmarRejillas(dgElementos) AndAlso m_ElementosCalculo.DefaultView.Count > 0 Then
                If MsgBox(My.Resources.msgIndicadorBorrarElementos, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Try
                        ' Rows are deleted from the end, because each deleted row leaves the view
                        ' and shifts the indexes after it.
                        For i As Integer = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
                            m_ElementosCalculo.DefaultView.Item(i).Row.Delete()
                        Next
                        LlenarRejilla(dgElementos, m_ElementosCalculo, m_ElementosCalculo.DefaultView.RowFilter)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Else
                    ' Answering No puts the check back on type 12, so the switch is undone and the
                    ' element rows stay.
                    rbElemento1.Checked = True
                End If
            End If

        End If

    End Sub

    Private Sub rbElemento2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbElemento2.CheckedChanged
        If sender.Checked Then
            ' Type 20 uses the accumulated months box, and the element combo then lists only type
            ' 20 elements.
            m_Indicador.tipoElemento = 20
            Me.lblMesesAcumulados.Enabled = True
            Me.txtMesesAportacion.Enabled = True
            Me.m_ListaElemento.DefaultView.RowFilter = "CodTipoElem=20"
            GtCodEmbalse.DataSource = m_ListaElemento.DefaultView
        Else
            ' Same as for type 12: the rows are deleted only after a Yes, and a No re-checks type
            ' 20.
            If m_Indicador.tipoElemento = 20 AndAlso ConfirmarRejillas(dgElementos) AndAlso m_ElementosCalculo.DefaultView.Count > 0 Then
                If MsgBox(My.Resources.msgIndicadorBorrarElementos, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Try
                        For i As Integer = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
                            m_ElementosCalculo.DefaultView.Item(i).Row.Delete()
                        Next
                        LlenarRejilla(dgElementos, m_ElementosCalculo, m_ElementosCalculo.DefaultView.RowFilter)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Else
                    rbElemento2.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rows read back from the grids get this indicator's keys; a curve row also gets the month
    ''' the grid shows (1 when none is) and the highest order of that month plus one.
    ''' </summary>
    Private Sub FilaNueva(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
        e.Row("CodElemento") = m_Indicador.CodElemento
        e.Row("CodEscenario") = m_Indicador.CodEscenario
        If sender Is m_Curvas Then
            ' Math.Max maps the -1 of "no month selected" to month 1, matching
            ' dgCurva_DefaultValuesNeeded.
            e.Row("gtMes") = Math.Max(m_MesCurva, 0) + 1
            ' The order is taken over the rows the view shows, so it counts within the current
            ' month and element; orders 1 and 2 give 3, and an empty view gives 1.
            e.Row("orden") = m_Curvas.DefaultView.Cast(Of DataRowView).Select(Function(f) CInt(f("orden"))).DefaultIfEmpty(0).Max + 1
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' If either grid cannot be read back, the dialog stays open.
        If ConfirmarRejillas(dgElementos, dgCurva) Then DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ReglasOperacionEditar_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Detaching keeps the caller's tables from calling this closed form when they create rows
        ' later.
        RemoveHandler m_ElementosCalculo.TableNewRow, AddressOf FilaNueva
        RemoveHandler m_Curvas.TableNewRow, AddressOf FilaNueva
    End Sub

    Private Sub listMeses_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles listMeses.ItemCheck

        ' NewValue is the state the item is about to take, and the panel follows the item that
        ' changed, which may not be the selected month.
        If e.NewValue = CheckState.Checked Then
            Panel1.Enabled = True
        Else
            Panel1.Enabled = False
        End If
    End Sub

    Private Sub listMeses_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listMeses.SelectedIndexChanged

        ' Index 0 gives gtMes=1. An index of -1 gives gtMes=0, which matches no row.
        ' The month shown so far is read back before the grid shows the new one.
        ConfirmarRejillas(dgCurva)
        ' ConfirmarRejillas runs before m_MesCurva changes, so any row FilaNueva fills while the
        ' grid is read back gets the month that was shown.
        m_MesCurva = listMeses.SelectedIndex
        m_Curvas.DefaultView.RowFilter = "gtMes=" & listMeses.SelectedIndex + 1 & " and CodElemento=" & m_Indicador.CodElemento
        LlenarRejilla(dgCurva, m_Curvas, m_Curvas.DefaultView.RowFilter)
        ' Curves can be edited only while the selected month is checked.
        If listMeses.SelectedIndex = -1 Then

            Panel1.Enabled = False
        ElseIf listMeses.GetItemChecked(Me.listMeses.SelectedIndex) Then
            Panel1.Enabled = True
        Else
            Panel1.Enabled = False
        End If

    End Sub
End Class
