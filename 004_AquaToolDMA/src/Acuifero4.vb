' Dialog form for editing one aquifer element of a scenario, which can be either a reservoir type
' or a spring type. The caller hands it data rows and tables through properties. Text boxes and
' the control-parameter combo bind directly to the aquifer row, and grids show monthly recharge,
' initial conditions and toxic concentrations. ParamControl must be set before Elemento, because
' the Elemento setter filters that table's view. Escenario must be set before it is read. Accept
' only sets an OK result and closes, leaving edits in the bound rows and tables.
Imports System.ComponentModel
Imports AquaToolDMA.AQTDataSet
Public Class Acuifero4
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Elemento As AQTDataSet.AcuiferosRow
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Private m_Recarga As AQTDataSet.TAuxMensualMedioDataTable
    Private m_tipo As Data.TipoElemento
    Private m_Contaminantes As MCDatosGeneralesContaminantesDataTable
    Private _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable

    Private Sub Acuifero1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnAceptar.Enabled = True
    End Sub
    Private Sub cmbParamControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParamControl.SelectedIndexChanged
        ' With no positive control-parameter code selected, the threshold value box is disabled,
        ' so a threshold only goes with a real parameter.
        If CType(sender, ComboBox).SelectedValue <= 0 Then
            txtgtValUmbPC.Enabled = False
        Else
            txtgtValUmbPC.Enabled = True
        End If
    End Sub
    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Reading the property copies the edited name into the row's NomElem before returning
            ' it, so the name is committed on read; m_Escenario must already be set or this fails.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public Property Elemento() As AQTDataSet.AcuiferosRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.AcuiferosRow)
            m_Elemento = value
            ' Each binding is cleared before being added again, so setting Elemento a second time
            ' replaces bindings instead of adding a second one on the same property.
            txtaVInicial.DataBindings.Clear()
            txtaVInicial.DataBindings.Add("text", m_Elemento, "aVInicial")
            txtpAlfa.DataBindings.Clear()
            txtpAlfa.DataBindings.Add("text", m_Elemento, "pAlfa")
            txtgtValUmbPC.DataBindings.Clear()
            txtgtValUmbPC.DataBindings.Add("text", m_Elemento, "gtValUmbPC")
            ' The filter keeps rows with CodAcu -1 plus this aquifer's rows; for CodElemento 7 it
            ' reads "CodAcu=-1 or CodAcu=7". m_ParamControl must be set beforehand.
            m_ParamControl.DefaultView.RowFilter = "CodAcu=-1 or CodAcu=" & m_Elemento.CodElemento
            cmbParamControl.DataBindings.Clear()
            ' Value and display members are set before the data source is assigned, so the combo
            ' binds with the right columns from the start.
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DisplayMember = "Nombre"
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "gtContBombeos")
            cmbParamControl.DataSource = m_ParamControl.DefaultView

        End Set
    End Property
    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = value
        End Set
    End Property

    Public Property Recarga() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_Recarga
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The stored table is the result of general.OrdenarMesesDataset, not necessarily the
            ' table passed in, and the getter returns that result.
            m_Recarga = general.OrdenarMesesDataset(value)
            dwRecarga.AutoGenerateColumns = False
            dwRecarga.DataSource = m_Recarga
        End Set
    End Property
    Public WriteOnly Property Tipo() As Data.TipoElemento
        Set(ByVal value As Data.TipoElemento)
            m_tipo = value
            ' Any other element type leaves the caption, column header and alpha visibility as
            ' they were.
            Select Case m_tipo
                Case Data.TipoElemento.teAcuiferoDeposito
                    Me.Text = "Descripción del acuífero depósito"
                    ColumnaValor.HeaderText = "Recarga"
                    txtpAlfa.Visible = False
                    lblpAlfa.Visible = False
                Case Data.TipoElemento.teAcuiferoManantial
                    Me.Text = "Descripción del acuífero manantial"
                    ColumnaValor.HeaderText = "Q aforado"
                    txtpAlfa.Visible = True
                    lblpAlfa.Visible = True
            End Select
        End Set
    End Property

    Public Property MCCondIniciales() As AQTDataSet.MC_CondInicialDataTable
        Get
            ' No field backs this property; the getter casts whatever table the grid currently
            ' shows.
            Return CType(dwCondIniciales.DataSource, AQTDataSet.MC_CondInicialDataTable)
        End Get
        Set(ByVal value As AQTDataSet.MC_CondInicialDataTable)
            dwCondIniciales.AutoGenerateColumns = False
            dwCondIniciales.DataSource = value
        End Set
    End Property



    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dwCondIniciales.DataError, dwRecarga.DataError
        ' A message appears only for errors raised while committing a cell value; errors in other
        ' contexts show nothing.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub dwCondIniciales_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dwCondIniciales.DefaultValuesNeeded
        ' A new row starts with zero hypothetical head and the current aquifer's element and
        ' scenario codes, so Elemento must be set before the user adds rows.
        If e.Row.IsNewRow Then
            e.Row.Cells("cargaHipo").Value = 0
            e.Row.Cells("codOrigen").Value = m_Elemento.CodElemento
            e.Row.Cells("codEscenario").Value = m_Elemento.CodEscenario
        End If
    End Sub

    Public WriteOnly Property Contaminantes() As MCDatosGeneralesContaminantesDataTable
        Set(ByVal value As MCDatosGeneralesContaminantesDataTable)
            m_Contaminantes = value
        End Set
    End Property


    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwRecarga.CellEnter
        ' When the focused recharge grid enters a read-only cell, a TAB keystroke is sent so
        ' keyboard navigation moves past it.
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            dwToxicos.AutoGenerateColumns = False
            ' The toxics grid gets its data through the binding source rather than a direct
            ' DataSource assignment.
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwToxicos_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwToxicos.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Setting DialogResult to OK lets the caller of ShowDialog tell acceptance apart from
        ' closing the form some other way.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
