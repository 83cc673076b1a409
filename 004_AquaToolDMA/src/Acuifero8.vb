''' <summary>
''' Dialog for rectangular analytical aquifers, with one river or with two rivers; Tipo only changes
''' the title. The caller sets EstadoInicial, AcuifAEPozos, AccionesElementales and ParamControl
''' before Elemento, because the Elemento setter writes default keys into the first three tables
''' without checking for Nothing and builds the control parameter combo from m_ParamControl. The
''' aquifer's numeric parameters are bound from text boxes straight to columns of the element row.
''' Accept validates, confirms the grids and closes with OK, and the caller reads back the tables
''' and Escenario.
''' </summary>
Public Class Acuifero8
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.AcuiferosRow
    Private m_EstadoInicial As AQTDataSet.AcuifEstadoInicialDataTable
    Private m_AEPozos As AQTDataSet.AcuifAEPozosDataTable
    Private m_Acciones As AQTDataSet.TAuxAccElemDataTable
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Private m_CondIniciales As AQTDataSet.MC_CondInicialDataTable
    Private _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable

    Public WriteOnly Property Tipo() As Data.TipoElemento
        Set(ByVal value As Data.TipoElemento)
            ' Any other type leaves the title as it is.
            Select Case value
                Case Data.TipoElemento.teAcuiferoRectangularHomogeneo1Rio
                    Me.Text = "Acuífero rectangular homogéneo con un río"
                Case Data.TipoElemento.teAcuiferoRectangular2Rios
                    Me.Text = "Acuífero rectangular con dos ríos"
            End Select
        End Set
    End Property

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Reading the property copies the edited name into the row.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public Property EstadoInicial() As AQTDataSet.AcuifEstadoInicialDataTable
        Get
            Return m_EstadoInicial
        End Get
        Set(ByVal value As AQTDataSet.AcuifEstadoInicialDataTable)
            m_EstadoInicial = value
            EstadoInicialBindingSource.DataSource = m_EstadoInicial
        End Set
    End Property

    Public Property AcuifAEPozos() As AQTDataSet.AcuifAEPozosDataTable
        Get
            Return m_AEPozos
        End Get
        Set(ByVal value As AQTDataSet.AcuifAEPozosDataTable)
            m_AEPozos = value
            LlenarRejilla(dwPozos, m_AEPozos)
        End Set
    End Property

    Public Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable
        Get
            Return m_Acciones
        End Get
        Set(ByVal value As AQTDataSet.TAuxAccElemDataTable)
            m_Acciones = value
            LlenarRejilla(dwAcciones, m_Acciones)
        End Set
    End Property

    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = value
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.AcuiferosRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.AcuiferosRow)
            m_Elemento = value
            'las filas nuevas de las tablas son de este acuífero
            For Each tabla As DataTable In New DataTable() {m_EstadoInicial, m_AEPozos, m_Acciones}
                tabla.Columns("CodEscenario").DefaultValue = m_Elemento.CodEscenario
                AddHandler tabla.TableNewRow, AddressOf ClaveFilaNueva
            Next
            ' Initial state rows are keyed by CodElemento, while wells and actions are keyed by
            ' CodAcu.
            m_EstadoInicial.Columns("CodElemento").DefaultValue = m_Elemento.CodElemento
            m_AEPozos.Columns("CodAcu").DefaultValue = m_Elemento.CodElemento
            m_Acciones.Columns("CodAcu").DefaultValue = m_Elemento.CodElemento
            For Each t As TextBox In New TextBox() {txtTx_rect, txtTy_rect, txtcS_rect, txtLx_rect, txtLy_rect, txtAlfaRio, txtgtValUmbPC}
                t.DataBindings.Clear()
                ' The column name is the control name without its first three characters, so
                ' txtTx_rect binds to Tx_rect. A renamed box must still end in a column name of
                ' the row.
                t.DataBindings.Add("text", m_Elemento, t.Name.Substring(3))
            Next
            cmbParamControl.DataBindings.Clear()
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DisplayMember = "Nombre"
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "gtContBombeos")
            ' The combo lists the shared CodAcu -1 rows together with this aquifer's own rows.
            cmbParamControl.DataSource = New DataView(m_ParamControl, "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento, "", DataViewRowState.CurrentRows)
        End Set
    End Property

    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' The threshold box is enabled only for a selected control parameter whose code is above
        ' zero.
        txtgtValUmbPC.Enabled = (cmbParamControl.SelectedValue IsNot Nothing AndAlso cmbParamControl.SelectedValue > 0)
    End Sub

    Public Property MCCondIniciales() As AQTDataSet.MC_CondInicialDataTable
        Get
            Return m_CondIniciales
        End Get
        Set(ByVal value As AQTDataSet.MC_CondInicialDataTable)
            m_CondIniciales = value
            CondInicialesBindingSource.DataSource = m_CondIniciales
        End Set
    End Property

    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwEstadoInicial.DataError, dwAcciones.DataError, dwPozos.DataError, dwCondIniciales.DataError, dwToxicos.DataError
        ' Only errors raised on commit produce a message; other grid data errors are silently
        ' handled.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Validate()
        ' Validate has already pushed pending edits; if any grid fails confirmation the dialog
        ' stays open.
        If Not ConfirmarRejillas(dwEstadoInicial, dwAcciones, dwPozos, dwCondIniciales, dwToxicos) Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
