''' <summary>
''' Dialog for editing one aquifer element and its monthly, initial-condition and
''' toxic-concentration tables, filled through its properties. The caller must set ParamControl
''' before Elemento, because the Elemento setter filters and binds the control-parameter combo from
''' that table. Recarga and AlfaEvaporacion pass through general.OrdenarMesesDataset before being
''' bound to their grids. Accept closes with OK, and reading Escenario afterwards copies the edited
''' name into the scenario row.
''' </summary>
Public Class Acuifero11
    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' A selected code of zero or below disables the threshold box. Any other code enables it.
        If (CType(sender, ComboBox).SelectedValue <= 0) Then
            'Sin control
            GtValUmbPCTextBox.Enabled = False

        Else
            'con control
            GtValUmbPCTextBox.Enabled = True
        End If
    End Sub


    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' The row's name is only updated when this getter runs, so callers must read Escenario
            ' to keep a rename.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            ' The value must not be Nothing, since its name is read at once.
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Private m_Elemento As AQTDataSet.AcuiferosRow
    Public Property Elemento() As AQTdataset.AcuiferosRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTdataset.AcuiferosRow)
            m_Elemento = value
            ' For CodElemento 7 the filter is "CodAcu=-1 or CodAcu=7", which lists rows marked -1
            ' alongside this aquifer's own rows. This throws if ParamControl was not set first.
            m_ParamControl.DefaultView.RowFilter = "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento
            ' Clearing first keeps a second assignment of Elemento from adding a duplicate
            ' SelectedValue binding, which the Add call would reject.
            cmbParamControl.DataBindings.Clear()
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DisplayMember = "Nombre"
            ' The chosen parameter code is written back to the row's gtContBombeos field.
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "gtContBombeos")
            cmbParamControl.DataSource = m_ParamControl.DefaultView
            AcuiferosBindingSource.DataSource = m_Elemento

        End Set
    End Property

    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = value
        End Set
    End Property

    Private m_Recarga As AQTDataSet.TAuxMensualMedioDataTable
    Public Property Recarga() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_Recarga
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The getter returns what OrdenarMesesDataset produced, not necessarily the table
            ' passed in.
            m_Recarga = general.OrdenarMesesDataset(value)
            dwRecarga.AutoGenerateColumns = False
            dwRecarga.DataSource = m_Recarga
        End Set
    End Property

    Private m_AlfaEvaporacion As AQTDataSet.TAuxMensualMedioDataTable
    Public Property AlfaEvaporacion() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_AlfaEvaporacion
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            m_AlfaEvaporacion = general.OrdenarMesesDataset(value)
            dwAlfa.AutoGenerateColumns = False
            dwAlfa.DataSource = m_AlfaEvaporacion
        End Set
    End Property

    Public Property MCCondIniciales() As AQTDataSet.MC_CondInicialDataTable
        Get
            ' This getter reads the grid's source back, so it yields Nothing if the setter never
            ' ran.
            Return CType(dwCondIniciales.DataSource, AQTDataSet.MC_CondInicialDataTable)
        End Get
        Set(ByVal value As AQTDataSet.MC_CondInicialDataTable)
            dwCondIniciales.AutoGenerateColumns = False
            dwCondIniciales.DataSource = value
        End Set
    End Property

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwRecarga.DataError, dwCondIniciales.DataError
        ' Only errors raised while committing a cell value show a message. Errors in other
        ' contexts are silently ignored.
        If ((e.Context And DataGridViewDataErrorContexts.Commit) = DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Fields for new rows are filled from m_Elemento, so Elemento must be set before the user adds
    ''' a row.
    ''' </summary>
    Private Sub dwCondIniciales_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCondIniciales.DefaultValuesNeeded
        If (e.Row.IsNewRow) Then
            ' For a new row, the initial head defaults to 0, and the origin and scenario codes are
            ' taken from the current element.
            e.Row.Cells("cargaHipo").Value = 0
            e.Row.Cells("codOrigen").Value = m_Elemento.CodElemento
            e.Row.Cells("codEscenario").Value = m_Elemento.CodEscenario
        End If
    End Sub

    Private m_Contaminantes As AQTDataSet.MCDatosGeneralesContaminantesDataTable
    Public WriteOnly Property Contaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Set(ByVal value As AQTDataSet.MCDatosGeneralesContaminantesDataTable)
            m_Contaminantes = value

        End Set
    End Property

    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwRecarga.CellEnter
        ' When the grid has focus, sending Tab moves past read-only cells in the recharge grid.
        ' The check uses late binding on sender.
        If (sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable
    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            dwToxicos.AutoGenerateColumns = False
            ' The grid is fed through the binding source, not by setting its DataSource directly.
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwToxicos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwToxicos.DataError
        If ((e.Context And DataGridViewDataErrorContexts.Commit) = DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Setting DialogResult before Close makes ShowDialog return OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
