''' <summary>
''' Edits one aquifer row in a dialog. Setting Elemento binds the text boxes and the combo box to
''' that row. It also filters the parameter-control table down to the shared rows plus this
''' aquifer's own rows. Because that filter reads m_ParamControl, ParamControl must be set before
''' Elemento. Two grids edit the initial-condition and toxic-concentration tables that the caller
''' passes in. The scenario row's name comes back only through the Escenario getter, and Accept
''' closes the dialog with OK.
''' </summary>
Public Class Acuifero1

    Private m_Elemento As AQTDataSet.AcuiferosRow

    Public Property Elemento() As AQTDataSet.AcuiferosRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.AcuiferosRow)
            'enlazamos los datos
            m_Elemento = value
            ' Each binding is cleared before it is re-added, so Elemento can be assigned more than
            ' once without binding the same control property twice.
            txtaVInicial.DataBindings.Clear()
            txtaVInicial.DataBindings.Add("text", m_Elemento, "aVInicial")
            txtpAlfa.DataBindings.Clear()
            txtpAlfa.DataBindings.Add("text", m_Elemento, "pAlfa")
            txtgtValUmbPC.DataBindings.Clear()
            txtgtValUmbPC.DataBindings.Add("text", m_Elemento, "gtValUmbPC")
            ' Keeps the shared rows (CodAcu -1) plus this aquifer's rows, e.g. CodElemento 7 gives
            ' "CodAcu=-1 or CodAcu=7".
            m_ParamControl.DefaultView.RowFilter = "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento
            cmbParamControl.DataBindings.Clear()
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DisplayMember = "Nombre"
            ' The chosen item's CodParCont is written back to the row's gtContBombeos.
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "gtContBombeos")

            ' The data source is attached after ValueMember and DisplayMember are already set.
            cmbParamControl.DataSource = m_ParamControl.DefaultView

        End Set
    End Property

    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = value
        End Set
    End Property

    Private m_Escenario As AQTDataSet.TAuxEscElemRow

    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Each read copies the edited name from the text box into the scenario row before
            ' returning it.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' A selected value of zero or less disables the threshold box, so the threshold is only
        ' editable for a positive control code.
        If DirectCast(sender, ComboBox).SelectedValue <= 0 Then
            txtgtValUmbPC.Enabled = False
        Else
            txtgtValUmbPC.Enabled = True
        End If
    End Sub

    Public Property MCCondIniciales() As AQTDataSet.MC_CondInicialDataTable
        Get
            Return dwCondIniciales.DataSource
        End Get
        Set(ByVal value As AQTDataSet.MC_CondInicialDataTable)
            ' Only the columns defined on the grid are shown; none are generated from the table's
            ' schema.
            dwCondIniciales.AutoGenerateColumns = False
            dwCondIniciales.DataSource = value
        End Set
    End Property

    Private Sub dwCaudalMinimo_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwCondIniciales.DataError
        ' A message appears only when the error occurs on commit; handling the event suppresses
        ' the grid's default error dialog in every case.
        If (e.Context And DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub dwCondIniciales_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCondIniciales.DefaultValuesNeeded
        ' New rows start with cargaHipo 0 and the current aquifer's origin and scenario codes, so
        ' Elemento must already be set.
        If e.Row.IsNewRow Then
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

    Private _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable
    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            dwToxicos.AutoGenerateColumns = False
            ' The grid receives the table through its binding source rather than directly.
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwToxicos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwToxicos.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
