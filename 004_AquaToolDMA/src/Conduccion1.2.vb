' Edits one row of the Conducciones table and the tables tied to it, moving values between the
' data and the form's controls. Each setter stores its table or row, binds the text boxes and
' grids, and sets radio buttons from coded integer columns. The getters for Elemento and
' DatosGenerales work the other way: they write the checked radio buttons back into those coded
' columns before returning. EsOptiGes must be set before Elemento, CaudalMaximo and CaudalMinimo,
' because they use it to choose which controls to fill or read. DatosGenerales, MC_Temperatura and
' MC_Oxigeno bind to Rows(0), so those tables need at least one row.
Imports AquaToolDMA.general

Partial Public Class Conduccion1
    Inherits System.Windows.Forms.Form

#Region " Controles "

#End Region

#Region " Variables "

    ''' <summary>
    ''' Reading the property is not passive: it copies the current radio-button choices into
    ''' gtIndCosteFlujo, gtVMaxAnual and gtAccIndA on the row before returning it. For example, with
    ''' EsOptiGes False and rbCoste2 checked, gtIndCosteFlujo becomes 1.
    ''' </summary>
    Public Property Elemento() As AQTDataSet.ConduccionesRow
        Get
            If EsOptiGes = False Then
                If rbCoste1.Checked = True Then
                    m_Elemento.gtIndCosteFlujo = 0
                ElseIf rbCoste2.Checked = True Then
                    m_Elemento.gtIndCosteFlujo = 1
                Else
                    m_Elemento.gtIndCosteFlujo = 2
                End If
            Else
                If rbNoCoste.Checked = True Then
                    m_Elemento.gtIndCosteFlujo = 0
                ElseIf rbCosteUnidad.Checked = True Then
                    m_Elemento.gtIndCosteFlujo = 1
                Else
                    m_Elemento.gtIndCosteFlujo = 2
                End If
            End If

            ' Unlimited sets the column to null. Limited with an empty box leaves the stored value
            ' unchanged; otherwise the text is converted implicitly to the column type.
            If rbIlimitado.Checked = True Then
                m_Elemento.SetgtVMaxAnualNull()
            Else
                If txtVMaxAnual.Text <> "" Then
                    m_Elemento.gtVMaxAnual = txtVMaxAnual.Text
                End If
            End If


            ' The codes do not follow the order of the tests: annual is 1, monthly is 0, annual
            ' plus monthly is 2, and anything else (the minimum monthly option) is 3.
            If rbCaudalAnual.Checked = True Then
                m_Elemento.gtAccIndA = 1
            ElseIf rbCaudalMensual.Checked = True Then
                m_Elemento.gtAccIndA = 0
            ElseIf rbCaudalAnualMensual.Checked = True Then
                m_Elemento.gtAccIndA = 2
            Else
                m_Elemento.gtAccIndA = 3
            End If

            Return m_Elemento
        End Get
        Set(ByVal Value As AQTDataSet.ConduccionesRow)
            ' Each binding is cleared before it is added, because binding the same control
            ' property twice throws; this lets a new row be assigned to the same form. The plain
            ' boxes and the Opt boxes bind to the same gtPriQMin and aNivelFallo columns, so
            ' either view edits one value.
            m_Elemento = Value

            txtgtCosteFlujo.DataBindings.Clear()
            txtgtCosteFlujo.DataBindings.Add("text", m_Elemento, "gtCosteFlujo")

            txtgtPriQMin.DataBindings.Clear()
            txtgtPriQMin.DataBindings.Add("text", m_Elemento, "gtPriQMin")

            txtNivelFallo.DataBindings.Clear()
            txtNivelFallo.DataBindings.Add("text", m_Elemento, "aNivelFallo")

            txtgtCosteFlujo.Enabled = False
            txtOptPriQMin.DataBindings.Clear()
            txtOptPriQMin.DataBindings.Add("text", m_Elemento, "gtPriQMin")
            txtOptNivelFallo.DataBindings.Clear()
            txtOptNivelFallo.DataBindings.Add("text", m_Elemento, "aNivelFallo")

            ' The cost table and cost text start disabled and are enabled only for code 2. Outside
            ' OptiGes mode, both radio groups are set so they agree. A code outside 0–2 leaves the
            ' radios as the designer left them.
            dwCosteTramo.Enabled = False
            If EsOptiGes = False Then
                Select Case m_Elemento.gtIndCosteFlujo
                    Case 0
                        rbCoste1.Checked = True
                        rbNoCoste.Checked = True
                    Case 1
                        rbCoste2.Checked = True
                        rbCosteUnidad.Checked = True
                    Case 2
                        rbCoste3.Checked = True
                        txtgtCosteFlujo.Enabled = True
                        rbCosteUsuario.Checked = True
                        dwCosteTramo.Enabled = True
                End Select
            Else
                Select Case m_Elemento.gtIndCosteFlujo
                    Case 0 : rbNoCoste.Checked = True
                    Case 1 : rbCosteUnidad.Checked = True
                    Case 2 : rbCosteUsuario.Checked = True
                End Select
            End If

            ' A null maximum volume selects unlimited and disables the volume box and the
            ' annual-flow option. A non-null value selects limited and shows the value in the box.
            If m_Elemento.IsgtVMaxAnualNull = True Then
                rbIlimitado.Checked = True
                txtVMaxAnual.Enabled = False
                rbCaudalAnual.Enabled = False
            Else
                rbLimitado.Checked = True
                txtVMaxAnual.Enabled = True
                txtVMaxAnual.Text = m_Elemento.gtVMaxAnual
            End If


            ' When gtAccIndA is null no option is checked here, and the getter later writes
            ' whichever option is checked, or 3 if none is.
            If m_Elemento.IsgtAccIndANull = False Then
                Select Case m_Elemento.gtAccIndA
                    Case 0 : rbCaudalMensual.Checked = True
                    Case 1 : rbCaudalAnual.Checked = True
                    Case 2 : rbCaudalAnualMensual.Checked = True
                    Case 3 : rbCaudalMinimoMensual.Checked = True
                End Select
            End If


            cmbIndicadores.DataBindings.Clear()
            ' A null or zero alarm indicator is replaced with -1 on the row itself, so the row
            ' changes even if the user edits nothing. The SelectedValue binding is added before
            ' DataSource is set.
            If m_Elemento.IsgtIndAlarmaNull = True OrElse m_Elemento.gtIndAlarma = 0 Then m_Elemento.gtIndAlarma = -1


            cmbIndicadores.DataBindings.Add("selectedvalue", m_Elemento, "gtIndAlarma")
            cmbIndicadores.DataSource = m_Indicadores

            ' Each label shows the previous threshold as the lower bound of the next band. For
            ' example, OP_N1 = 25 gives lblNivel2 the text "Entre 25% y". The labels are built
            ' only here, so later edits to OP_N1–OP_N3 do not update them.
            If EsOptiGes = True Then
                txtOP_N1.DataBindings.Clear()
                txtOP_N1.DataBindings.Add("text", m_Elemento, "OP_N1")
                txtOP_N2.DataBindings.Clear()
                txtOP_N2.DataBindings.Add("text", m_Elemento, "OP_N2")
                txtOP_N3.DataBindings.Clear()
                txtOP_N3.DataBindings.Add("text", m_Elemento, "OP_N3")
                lblNivel2.Text = String.Format("Entre {0}% y", m_Elemento.OP_N1)
                lblNivel3.Text = String.Format("Entre {0}% y", m_Elemento.OP_N2)
                lblNivel4.Text = String.Format("Entre {0}% y", m_Elemento.OP_N3)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only a backing field with no side effects, but Elemento and the flow-table setters read it
    ''' to choose between the standard and OptiGes controls.
    ''' </summary>
    Public Property EsOptiGes() As Boolean
        Get
            Return mEsOptiGes
        End Get
        Set(ByVal Value As Boolean)
            mEsOptiGes = Value
        End Set
    End Property


    ''' <summary>
    ''' Values below 2 hide every control on the temperature tab whose name contains "M2". A later
    ''' value of 2 or more does not show them again.
    ''' </summary>
    Public Property ModelaTemp() As Integer
        Get
            Return mModelaTemp
        End Get
        Set(ByVal value As Integer)
            mModelaTemp = value
            If mModelaTemp < 2 Then
                For Each ctrl As Control In tbTemperatura.Controls
                    If ctrl.Name.Contains("M2") Then ctrl.Visible = False
                Next
            End If
        End Set
    End Property

    Public Property CaudalMaximo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMaximo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The field holds the table returned by OrdenarMesesDataset, and the getter returns
            ' that table. AutoGenerateColumns is off, so the grid shows only the columns defined
            ' in the designer.
            m_CaudalMaximo = OrdenarMesesDataset(value)
            If EsOptiGes = False Then
                dwCaudalMaximo.AutoGenerateColumns = False
                dwCaudalMaximo.DataSource = m_CaudalMaximo
            Else
                dwOptCaudalMaximo.AutoGenerateColumns = False
                dwOptCaudalMaximo.DataSource = m_CaudalMaximo
            End If
        End Set
    End Property

    Public Property CaudalMinimo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMinimo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' Same pattern as CaudalMaximo: the mode decides which minimum-flow grid shows the
            ' table.
            m_CaudalMinimo = OrdenarMesesDataset(value)
            If EsOptiGes = False Then
                dwCaudalMinimo.AutoGenerateColumns = False
                dwCaudalMinimo.DataSource = m_CaudalMinimo
            Else
                dwOptCaudalMinimo.AutoGenerateColumns = False
                dwOptCaudalMinimo.DataSource = m_CaudalMinimo
            End If
        End Set
    End Property

    Public Property CosteTramo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CosteTramo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' Always bound, whatever the mode. Whether the grid can be edited depends on the cost
            ' code applied in the Elemento setter.
            m_CosteTramo = OrdenarMesesDataset(value)
            dwCosteTramo.AutoGenerateColumns = False
            dwCosteTramo.DataSource = m_CosteTramo
        End Set
    End Property


    Public Property DatosGenerales() As AQTDataSet.MC_DGConduccionesDataTable
        Get
            ' The getter writes the controls into the first row before returning the table. The
            ' simulation codes are rbSimu1 → 2, rbSimu2 → 0, and otherwise 1. The hydraulic
            ' formula is 1 for Manning and 2 otherwise.
            CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).SimulaContDifusa = chkSimula.Checked
            If rbSimu1.Checked = True Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 2
            ElseIf rbSimu2.Checked = True Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 0
            Else
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 1
            End If

            If rbMetManning.Checked = True Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul = 1
            Else
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul = 2
            End If

            Return m_DatosGenerales
        End Get
        Set(ByVal Value As AQTDataSet.MC_DGConduccionesDataTable)
            m_DatosGenerales = Value
            ' The binding source points at the single first row, so the form edits only that
            ' record; an empty table throws here.
            MC_DGConduccionesBindingSource.DataSource = m_DatosGenerales.Rows(0)

            ' The diffuse-pollution grid is shown only when the row flags it, matching the
            ' checkbox.
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).SimulaContDifusa = True Then
                chkSimula.Checked = True
                dwContDifusa.Visible = True
            Else
                chkSimula.Checked = False
                dwContDifusa.Visible = False
            End If

            ' A seSimula value outside 0–2 leaves all three simulation options as they were.
            Select Case CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula
                Case 2
                    rbSimu1.Checked = True
                    rbSimu2.Checked = False
                    rbSimu3.Checked = False
                Case 0
                    rbSimu1.Checked = False
                    rbSimu2.Checked = True
                    rbSimu3.Checked = False
                Case 1
                    rbSimu1.Checked = False
                    rbSimu2.Checked = False
                    rbSimu3.Checked = True
            End Select


            ' A null formula defaults to Manning on screen, so the getter will then store 1.
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).IsFormHidraulNull = True Then
                rbMetManning.Checked = True
                rbRelPotenciales.Checked = False
            Else
                Select Case CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul
                    Case 1 : rbMetManning.Checked = True : rbRelPotenciales.Checked = False
                    Case 2 : rbMetManning.Checked = False : rbRelPotenciales.Checked = True
                End Select
            End If

        End Set
    End Property

    Public Property MC_Temperatura() As AQTDataSet.MC_TemperaturaDataTable
        Get
            Return m_MCTemp
        End Get
        Set(ByVal Value As AQTDataSet.MC_TemperaturaDataTable)
            m_MCTemp = Value
            ' Like the other single-record tables, temperature fields bind only to Rows(0).
            MCTemperaturaEpiBindingSource.DataSource = m_MCTemp.Rows(0)

        End Set
    End Property

    Public Property MCDCOxigeno() As AQTDataSet.DatosCalidadDataTable
        Get
            Return m_MCDCOxigeno
        End Get
        Set(ByVal Value As AQTDataSet.DatosCalidadDataTable)
            ' Multi-row tables such as this one are bound whole to grids; the getters return the
            ' same table, so grid edits reach the caller directly.
            m_MCDCOxigeno = Value
            dwOxigeno.AutoGenerateColumns = False
            dwOxigeno.DataSource = m_MCDCOxigeno
        End Set
    End Property

    Public Property MC_Oxigeno() As AQTDataSet.MC_OxigenoDisueltoDataTable
        Get
            Return m_MCOxigeno
        End Get
        Set(ByVal Value As AQTDataSet.MC_OxigenoDisueltoDataTable)
            m_MCOxigeno = Value
            MCOxigenoDisueltoBindingSource.DataSource = m_MCOxigeno.Rows(0)
        End Set
    End Property

    Public Property MCContaArbitrarios() As AQTDataSet.MC_ContaminantesArbitrariosDataTable
        Get
            Return m_MCContaArbi
        End Get
        Set(ByVal value As AQTDataSet.MC_ContaminantesArbitrariosDataTable)
            m_MCContaArbi = value
            dwContaArbitrarios.AutoGenerateColumns = False
            dwContaArbitrarios.DataSource = m_MCContaArbi
        End Set
    End Property

    Public Property MCContaminacionDifusa() As AQTDataSet.MC_ContaminacionDifusaDataTable
        Get
            Return m_MCContaDifusa
        End Get
        Set(ByVal value As AQTDataSet.MC_ContaminacionDifusaDataTable)
            m_MCContaDifusa = value
            dwContDifusa.AutoGenerateColumns = False
            dwContDifusa.DataSource = m_MCContaDifusa
        End Set
    End Property

#End Region

End Class
