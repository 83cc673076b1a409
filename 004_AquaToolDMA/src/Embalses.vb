' Edits one reservoir record and its related tables in a form, routing each table assigned through
' a property into its grid, binding source or combo box. The EsOptiGes flag picks which of two
' sets of grids and which of two charts receive the data, so it has to be set before the other
' properties. The setter of Elemento redraws the volume chart from the maximum, target and minimum
' tables already stored, so those three should be assigned first. Several getters copy control
' state back into the stored row before returning it.
Imports AquaToolDMA.general
Imports AquaToolDMA.AQTDataSet

Imports GraphicsServer.GSNet.SeriesData 'el nuevo chart

Imports GSNet

Partial Public Class Embalse
    Inherits System.Windows.Forms.Form

#Region "Propiedades"

    ''' <summary>
    ''' The getter copies the selected action from cmbAcciones into pAccElemInfilt, so callers read
    ''' the current selection rather than the value that was loaded. A combo with no selection gives
    ''' Nothing, which CType turns into 0.
    ''' </summary>
    Public Property Elemento() As EmbalsesRow
        Get
            m_Elemento.pAccElemInfilt = CType(cmbAcciones.SelectedValue, Integer)
            Return m_Elemento
        End Get
        Set(ByVal Value As EmbalsesRow)

            ' Null and 0 are both rewritten to -1 for the aquifer code, the action and the spill
            ' target. Later code therefore only has to test for one value. For example, a
            ' pCodAcuifInfilt of 0 becomes -1, while 7 is left unchanged.
            m_Elemento = Value

            If m_Elemento.IspCodAcuifInfiltNull Then
                m_Elemento.pCodAcuifInfilt = -1
            ElseIf m_Elemento.pCodAcuifInfilt = 0 Then
                m_Elemento.pCodAcuifInfilt = -1
            End If

            If m_Elemento.IspAccElemInfiltNull Then
                m_Elemento.pAccElemInfilt = -1
            ElseIf m_Elemento.pAccElemInfilt = 0 Then
                m_Elemento.pAccElemInfilt = -1
            End If

            ' When CTApoHMA is 0, cmbAportacion is replaced by a one-item list holding the
            ' "(Ninguna)" text. Otherwise its existing data source is kept.
            If m_Elemento.CTApoHMA = 0 Then
                Dim elemt() As Object = {"(Ninguna)"}
                cmbAportacion.DataSource = elemt
                cmbAportacion.SelectedItem = elemt(0)
            End If

            ' When CTEvaHMA is 3, cmbEvaporacion shows only the "(Ver tasa evaporación)" text
            ' instead of a selectable list.
            If m_Elemento.CTEvaHMA = 3 Then
                Dim elem() As Object = {"(Ver tasa evaporación)"}
                cmbEvaporacion.DataSource = elem
                cmbEvaporacion.SelectedItem = elem(0)
            End If

            If m_Elemento.IspNVertidosNull Then
                m_Elemento.pNVertidos = -1
            ElseIf m_Elemento.pNVertidos = 0 Then
                m_Elemento.pNVertidos = -1
            End If

            ' The chart is drawn before the binding source receives the row, using whatever the
            ' volume fields hold at this moment.
            GraficoVolumenes()

            EmbalsesBindingSource.DataSource = m_Elemento

        End Set
    End Property

    Public Property EsOptiGes() As Boolean
        Get
            Return mEsOptiGes
        End Get
        Set(ByVal Value As Boolean)
            mEsOptiGes = Value
        End Set
    End Property

    Public Property ModelaTemp() As Integer
        Get
            Return mModelaTemp
        End Get
        Set(ByVal Value As Integer)
            mModelaTemp = Value

            ' Any value below 2 hides every control on tbEpilinion whose name contains "M2". A
            ' later value of 2 or more does not make them visible again.
            If mModelaTemp < 2 Then
                For Each ctrl As Control In tbEpilinion.Controls
                    If ctrl.Name.Contains("M2") = True Then
                        ctrl.Visible = False
                    End If
                Next
            End If

        End Set
    End Property

    Public Property VolumenMaximo() As TAuxMensualMedioDataTable
        Get
            Return m_VolumenMaximo
        End Get
        Set(ByVal Value As TAuxMensualMedioDataTable)

            ' The incoming table passes through OrdenarMesesDataset, and the result is what gets
            ' stored, bound and charted.
            m_VolumenMaximo = OrdenarMesesDataset(Value)

            If EsOptiGes = False Then
                dwVolumenMaximo.AutoGenerateColumns = False
                dwVolumenMaximo.DataSource = m_VolumenMaximo
            Else
                dwOptVolumenMaximo.AutoGenerateColumns = False
                dwOptVolumenMaximo.DataSource = m_VolumenMaximo
            End If

        End Set
    End Property

    ''' <summary>
    ''' Works the same way as VolumenMaximo: the table goes through OrdenarMesesDataset and is bound
    ''' to the standard or optimization grid depending on EsOptiGes.
    ''' </summary>
    Public Property VolumenMinimo() As TAuxMensualMedioDataTable
        Get
            Return m_VolumenMinimo
        End Get
        Set(ByVal Value As TAuxMensualMedioDataTable)

            m_VolumenMinimo = OrdenarMesesDataset(Value)

            If EsOptiGes = False Then
                dwVolumenMinimo.AutoGenerateColumns = False
                dwVolumenMinimo.DataSource = m_VolumenMinimo
            Else
                dwOptVolumenMinimo.AutoGenerateColumns = False
                dwOptVolumenMinimo.DataSource = m_VolumenMinimo
            End If

        End Set
    End Property

    Public Property VolumenObjetivo() As TAuxMensualMedioDataTable
        Get
            Return m_VolumenObjetivo
        End Get
        Set(ByVal Value As TAuxMensualMedioDataTable)

            ' Unlike the other monthly tables, this one only has a standard grid and ignores
            ' EsOptiGes.
            m_VolumenObjetivo = OrdenarMesesDataset(Value)

            dwVolumenObjetivo.AutoGenerateColumns = False
            dwVolumenObjetivo.DataSource = m_VolumenObjetivo

        End Set
    End Property

    Public Property TasaEvaporacion() As TAuxMensualMedioDataTable
        Get
            Return m_TasaEvaporacion
        End Get
        Set(ByVal Value As TAuxMensualMedioDataTable)

            m_TasaEvaporacion = OrdenarMesesDataset(Value)

            If EsOptiGes = False Then
                dwTasaEvaporacion.AutoGenerateColumns = False
                dwTasaEvaporacion.DataSource = m_TasaEvaporacion
            Else
                dwOptTasaEvaporacion.AutoGenerateColumns = False
                dwOptTasaEvaporacion.DataSource = m_TasaEvaporacion
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same table feeds several grids, each showing its own columns. In optimization mode there
    ''' is no elevation grid, so only surface and volume are shown.
    ''' </summary>
    Public Property Geometria() As TAuxGeomEmbDataTable
        Get
            Return m_geometria
        End Get
        Set(ByVal Value As TAuxGeomEmbDataTable)
            m_geometria = Value
            If EsOptiGes = False Then
                dwCota.AutoGenerateColumns = False
                dwCota.DataSource = m_geometria

                dwSuperficie.AutoGenerateColumns = False
                dwSuperficie.DataSource = m_geometria

                dwVolumen.AutoGenerateColumns = False
                dwVolumen.DataSource = m_geometria
            Else
                dwOptSuperficie.AutoGenerateColumns = False
                dwOptSuperficie.DataSource = m_geometria

                dwOptVolumen.AutoGenerateColumns = False
                dwOptVolumen.DataSource = m_geometria
            End If
        End Set
    End Property

    Public Property Escenario() As TAuxEscElemRow
        Get
            ' The getter writes the edited name back into NomElem before returning the row.
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal Value As TAuxEscElemRow)
            m_Escenario = Value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    Public WriteOnly Property Acuiferos() As TAuxEscElemDataTable
        Set(ByVal Value As TAuxEscElemDataTable)
            m_Acuiferos = Value
            AcuiferosBindingSource.DataSource = m_Acuiferos
        End Set
    End Property

    Public WriteOnly Property ListaEmbalses() As TAuxEscElemDataTable
        Set(ByVal Value As TAuxEscElemDataTable)
            m_ListaEmbalses = Value
            ' Unlike Acuiferos and AccionesElementales, this list is assigned straight to the
            ' combo and not through a binding source.
            cmbNudoVertidos.DataSource = m_ListaEmbalses
        End Set
    End Property

    Public WriteOnly Property AccionesElementales() As TAuxAccElemDataTable
        Set(ByVal Value As TAuxAccElemDataTable)
            m_AccElem = Value
            AccElemBindingSource.DataSource = m_AccElem
        End Set
    End Property

    ''' <summary>
    ''' Clears the active chart and rebuilds it from the three volume tables. The "Valor" column
    ''' supplies each Y value.
    ''' </summary>
    Private Sub GraficoVolumenes()

        If EsOptiGes = False Then
            Chart1.Chart.RemoveAllSeries()
        Else
            Chart2.Chart.RemoveAllSeries()
        End If

        Dim mAquaTData1 = m_VolumenMaximo
        Dim DataViewMax As DataView = New DataView(mAquaTData1)

        Dim mAquaTData2 = m_VolumenObjetivo
        Dim DataViewOBJ As DataView = New DataView(mAquaTData2)

        Dim mAquaTData3 = m_VolumenMinimo
        Dim DataViewMin As DataView = New DataView(mAquaTData3)

        ' Each table is wrapped in its own DataView and provider so that each series binds to a
        ' separate source.
        Dim dataProviderMaxT As DataViewDataProvider = New DataViewDataProvider(DataViewMax)
        Dim dataProviderOBJ As DataViewDataProvider = New DataViewDataProvider(DataViewOBJ)
        Dim dataProviderMinT As DataViewDataProvider = New DataViewDataProvider(DataViewMin)

        Dim SeriesMaxima As Series = New Series()
        SeriesMaxima.SeriesName = "Máximo"

        Dim SeriesObjetivo As Series = New Series()
        SeriesObjetivo.SeriesName = "Objetivo"

        Dim SeriesMinima As Series = New Series()
        SeriesMinima.SeriesName = "Mínimo"

        'Valor en y
        SeriesMaxima.BindComponent(SeriesComponent.Value, dataProviderMaxT, "Valor")
        SeriesObjetivo.BindComponent(SeriesComponent.Value, dataProviderOBJ, "Valor")
        SeriesMinima.BindComponent(SeriesComponent.Value, dataProviderMinT, "Valor")

        'Nombre de los meses
        Dim k As Integer = 0
        ' The loop body runs before the test, so k takes the values 0 to 11. This puts 12 month
        ' labels from NombreMesesHidro on the maximum series, which then drives the X-axis labels.
        Do
            SeriesMaxima.SetValue(SeriesComponent.Label, k, NombreMesesHidro(k))
            k = k + 1
        Loop While k <= 11

        If EsOptiGes = False Then
            'Añade una serie al chart
            Chart1.Chart.AddSeries(SeriesMaxima)
            Chart1.Chart.AddSeries(SeriesObjetivo)
            Chart1.Chart.AddSeries(SeriesMinima)
            Chart1.Chart.Grid.AxisX.LabelSeries = SeriesMaxima
            Chart1.Chart.RecalcLayout()
        Else
            ' Only the maximum and minimum series are added to Chart2. The target series is built
            ' but not shown in optimization mode.
            Chart2.Chart.AddSeries(SeriesMaxima)
            Chart2.Chart.AddSeries(SeriesMinima)
            Chart2.Chart.Grid.AxisX.LabelSeries = SeriesMaxima
            Chart2.Chart.RecalcLayout()
        End If

    End Sub

    Public Property DatosGenerales() As MC_DGEmbalsesDataTable
        Get
            ' Only the first row is read or written, so the table must contain at least one row.
            ' The getter stores the checkbox state into SimulaFlujoSedimentos before returning the
            ' table.
            CType(m_DatosGenerales.Rows(0), MC_DGEmbalsesRow).SimulaFlujoSedimentos = chkSimulaFlujo.Checked
            Return m_DatosGenerales
        End Get
        Set(ByVal Value As MC_DGEmbalsesDataTable)
            m_DatosGenerales = Value
            MC_DGEmbalsesBindingSource.DataSource = m_DatosGenerales.Rows(0)

            ' The checkbox and the visibility of dwFlujo follow the stored flag, so the flow grid
            ' is shown only when sediment flow simulation is on.
            If CType(m_DatosGenerales.Rows(0), MC_DGEmbalsesRow).SimulaFlujoSedimentos = True Then
                chkSimulaFlujo.Checked = True
                dwFlujo.Visible = True
            Else
                chkSimulaFlujo.Checked = False
                dwFlujo.Visible = False
            End If
        End Set
    End Property

    Public Property MCDCOxigeno() As DatosCalidadDataTable
        Get
            Return m_MCDCOxigeno
        End Get
        Set(ByVal Value As DatosCalidadDataTable)
            m_MCDCOxigeno = Value
            dwOxigeno.AutoGenerateColumns = False
            dwOxigeno.DataSource = m_MCDCOxigeno

        End Set
    End Property

    Public Property MC_Oxigeno() As MC_OxigenoDisueltoDataTable
        Get
            Return m_MCOxigeno
        End Get
        Set(ByVal Value As MC_OxigenoDisueltoDataTable)
            m_MCOxigeno = Value
            ' The binding source is bound to the first row, so the table must not be empty.
            MCOxigenoDisueltoBindingSource.DataSource = m_MCOxigeno.Rows(0)
        End Set
    End Property

    Public Property MCTemperaturaEpi() As MC_TemperaturaDataTable
        Get
            Return m_MCTempEpi
        End Get
        Set(ByVal Value As MC_TemperaturaDataTable)
            m_MCTempEpi = Value
            ' The epilimnion and hypolimnion temperatures use separate tables and binding sources,
            ' and each binds only to its own first row.
            MCTemperaturaEpiBindingSource.DataSource = m_MCTempEpi.Rows(0)
        End Set
    End Property

    Public Property MCTemperaturaHipo() As MC_TemperaturaDataTable
        Get
            Return m_MCTempHipo
        End Get
        Set(ByVal Value As MC_TemperaturaDataTable)
            m_MCTempHipo = Value
            MCTemperaturaHipoBindingSource.DataSource = m_MCTempHipo.Rows(0)
        End Set
    End Property

    Public Property MCContaArbitrarios() As MC_ContaminantesArbitrariosDataTable
        Get
            Return m_MCContaArbi
        End Get
        Set(ByVal Value As MC_ContaminantesArbitrariosDataTable)
            m_MCContaArbi = Value
            dwContaArbitrarios.AutoGenerateColumns = False
            dwContaArbitrarios.DataSource = m_MCContaArbi
        End Set
    End Property


    Public Property MCCondIniciales() As MC_CondInicialDataTable
        Get
            Return m_MCCondIniciales
        End Get
        Set(ByVal Value As MC_CondInicialDataTable)
            m_MCCondIniciales = Value
            dwCondIniciales.AutoGenerateColumns = False
            dwCondIniciales.DataSource = m_MCCondIniciales
        End Set
    End Property

    Public Property Contaminantes() As MCDatosGeneralesContaminantesDataTable
        Get
            Return m_Contaminantes
        End Get
        Set(ByVal Value As MCDatosGeneralesContaminantesDataTable)
            ' The table is stored but not bound to any control here.
            m_Contaminantes = Value
        End Set
    End Property


    Public Property MCContaminacionDifusa() As MC_ContaminacionDifusaDataTable
        Get
            Return m_MCContaDifusa
        End Get
        Set(ByVal Value As MC_ContaminacionDifusaDataTable)
            m_MCContaDifusa = Value
            ' This table shares dwFlujo with the sediment flag set by DatosGenerales, which
            ' decides whether the grid is visible.
            dwFlujo.AutoGenerateColumns = False
            dwFlujo.DataSource = m_MCContaDifusa
        End Set
    End Property
#End Region

#Region "Métodos Públicos"
    ''' <summary>
    ''' Fills 14 combo boxes with the scenario's curve list. DameListaCurvasDeEscenario is called
    ''' once for each combo, and the result is assigned directly as that combo's data source.
    ''' </summary>
    Public Sub ListaCurvasModulacion()

        Me.cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbVMViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbTempHipo.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbDispersion.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbEntEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbSalEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
        Me.cmbVarTermo.DataSource = Main.AqtData.DameListaCurvasDeEscenario

    End Sub

#End Region

End Class
