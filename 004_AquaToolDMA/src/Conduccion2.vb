' Edits one conduction element in a Windows Forms dialog. Text and combo boxes bind to a
' ConduccionesRow, grids show the monthly flow tables and the water-quality tables, and the
' toxic-substance tables pass through to the ConduccionToxicos1 member. Callers load data through
' the property setters and read results back through the getters after the form closes with OK;
' the DatosGenerales and Escenario getters copy control state into their rows at the moment they
' are read. AccionesElementales has to be set before Elemento, because Elemento filters m_AccElem.
' Acuiferos should come before Elemento so the aquifer combo already has a list when its
' SelectedValue is bound. The curve buttons open CurvasModulacion, then rebuild the eight curve
' combo lists and set to -1 every reference to a curve that dialog deleted.
Option Explicit On

Imports AquaToolDMA.Main

Public Class Conduccion2
    ''' <summary>
    ''' Row being edited; the bindings created in the Elemento setter write user edits straight into
    ''' it.
    ''' </summary>
    Private m_Elemento As AQTDataSet.ConduccionesRow

    ''' <summary>
    ''' Temperature model level; a value below 2 hides the M2 controls of the temperature tab.
    ''' </summary>
    Private mModelaTemp As Integer
    ''' <summary>
    ''' Maximum and minimum monthly flow tables, stored as the result of OrdenarMesesDataset rather
    ''' than the table passed in.
    ''' </summary>
    Private m_CaudalMaximo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_CaudalMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_DatosGenerales As AQTDataSet.MC_DGConduccionesDataTable
    Private m_MCTemp As AQTDataSet.MC_TemperaturaDataTable
    Private m_MCContaDifusa As AQTDataSet.MC_ContaminacionDifusaDataTable
    Private m_MCDCOxigeno As AQTDataSet.DatosCalidadDataTable
    Private m_MCOxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable
    Private m_MCContaArbi As AQTDataSet.MC_ContaminantesArbitrariosDataTable
    ''' <summary>
    ''' Scenario row whose NomElem is kept in step with txtNombre by the Escenario property.
    ''' </summary>
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    Private m_Acuiferos As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' Full table of elementary actions; cmbAcciones only ever shows a subset of it filtered by
    ''' CodAcu.
    ''' </summary>
    Private m_AccElem As AQTDataSet.TAuxAccElemDataTable
    'Toxicos
    Private _Contaminantes As AQTDataSet.MCTX_DatosGeneralesDataTable

    ''' <summary>
    ''' The setter clears each control's bindings before adding one, because adding a second binding
    ''' to the same control property throws an ArgumentException when the form is reloaded with
    ''' another row.
    ''' </summary>
    Property Elemento() As AQTDataSet.ConduccionesRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AquaToolDMA.AQTDataSet.ConduccionesRow)
            m_Elemento = value
            With m_Elemento
                txtgtPriQMin.DataBindings.Clear()
                txtgtPriQMin.DataBindings.Add("text", m_Elemento, "gtPriQMin")
                txtNivelFallo.DataBindings.Clear()
                txtNivelFallo.DataBindings.Add("text", m_Elemento, "aNivelFallo")

                txtCoefA.DataBindings.Clear()
                txtCoefA.DataBindings.Add("text", m_Elemento, "pInfCoefA")
                txtCoefB.DataBindings.Clear()
                txtCoefB.DataBindings.Add("text", m_Elemento, "pInfCoefB")
                txtCoefC.DataBindings.Clear()
                txtCoefC.DataBindings.Add("text", m_Elemento, "pInfCoefC")

                'Infiltraciones
                If m_Elemento.IspCodAcuifInfiltNull OrElse m_Elemento.pCodAcuifInfilt = 0 Then
                    ' A null or zero aquifer code is written back as -1 so the SelectedValue
                    ' binding never receives DBNull and the filter below always gets a number;
                    ' showing the form therefore modifies the row.
                    m_Elemento.pCodAcuifInfilt = -1
                End If

                cmbAcuiferos.DataBindings.Clear()
                ' Binding SelectedValue makes the aquifer chosen in the combo flow back into
                ' pCodAcuifInfilt.
                cmbAcuiferos.DataBindings.Add("selectedvalue", m_Elemento, "pCodAcuifInfilt")

                If m_Elemento.IspAccElemInfiltNull OrElse m_Elemento.pAccElemInfilt = 0 Then
                    ' Same normalisation for the action code: null or 0 becomes -1.
                    m_Elemento.pAccElemInfilt = -1
                End If

                ' Offers the actions valid for any aquifer (CodAcu -1) plus those of the current
                ' aquifer; with aquifer 3 the filter reads "CodAcu=-1 or CodAcu=3", and with the
                ' normalised -1 it reads "CodAcu=-1 or CodAcu=-1". m_AccElem must already be set
                ' or this line throws.
                cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1 or CodAcu=" & m_Elemento.pCodAcuifInfilt)
                ' ValueMember is set so the SelectedValue binding compares CodAcElem with
                ' pAccElemInfilt.
                cmbAcciones.ValueMember = "CodAcElem"
                cmbAcciones.DataBindings.Clear()
                cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")

            End With

        End Set
    End Property

    ''' <summary>
    ''' Only values below 2 change visibility: every direct child of tbTemperatura whose name
    ''' contains "M2" is hidden, and setting 2 or more later does not show them again. Controls
    ''' nested inside containers on the tab are not examined.
    ''' </summary>
    Property ModelaTemp() As Integer
        Get
            Return mModelaTemp
        End Get
        Set(ByVal value As Integer)
            mModelaTemp = value
            If mModelaTemp < 2 Then
                Dim obj As Control
                For Each obj In tbTemperatura.Controls
                    If obj.Name.Contains("M2") Then
                        obj.Visible = False
                    End If
                Next
            End If
        End Set
    End Property


    Property CaudalMaximo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMaximo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            ' The property keeps and returns whatever OrdenarMesesDataset produces, so the caller
            ' reads back that table.
            m_CaudalMaximo = OrdenarMesesDataset(value)
            ' With AutoGenerateColumns off, the grid shows only the columns defined in the
            ' designer, not every column of the table.
            dwCaudalMaximo.AutoGenerateColumns = False
            dwCaudalMaximo.DataSource = m_CaudalMaximo
        End Set
    End Property

    Property CaudalMinimo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMinimo
        End Get
        Set(ByVal value As AQTDataSet.TAuxMensualMedioDataTable)
            m_CaudalMinimo = OrdenarMesesDataset(value)
            dwCaudalMinimo.AutoGenerateColumns = False
            dwCaudalMinimo.DataSource = m_CaudalMinimo
        End Set
    End Property

    ''' <summary>
    ''' Each read writes the UI state into row 0, mirroring the setter: rbSimu1 gives seSimula 2,
    ''' rbSimu2 gives 0, anything else 1; Manning gives FormHidraul 1, otherwise 2. The table must
    ''' hold at least one row.
    ''' </summary>
    Property DatosGenerales() As AQTDataSet.MC_DGConduccionesDataTable
        Get
            CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).SimulaContDifusa = chkSimula.Checked

            If rbSimu1.Checked Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 2
            ElseIf rbSimu2.Checked Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 0
            Else
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula = 1
            End If
            If rbMetManning.Checked Then
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul = 1
            Else
                CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul = 2
            End If
            Return m_DatosGenerales
        End Get
        Set(ByVal value As AQTDataSet.MC_DGConduccionesDataTable)
            m_DatosGenerales = value
            ' The binding source points at the single row 0, so the designer-bound controls edit
            ' that row directly.
            MC_DGConduccionesBindingSource.DataSource = m_DatosGenerales.Rows(0)
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).SimulaContDifusa = True Then
                Me.chkSimula.Checked = True
                dwContDifusa.Visible = True
            Else
                Me.chkSimula.Checked = False
                dwContDifusa.Visible = False
            End If

            ' A seSimula value other than 0, 1 or 2 leaves the radio buttons as they were.
            Select Case CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).seSimula
                Case 2
                    Me.rbSimu1.Checked = True
                    Me.rbSimu2.Checked = False
                    Me.rbSimu3.Checked = False
                Case 0
                    Me.rbSimu1.Checked = False
                    Me.rbSimu2.Checked = True
                    Me.rbSimu3.Checked = False
                Case 1
                    Me.rbSimu1.Checked = False
                    Me.rbSimu2.Checked = False
                    Me.rbSimu3.Checked = True
            End Select

            ' A null FormHidraul is shown as Manning, so a later read of DatosGenerales stores 1
            ' for it.
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).IsFormHidraulNull Then
                Me.rbMetManning.Checked = True
                Me.rbRelPotenciales.Checked = False
            Else
                Select Case CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul
                    Case 1
                        Me.rbMetManning.Checked = True
                        Me.rbRelPotenciales.Checked = False
                    Case 2
                        Me.rbMetManning.Checked = False
                        Me.rbRelPotenciales.Checked = True
                End Select
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fills all eight curve combos with a fresh call each; btnCurva_Click repeats the same reload
    ''' after the curve dialog closes.
    ''' </summary>
    Sub ListaCurvasModulacion()
        cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario()

    End Sub


    Property MC_Temperatura() As AQTDataSet.MC_TemperaturaDataTable
        Get
            Return m_MCTemp
        End Get
        Set(ByVal value As AQTDataSet.MC_TemperaturaDataTable)
            m_MCTemp = value
            ' Row 0 becomes the Current of MCTemperaturaEpiBindingSource, which btnCurva_Click
            ' reads and writes by column name.
            MCTemperaturaEpiBindingSource.DataSource = m_MCTemp.Rows(0)
        End Set
    End Property

    Property MCContaminacionDifusa() As AQTDataSet.MC_ContaminacionDifusaDataTable
        Get
            Return m_MCContaDifusa
        End Get
        Set(ByVal value As AQTDataSet.MC_ContaminacionDifusaDataTable)
            m_MCContaDifusa = value
            dwContDifusa.AutoGenerateColumns = False
            dwContDifusa.DataSource = m_MCContaDifusa
        End Set
    End Property

    Property MCDCOxigeno() As AQTDataSet.DatosCalidadDataTable
        Get
            Return m_MCDCOxigeno
        End Get
        Set(ByVal value As AQTDataSet.DatosCalidadDataTable)
            m_MCDCOxigeno = value
            dwOxigeno.AutoGenerateColumns = False
            dwOxigeno.DataSource = m_MCDCOxigeno
        End Set
    End Property

    Property MC_Oxigeno() As AQTDataSet.MC_OxigenoDisueltoDataTable
        Get
            Return m_MCOxigeno
        End Get
        Set(ByVal value As AQTDataSet.MC_OxigenoDisueltoDataTable)
            m_MCOxigeno = value
            ' Row 0 becomes the Current of MCOxigenoDisueltoBindingSource, holding the two oxygen
            ' curve references used in btnCurva_Click.
            MCOxigenoDisueltoBindingSource.DataSource = m_MCOxigeno.Rows(0)
        End Set
    End Property

    Property MCContaArbitrarios() As AQTDataSet.MC_ContaminantesArbitrariosDataTable
        Get
            Return m_MCContaArbi
        End Get
        Set(ByVal value As AQTDataSet.MC_ContaminantesArbitrariosDataTable)
            m_MCContaArbi = value
            dwContaArbitrarios.AutoGenerateColumns = False
            dwContaArbitrarios.DataSource = m_MCContaArbi
        End Set
    End Property


    ''' <summary>
    ''' Reading the property copies txtNombre into NomElem every time, so the name is saved only
    ''' through this getter.
    ''' </summary>
    Property Escenario() As AQTDataSet.TAuxEscElemRow
        Get
            m_Escenario.NomElem = txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemRow)
            m_Escenario = value
            txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    ''' <summary>
    ''' Setting DataSource can raise SelectedValueChanged on cmbAcuiferos, which runs the handler
    ''' that filters m_AccElem.
    ''' </summary>
    WriteOnly Property Acuiferos() As AQTDataSet.TAuxEscElemDataTable

        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            m_Acuiferos = value
            cmbAcuiferos.DataSource = m_Acuiferos
        End Set
    End Property
    ''' <summary>
    ''' Only stored; the Elemento setter and cmbAcuiferos_SelectedValueChanged read it.
    ''' </summary>
    WriteOnly Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable

        Set(ByVal value As AQTDataSet.TAuxAccElemDataTable)
            m_AccElem = value
        End Set
    End Property

#Region " Eventos "

    ''' <summary>
    ''' Entering a read-only cell while the grid has focus sends Tab so the cursor skips it. The
    ''' focus test keeps programmatic CurrentCell changes, such as in Conduccion_Shown, from sending
    ''' keys. sender is used late bound, which relies on Option Strict being off.
    ''' </summary>
    Private Sub dwGrid_CellEnter(ByVal sender As Object, _
                          ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles dwCaudalMaximo.CellEnter, _
                    dwCaudalMinimo.CellEnter, _
                    dwOxigeno.CellEnter, _
                    dwContaArbitrarios.CellEnter, _
                    dwContDifusa.CellEnter

        If sender.rows(e.RowIndex).cells(e.ColumnIndex).readonly And _
            (sender.Focused = True) Then

            SendKeys.Send("{TAB}")
        End If

    End Sub

    ''' <summary>
    ''' Puts the cursor on column 1, row 0 of three grids; an exception from a grid lacking that
    ''' cell is caught and ignored.
    ''' </summary>
    Private Sub Conduccion_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Se asigna una posición inicial al cursor
        'No se porque en mi equipo no me funciona el asignar el valor por 
        'defecto en tiempo de diseño.
        Try
            Me.dwCaudalMaximo.CurrentCell = dwCaudalMaximo.Item(1, 0)
            Me.dwCaudalMinimo.CurrentCell = dwCaudalMinimo.Item(1, 0)
            Me.dwContDifusa.CurrentCell = dwContDifusa.Item(1, 0)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sends the selected curve of the matching combo to CurvasModulacion, opens it modally,
    ''' rebuilds all curve lists, clears references to deleted curves and, on Yes, assigns the
    ''' returned curve to the field tied to the button.
    ''' </summary>
    Private Sub btnCurva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCurvaTempEpi.Click, _
                btnCurvaVMRadiacion.Click, _
                btnCurvaVMFoto.Click, _
                btnM2HumRel.Click, _
                btnM2Nubosidad.Click, _
                btnM2RadSolar.Click, _
                btnM2TempAire.Click, _
                btnM2VelViento.Click

        ' The case choice below depends on the control names matching these strings exactly.
        Dim btn As Control = CType(sender, Control)

        Select Case btn.Name
            Case "btnCurvaVMRadiacion"
                CurvasModulacion.NumCurva = cmbVMRadiacion.SelectedValue

            Case "btnCurvaVMFoto"
                CurvasModulacion.NumCurva = cmbVMFoto.SelectedValue

            Case "btnCurvaTempEpi"
                CurvasModulacion.NumCurva = cmbTempEpi.SelectedValue

            Case "btnM2RadSolar"
                CurvasModulacion.NumCurva = cmbM2RadSolar.SelectedValue

            Case "btnM2TempAire"
                CurvasModulacion.NumCurva = cmbM2TempAire.SelectedValue

            Case "btnM2HumRel"
                CurvasModulacion.NumCurva = cmbM2HumRel.SelectedValue

            Case "btnM2Nubosidad"
                CurvasModulacion.NumCurva = cmbM2Nubosidad.SelectedValue

            Case "btnM2VelViento"
                CurvasModulacion.NumCurva = cmbM2VelViento.SelectedValue
        End Select
        ' Blocks until the curve dialog closes; everything after this depends on its NumCurva,
        ' CurvasBorradas and DialogResult.
        CurvasModulacion.ShowDialog()

        'Significa que los cambios han ocasionado que se borren curvas.
        'Limpiamos las referencias de estas curvas incoherentes.
        Dim numcurvas As New Generic.Dictionary(Of String, Integer)
        ' Selections are saved before the lists are replaced, since a new DataSource resets the
        ' combo's selection. CInt of an empty selection gives 0. The keys are the column names
        ' used further down.
        numcurvas.Add("ncVariacRadAtm", CInt(cmbVMRadiacion.SelectedValue))
        numcurvas.Add("ncVariacFotop", CInt(cmbVMFoto.SelectedValue))
        numcurvas.Add("numeroCurva", CInt(cmbTempEpi.SelectedValue))
        numcurvas.Add("ncHSW", CInt(cmbM2RadSolar.SelectedValue))
        numcurvas.Add("ncTaire", CInt(cmbM2TempAire.SelectedValue))
        numcurvas.Add("ncHumRel", CInt(cmbM2HumRel.SelectedValue))
        numcurvas.Add("ncNub", CInt(cmbM2Nubosidad.SelectedValue))
        numcurvas.Add("ncVelViento", CInt(cmbM2VelViento.SelectedValue))
        ' Reloading picks up curves added or deleted in the dialog.
        cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario()


        ' Restores each saved selection against the reloaded list.
        cmbVMRadiacion.SelectedValue = numcurvas("ncVariacRadAtm")
        cmbVMFoto.SelectedValue = numcurvas("ncVariacFotop")
        cmbTempEpi.SelectedValue = numcurvas("numeroCurva")
        cmbM2RadSolar.SelectedValue = numcurvas("ncHSW")
        cmbM2TempAire.SelectedValue = numcurvas("ncTaire")
        cmbM2HumRel.SelectedValue = numcurvas("ncHumRel")
        cmbM2Nubosidad.SelectedValue = numcurvas("ncNub")
        cmbM2VelViento.SelectedValue = numcurvas("ncVelViento")


        ' For each deleted curve number, every column of the current temperature or oxygen row
        ' that points at it is set to -1 together with its combo; with curve 4 deleted and ncTaire
        ' = 4, both ncTaire and cmbM2TempAire become -1.
        For Each crv As Integer In CurvasModulacion.CurvasBorradas
            If MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = crv Then
                cmbTempEpi.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncHSW") = crv Then
                cmbM2RadSolar.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncHSW") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncTaire") = crv Then
                cmbM2TempAire.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncTaire") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = crv Then
                cmbM2HumRel.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncNub") = crv Then
                cmbM2Nubosidad.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncNub") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = crv Then
                cmbM2VelViento.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = -1
            End If
            If MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = crv Then
                cmbVMFoto.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = -1
            End If
            If MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = crv Then
                cmbVMRadiacion.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = -1
            End If
        Next

        ' Yes means a curve was added, and NumCurva then holds its number. Only the field tied to
        ' the clicked button receives it.
        If CurvasModulacion.DialogResult = System.Windows.Forms.DialogResult.Yes Then
            'Añade una curva
            Select Case btn.Name
                'PROBLEMA: Si seleccionamos una curva en un elemento y a 
                'continuación la eliminamos se quedan enganchados
                Case "btnCurvaVMRadiacion"
                    cmbVMRadiacion.SelectedValue = CurvasModulacion.NumCurva
                    MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = CurvasModulacion.NumCurva

                Case "btnCurvaVMFoto"
                    cmbVMFoto.SelectedValue = CurvasModulacion.NumCurva
                    MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = CurvasModulacion.NumCurva

                Case "btnCurvaTempEpi"
                    cmbTempEpi.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = CurvasModulacion.NumCurva

                Case "btnM2RadSolar"
                    cmbM2RadSolar.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("ncHSW") = CurvasModulacion.NumCurva

                Case "btnM2TempAire"
                    cmbM2TempAire.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("ncTaire") = CurvasModulacion.NumCurva


                Case "btnM2HumRel"
                    cmbM2HumRel.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = CurvasModulacion.NumCurva

                Case "btnM2Nubosidad"
                    cmbM2Nubosidad.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("ncNub") = CurvasModulacion.NumCurva

                Case "btnM2VelViento"
                    cmbM2VelViento.SelectedValue = CurvasModulacion.NumCurva
                    MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = CurvasModulacion.NumCurva


            End Select
        End If

        ' Disposed only after NumCurva, CurvasBorradas and DialogResult have been read above.
        CurvasModulacion.Dispose()

    End Sub

    ''' <summary>
    ''' Keeps the diffuse-pollution grid visible only while simulation is checked; the
    ''' DatosGenerales setter applies the same rule when loading.
    ''' </summary>
    Private Sub chkSimula_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkSimula.CheckedChanged
        If chkSimula.Checked = True Then
            dwContDifusa.Visible = True
        Else
            dwContDifusa.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Attaching a handler replaces the grid's default error dialog. Context is a flag set, so the
    ''' And test shows the message only when the failure includes the Commit context; other data
    ''' errors produce no message.
    ''' </summary>
    Private Sub dwCaudalMinimo_DataError(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) _
            Handles dwContaArbitrarios.DataError, _
                    dwContDifusa.DataError, _
                    dwCaudalMaximo.DataError, _
                    dwCaudalMinimo.DataError, _
                    dwOxigeno.DataError
        'Usado para mostrar el mensaje de error en las celdas de las grillas en el
        'momento en que es editada la celda.
        If e.Context And DataGridViewDataErrorContexts.Commit Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' OK tells the caller to read the edited tables back through the properties.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        'Cuando apretemos aceptar cerrará el formulario y devolverá ok
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

#End Region
    ''' <summary>
    ''' Rebuilds the action list whenever the aquifer changes: no selection offers only the CodAcu
    ''' -1 actions, otherwise the -1 actions plus those of the chosen aquifer. The binding is
    ''' recreated after each DataSource change. Exceptions are caught, including the one raised when
    ''' this runs before m_AccElem is set.
    ''' </summary>
    Private Sub cmbAcuiferos_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferos.SelectedValueChanged
        Try
            If cmbAcuiferos.SelectedValue Is Nothing Then
                cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1")
                cmbAcciones.ValueMember = "CodAcElem"
                cmbAcciones.DataBindings.Clear()
                cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")
            Else
                ' The selected value is concatenated into the filter text, so selecting aquifer 5
                ' yields "CodAcu=-1 or CodAcu=5".
                cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1 or CodAcu=" & cmbAcuiferos.SelectedValue)
                cmbAcciones.ValueMember = "CodAcElem"
                cmbAcciones.DataBindings.Clear()
                cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")
            End If
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Passed directly to ConduccionToxicos1; nothing is kept in this form.
    ''' </summary>
    WriteOnly Property Contaminantes() As AQTDataSet.MCTX_DatosGeneralesDataTable
        Set(ByVal value As AQTDataSet.MCTX_DatosGeneralesDataTable)
            ConduccionToxicos1.Contaminantes = value
        End Set
    End Property
    ''' <summary>
    ''' Solidos, Toxicos and ToxicosInicial read and write straight through ConduccionToxicos1, so
    ''' their values live only there.
    ''' </summary>
    Property Solidos() As AQTDataSet.MCTX_SolidosSuspDataTable
        Get
            Return ConduccionToxicos1.Solidos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_SolidosSuspDataTable)
            ConduccionToxicos1.Solidos = value
        End Set
    End Property
    Property Toxicos() As AQTDataSet.MCTX_ToxicosDataTable
        Get
            Return ConduccionToxicos1.Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ToxicosDataTable)
            ConduccionToxicos1.Toxicos = value
        End Set
    End Property
    Property ToxicosInicial() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return ConduccionToxicos1.ToxicosInicial
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            ConduccionToxicos1.ToxicosInicial = value
        End Set
    End Property



End Class
