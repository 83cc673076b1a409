''' <summary>
''' A dialog that edits one TomaDemandaRow and several monthly tables, working in one of two layouts
''' chosen by EsOptiGes. Because the Elemento setter, its getter and the CaudalMaximo and
''' CaudalMinimo setters all branch on that flag, EsOptiGes has to be set before any of them. Text
''' boxes and combo boxes are data-bound straight to the row. The radio buttons are not bound: the
''' setter copies row codes into them, and the Elemento getter copies them back. The caller sets the
''' properties, shows the dialog, and reads Elemento and Escenario back after an OK result.
''' </summary>
Public Class Toma

    Dim mEsOptiGes As Boolean = False
    Public Property EsOptiGes() As Boolean
        Get
            Return mEsOptiGes
        End Get
        Set(ByVal value As Boolean)
            mEsOptiGes = value
        End Set
    End Property

    Dim m_Elemento As AQTDataSet.TomaDemandaRow
    Public Property Elemento() As AQTDataSet.TomaDemandaRow
        Get
            ' Reading Elemento writes the radio-button choice into the row, so callers must read
            ' it after the dialog closes to get the choice saved. In the EsOptiGes layout,
            ' rbCosteUsuario or no checked button gives 2.
            If EsOptiGes Then
                If rbNoCoste.Checked Then
                    m_Elemento.gtIndCosteFlujo = 0
                ElseIf rbCosteUnidad.Checked Then
                    m_Elemento.gtIndCosteFlujo = 1
                Else
                    m_Elemento.gtIndCosteFlujo = 2
                End If

            Else
                ' Anything other than the annual button, including no button checked, stores 0.
                If rbCaudalAnual.Checked = True Then
                    m_Elemento.gtQAnualMensual = 1
                Else
                    m_Elemento.gtQAnualMensual = 0
                End If
            End If

            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.TomaDemandaRow)
            m_Elemento = value

            If EsOptiGes = False Then
                ' Each binding is cleared before it is added, because WinForms throws if a second
                ' binding targets the same control property. Without the clear, assigning Elemento
                ' twice would fail.
                txtCoefConsumo.DataBindings.Clear()
                txtCoefConsumo.DataBindings.Add("text", m_Elemento, "pCoefConsumo")

                txtCoefRetorno.DataBindings.Clear()
                txtCoefRetorno.DataBindings.Add("text", m_Elemento, "pCoefRetorno")

                txtCotaToma.DataBindings.Clear()
                txtCotaToma.DataBindings.Add("text", m_Elemento, "pCotaToma")

                txtDotacion.DataBindings.Clear()
                txtDotacion.DataBindings.Add("text", m_Elemento, "gtDotAnual")

                txtNumPrioridad.DataBindings.Clear()
                txtNumPrioridad.DataBindings.Add("text", m_Elemento, "gtNPrioridad")

                txtRKCoefRestr.DataBindings.Clear()
                txtRKCoefRestr.DataBindings.Add("text", m_Elemento, "RKCoefRestr")

            Else
                txtOptPriQMin.DataBindings.Clear()
                txtOptPriQMin.DataBindings.Add("text", m_Elemento, "gtNPrioridad")

                txtOptNivelFallo.DataBindings.Clear()
                txtOptNivelFallo.DataBindings.Add("text", m_Elemento, "aNivelFallo")
            End If

            If EsOptiGes = False Then
                ' A null gtQAnualMensual, or a value other than 0 or 1, leaves both radio buttons
                ' as they already were.
                If Not m_Elemento.IsgtQAnualMensualNull Then
                    Select Case m_Elemento.gtQAnualMensual
                        Case 0
                            rbCaudalMensual.Checked = True
                        Case 1
                            rbCaudalAnual.Checked = True
                    End Select
                End If


                ' A null or zero gtIndAlarma is overwritten in the row with -1 before binding, so
                ' SelectedValue binds to a concrete integer. The row changes even if the dialog is
                ' later cancelled.
                If m_Elemento.IsgtIndAlarmaNull OrElse m_Elemento.gtIndAlarma = 0 Then m_Elemento.gtIndAlarma = -1
                cmbIndicadores.DataBindings.Clear()
                cmbIndicadores.DataBindings.Add("selectedvalue", m_Elemento, "gtIndAlarma")

                ' pElemRetorno gets the same treatment as gtIndAlarma: a null or 0 value becomes
                ' -1 in the row before the combo is bound.
                If m_Elemento.IspElemRetornoNull OrElse m_Elemento.pElemRetorno = 0 Then m_Elemento.pElemRetorno = -1
                cmbRetornos.DataBindings.Clear()
                cmbRetornos.DataBindings.Add("selectedvalue", m_Elemento, "pElemRetorno")
            Else
                ' Codes outside 0 to 2 leave the cost radio buttons as they were. The getter will
                ' then write back whichever button is checked.
                Select Case m_Elemento.gtIndCosteFlujo
                    Case 0
                        rbNoCoste.Checked = True
                    Case 1
                        rbCosteUnidad.Checked = True
                    Case 2
                        rbCosteUsuario.Checked = True
                End Select
            End If

        End Set
    End Property

    Dim m_PuntaMensual As AQTDataSet.TAuxMensualMedioDataTable
    Public Property PuntaMensual() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_PuntaMensual
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The table returned by OrdenarMesesDataset is the one stored and shown, so the getter
            ' returns that table and not necessarily the one passed in. Turning off
            ' AutoGenerateColumns limits the grid to its designer columns.
            m_PuntaMensual = general.OrdenarMesesDataset(value)
            dwCaudalMinimo.AutoGenerateColumns = False
            dwCaudalMinimo.DataSource = m_PuntaMensual
        End Set
    End Property

    Public WriteOnly Property ListaIndicadores() As AQTDataSet.IndicAlarmaDataTable
        Set(ByVal value As AQTDataSet.IndicAlarmaDataTable)
            cmbIndicadores.DataSource = value
        End Set
    End Property

    Public WriteOnly Property ListRetornos() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            cmbRetornos.DataSource = value
        End Set
    End Property

    Dim m_CosteTramo As AQTDataSet.TAuxMensualMedioDataTable
    Public Property CosteTramo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CosteTramo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            m_CosteTramo = general.OrdenarMesesDataset(value)
            dwCosteTramo.AutoGenerateColumns = False
            dwCosteTramo.DataSource = m_CosteTramo
        End Set
    End Property

    Dim m_Escenario As AQTDataSet.TAuxEscElemRow
    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            ' Reading Escenario copies the edited name from the text box into the row, so the
            ' getter has a side effect much like Elemento's.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Dim m_CaudalMaximo As AQTDataSet.TAuxMensualMedioDataTable
    Public Property CaudalMaximo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMaximo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The sorted table is stored in both layouts but only shown in the EsOptiGes layout,
            ' where the dwOpt grids exist.
            m_CaudalMaximo = general.OrdenarMesesDataset(value)
            If EsOptiGes = True Then

                dwOptCaudalMaximo.AutoGenerateColumns = False
                dwOptCaudalMaximo.DataSource = m_CaudalMaximo
            End If
        End Set
    End Property

    Dim m_CaudalMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Public Property CaudalMinimo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMinimo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            m_CaudalMinimo = general.OrdenarMesesDataset(value)
            If EsOptiGes = True Then

                dwOptCaudalMinimo.AutoGenerateColumns = False
                dwOptCaudalMinimo.DataSource = m_CaudalMinimo
            End If
        End Set
    End Property

    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dwCaudalMinimo.CellEnter
        ' Pressing Tab moves focus off read-only cells while the user is working in the grid. The
        ' Focused test keeps selection changes made by code from sending keys. Only dwCaudalMinimo
        ' is wired to this handler.
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Dim m_Contaminantes As AQTDataSet.MCDatosGeneralesContaminantesDataTable
    Public Property Contaminantes() As AQTDataSet.MCDatosGeneralesContaminantesDataTable
        Get
            Return m_Contaminantes
        End Get
        Set(ByVal value As AQTDataSet.MCDatosGeneralesContaminantesDataTable)
            ' The table is only stored; no control in this form displays it.
            m_Contaminantes = value
        End Set
    End Property

    Dim m_MCDepuracion As AQTDataSet.MC_DepuracionDataTable
    Public Property MCDepuracion() As AQTDataSet.MC_DepuracionDataTable
        Get
            Return m_MCDepuracion
        End Get
        Set(ByVal value As AQTDataSet.MC_DepuracionDataTable)
            m_MCDepuracion = value
            dwMCDepuracion.AutoGenerateColumns = False
            MCDepuracionBindingSource.DataSource = m_MCDepuracion
        End Set
    End Property

    Private Sub dwGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwCaudalMinimo.DataError, dwMCDepuracion.DataError
        ' Only errors raised while committing a cell value show the message. Because a handler is
        ' attached, errors in other contexts are not reported at all.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' MostrarIndicadores returns an indicator id. The list is reloaded so that an indicator
        ' created in that window is there to select.
        Dim indic As Integer = Main.MostrarIndicadores(True)
        cmbIndicadores.DataSource = Main.AqtData.DameListaIndicadores()
        cmbIndicadores.SelectedValue = indic
        ' The selection is also written to the row directly, so the row holds the new indicator
        ' without waiting for the binding to push the value. If the id is not in the reloaded
        ' list, SelectedValue may be Nothing and CInt gives 0.
        m_Elemento.gtIndAlarma = CInt(cmbIndicadores.SelectedValue)
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Setting DialogResult before Close lets the caller tell this accept path apart from other
        ' ways of closing the dialog.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub rbCosteUsuario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCosteUsuario.CheckedChanged
        ' The cost grid is editable only while the per-user cost option is selected; that option
        ' is stored as code 2 in gtIndCosteFlujo.
        If rbCosteUsuario.Checked Then
            dwCosteTramo.Enabled = True
        Else
            dwCosteTramo.Enabled = False
        End If
    End Sub
    Dim _Toxicos As AQTDataSet.MCTX_ConcentracionesDataTable
    Public Property Toxicos() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _Toxicos = value
            ' As with MCDepuracion, the grid is fed through a designer BindingSource instead of
            ' having its DataSource set directly.
            dwToxicos.AutoGenerateColumns = False
            MCTXConcentracionesBindingSource.DataSource = _Toxicos
        End Set
    End Property

    Private Sub dwToxicos_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwToxicos.DataError
        ' This applies the same commit-only rule as dwGrid_DataError, but to the dwToxicos grid.
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub
End Class
