' Edits one demand row through a form. The Elemento setter turns zero pointers into -1 and binds
' the row, while write-only properties bind the aquifer, elementary-action and control-parameter
' tables to their binding sources. Aquifer combo handlers filter the action and parameter lists to
' the chosen aquifer plus the -1 entries, and reset the row's pointers when the user changes the
' selection. EsOptiGes picks which pair of combos and which monthly grid are used, so it must be
' set before DemandaTotalMensual. Aceptar closes with OK only after ConfirmarRejillas accepts both
' risk grids.
Imports AQTLibValidacionDatosDMA.ValidacionDatosDMA
Imports AquaToolDMA.AQTDataSetTableAdapters

Public Class Demanda


    ''' <summary>
    ''' The demand row being edited. It must be assigned before the SimRisk properties and before
    ''' any risk-grid new-row event, because those read CodElemento and CodEscenario from it.
    ''' </summary>
    Private m_Elemento As AQTDataSet.DemandaConsRow
    ''' <summary>
    ''' Backing store for DemandaTotalMensual, holding the table after OrdenarMesesDataset has
    ''' reordered it by month.
    ''' </summary>
    Private m_CaudalMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Acuiferos As AQTDataSet.TAuxEscElemDataTable
    Private m_AcuiferosRe As AQTDataSet.TAuxEscElemDataTable
    Private m_AccElemRe As AQTDataSet.TAuxAccElemDataTable
    Private m_AccElemBo As AQTDataSet.TAuxAccElemDataTable
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    ''' <summary>
    ''' Defaults to False, so the normal-mode grid and combos are used until EsOptiGes is set.
    ''' </summary>
    Private mEsOptiGes As Boolean = False

    Public Property Elemento() As AQTDataSet.DemandaConsRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal Value As AQTDataSet.DemandaConsRow)
            m_Elemento = Value


            ' A zero pointer is rewritten as -1, the same value the aquifer handlers assign on a
            ' user change, so new and reset rows look alike to the bound combos. The writes go
            ' into the row itself.
            If m_Elemento.pAccElemBombeo = 0 Then
                m_Elemento.pAccElemBombeo = -1
            End If
            If m_Elemento.pParContBombeo = 0 Then
                m_Elemento.pParContBombeo = -1
            End If
            If m_Elemento.pAccElemRecarga = 0 Then
                m_Elemento.pAccElemRecarga = -1
            End If

            ' Binding happens after the pointers are normalised, so the controls first display -1
            ' rather than 0.
            DemandaConsBindingSource.DataSource = m_Elemento
        End Set
    End Property

    Public Property DemandaTotalMensual() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMinimo
        End Get
        Set(ByVal Value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The getter returns what OrdenarMesesDataset produced, which is not necessarily the
            ' table passed in. The grid chosen depends on EsOptiGes at the moment of assignment.
            m_CaudalMinimo = OrdenarMesesDataset(Value)
            If Not EsOptiGes Then
                ' Column generation is turned off so that only the grid's predefined columns show.
                dwDemandaTotal.AutoGenerateColumns = False
                dwDemandaTotal.DataSource = m_CaudalMinimo
            Else
                dwOptDemandaTotal.AutoGenerateColumns = False
                dwOptDemandaTotal.DataSource = m_CaudalMinimo
            End If
        End Set
    End Property

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Reading the property copies the text box name back into the row, so every get
            ' commits the edited name. The getter fails if the setter has not run first.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal Value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = Value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public WriteOnly Property AcuiferosBom() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxEscElemDataTable)
            m_Acuiferos = Value
            AcuBombeoBindingSource.DataSource = m_Acuiferos
        End Set
    End Property

    Public WriteOnly Property AcuiferosRe() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxEscElemDataTable)
            m_AcuiferosRe = Value
            AcuRecargaBindingSource.DataSource = m_AcuiferosRe
        End Set
    End Property
    Public WriteOnly Property AccionesElementalesRe() As AQTDataSet.TAuxAccElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxAccElemDataTable)
            m_AccElemRe = Value
            AccElemRecargaBindingSource.DataSource = m_AccElemRe
        End Set
    End Property
    Public WriteOnly Property AccionesElementalesBo() As AQTDataSet.TAuxAccElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxAccElemDataTable)
            m_AccElemBo = Value
            AccElemBombeoBindingSource.DataSource = m_AccElemBo
        End Set
    End Property
    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal Value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = Value
            ParContBindingSource.DataSource = m_ParamControl
        End Set
    End Property

    Public Property EsOptiGes() As Boolean
        Get
            Return mEsOptiGes
        End Get
        Set(ByVal Value As Boolean)
            mEsOptiGes = Value
            ' Clears the bindings of the pair of combos the current mode does not use, so only one
            ' pair stays bound. Setting the flag back does not restore the cleared bindings.
            If mEsOptiGes Then
                cmbAcuiferosBom.DataBindings.Clear()
                cmbAcuiferoRe.DataBindings.Clear()
            Else
                cmbAcuiferosBomOP.DataBindings.Clear()
                cmbAcuiferoReOP.DataBindings.Clear()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Handles only dwDemandaTotal, not dwOptDemandaTotal.
    ''' </summary>
    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwDemandaTotal.CellEnter
        'si es de solo lectura...
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}") 'mandamos un tabulador y saltamos a la siguiente columna
        End If
    End Sub

    Private Sub cmbAcuiferosBom_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferosBom.SelectedValueChanged
        Try
            ' With no aquifer selected, both lists are filtered down to the rows with CodAcu -1.
            If cmbAcuiferosBom.SelectedValue Is Nothing Then
                AccElemBombeoBindingSource.Filter = "CodAcu=-1"
                ParContBindingSource.Filter = "CodAcu=-1"
                Exit Sub
            End If

            ' For example, selecting aquifer 7 gives the filter "CodAcu=-1 or CodAcu=7", so the -1
            ' rows stay visible next to that aquifer's rows.
            AccElemBombeoBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferosBom.SelectedValue

            ParContBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferosBom.SelectedValue

            ' The pointers are reset only when the user changes the combo. Selection changes made
            ' by binding while the control is unfocused keep the stored pointers.
            If cmbAcuiferosBom.Focused Then
                m_Elemento.pAccElemBombeo = -1
                m_Elemento.pParContBombeo = -1
            End If

        Catch ex As Exception
            'Si se ha borrado el elemento del data
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as the normal-mode pumping combo. Both handlers write to the same two binding
    ''' sources, so whichever fires last sets the filter.
    ''' </summary>
    Private Sub cmbAcuiferosBomOP_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferosBomOP.SelectedValueChanged
        Try
            If cmbAcuiferosBomOP.SelectedValue Is Nothing Then
                AccElemBombeoBindingSource.Filter = "CodAcu=-1"
                ParContBindingSource.Filter = "CodAcu=-1"
                Exit Sub
            End If

            AccElemBombeoBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferosBomOP.SelectedValue
            ParContBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferosBomOP.SelectedValue

            If cmbAcuiferosBomOP.Focused Then
                m_Elemento.pAccElemBombeo = -1
                m_Elemento.pParContBombeo = -1
            End If
        Catch ex As Exception
            'Si se ha borrado el elemento del data
        End Try
    End Sub

    Private Sub cmbAcuiferoRe_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferoRe.SelectedValueChanged
        Try
            ' Recharge filters only the elementary-action list; there is no control-parameter list
            ' for recharge.
            If cmbAcuiferoRe.SelectedValue Is Nothing Then
                AccElemRecargaBindingSource.Filter = "CodAcu=-1"
                Exit Sub
            End If

            AccElemRecargaBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferoRe.SelectedValue
            If cmbAcuiferoRe.Focused Then
                ' Only the recharge action pointer is reset here, again only on a user-driven
                ' change.
                m_Elemento.pAccElemRecarga = -1
            End If
        Catch ex As Exception
            'Si se ha borrado el elemento del data
        End Try
    End Sub

    Private Sub cmbAcuiferoReOP_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferoReOP.SelectedValueChanged
        Try
            If cmbAcuiferoReOP.SelectedValue Is Nothing Then
                AccElemRecargaBindingSource.Filter = "CodAcu=-1"
                Exit Sub
            End If

            ' Mirrors cmbAcuiferoRe for the optimisation-mode combo and shares its binding source.
            AccElemRecargaBindingSource.Filter = "CodAcu=-1 or CodAcu=" & cmbAcuiferoReOP.SelectedValue
            If cmbAcuiferoReOP.Focused Then
                m_Elemento.pAccElemRecarga = -1
            End If

        Catch ex As Exception
            'Si se ha borrado el elemento del data
        End Try
    End Sub

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwDemandaTotal.DataError
        ' Bitwise test of the context flags: any error whose context includes Commit shows the
        ' message. Errors in other contexts get no message from this handler.
        If e.Context And DataGridViewDataErrorContexts.Commit Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' If ConfirmarRejillas returns False, the form stays open and DialogResult is not set.
        If Not ConfirmarRejillas(dwRiesgoDemanda, dwCalcProb) Then Exit Sub
        'aceptamos y cerramos
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private mRiesgoDemanda As AQTDataSet.RK_EstadisticasDataTable
    'cargamos riesgo demanda
    Public Property SimRiskRiesgoDemanda() As AQTDataSet.RK_EstadisticasDataTable
        Get
            Return mRiesgoDemanda
        End Get
        Set(ByVal value As AQTDataSet.RK_EstadisticasDataTable)
            mRiesgoDemanda = value
            ' The statistics table is keyed to the current element and tagged with its data type
            ' before the grid is filled, which requires Elemento to be set earlier.
            ClaveEstadisticasRiesgo(mRiesgoDemanda, m_Elemento, tTipoDato.SimRisk_RiesgoDemanda)
            LlenarRejilla(dwRiesgoDemanda, mRiesgoDemanda)
        End Set
    End Property

    Private mCalcProb As AQTDataSet.RK_EstadisticasDataTable
    Public Property SimRiskCalcProb() As AQTDataSet.RK_EstadisticasDataTable
        Get
            Return mCalcProb
        End Get
        Set(ByVal value As AQTDataSet.RK_EstadisticasDataTable)
            mCalcProb = value
            ClaveEstadisticasRiesgo(mCalcProb, m_Elemento, tTipoDato.SimRisk_CalcProb)
            LlenarRejilla(dwCalcProb, mCalcProb)
        End Set
    End Property

    Private Sub dwRiesgoDemanda_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwRiesgoDemanda.DefaultValuesNeeded
        ' Rows the user adds get the same element, scenario and type keys as the loaded rows, so
        ' they belong with this demand.
        If e.Row.IsNewRow Then
            e.Row.Cells("codElemento").Value = m_Elemento.CodElemento
            e.Row.Cells("codEscenario").Value = m_Elemento.CodEscenario
            e.Row.Cells("TipoDato").Value = tTipoDato.SimRisk_RiesgoDemanda
        End If
    End Sub

    Private Sub dwCalcProb_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCalcProb.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            ' Same defaults as the demand-risk grid, but this grid's columns have their own names
            ' and its type tag is SimRisk_CalcProb.
            e.Row.Cells("colProbCodElemento").Value = m_Elemento.CodElemento
            e.Row.Cells("colProbcodEscenario").Value = m_Elemento.CodEscenario
            e.Row.Cells("colProbTipoDato").Value = tTipoDato.SimRisk_CalcProb
        End If
    End Sub

    ''' <summary>
    ''' The assigned value is ignored.
    ''' </summary>
    Public WriteOnly Property ListRetornos() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
        End Set
    End Property

    Private Sub txtOP_N1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N1.TextChanged
        ' The level 1 threshold becomes the opening of the level 2 label; typing 30 shows "2º
        ' Nivel - 30% y". The next two handlers chain levels 2 to 3 and 3 to 4 the same way.
        lblNivel2.Text = String.Format("2º Nivel - {0}% y", sender.text)
    End Sub

    Private Sub txtOP_N2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N2.TextChanged
        lblNivel3.Text = String.Format("3º Nivel - {0}% y", sender.text)
    End Sub

    Private Sub txtOP_N3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N3.TextChanged
        lblNivel4.Text = String.Format("4º Nivel - {0}% y", sender.text)
    End Sub

    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click
        'todas las acciones a realizar.... salimos con nuestro indicador
        Dim idIndicador As Integer = Main.MostrarIndicadores(True)

        'agregamos los elementos y seleccionamos el que ha llegado.....
        cmbIndicadores.DataSource = Main.AqtData.DameListaIndicadoresDemanda
        ' The list is reloaded before selecting, so an indicator just created in the indicator
        ' screen can be found by its id.
        cmbIndicadores.SelectedValue = idIndicador
        ' The row's alarm indicator is taken from the combo's resulting selection, not from the
        ' returned id directly.
        Me.m_Elemento.gtIndAlarma = cmbIndicadores.SelectedValue
    End Sub
    Public WriteOnly Property ListaIndicadores() As AQTDataSet.IndicAlarmaDataTable
        Set(Value As AQTDataSet.IndicAlarmaDataTable)
            ' Replaces the combo's data source, dropping any list set earlier by btnNuevo.
            cmbIndicadores.DataSource = Value
        End Set
    End Property
End Class
