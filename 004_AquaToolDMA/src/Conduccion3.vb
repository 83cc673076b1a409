' Shows and edits one conduction element and its water-quality data, binding rows and tables
' handed in by the caller to controls and copying some control state back into those rows. The
' caller sets the list properties first: the Elemento setter filters m_AccElem and m_ParamControl,
' so AccionesElementales and ParamControl must already be set, and Acuiferos supplies the list
' that cmbAcuiferos is bound to. Reading DatosGenerales or Escenario writes radio-button, checkbox
' and name state into their rows, so they are read after btnAceptar closes the form with OK. The
' curve buttons open CurvasModulacion and keep the curve combos and the temperature and oxygen
' rows in step, while toxic data passes straight through to ConduccionToxicos1.
Imports AquaToolDMA.AQTDataSetTableAdapters
Imports AquaToolDMA.Aqtlib
Imports System.Windows.Forms

Public Class Conduccion3

    ''' <summary>
    ''' The setter rebinds every editing control to the new row; each binding collection is cleared
    ''' first because adding a second binding for the same control property throws.
    ''' </summary>
    Public Property Elemento() As AQTDataSet.ConduccionesRow
        Get
            Return m_Elemento
        End Get
        Set(ByVal value As AQTDataSet.ConduccionesRow)
            m_Elemento = value
            txtgtPriQMin.DataBindings.Clear()
            txtgtPriQMin.DataBindings.Add("text", m_Elemento, "gtPriQMin")
            txtNivelFallo.DataBindings.Clear()
            txtNivelFallo.DataBindings.Add("text", m_Elemento, "aNivelFallo")
            ' A null aquifer code becomes -1 so the combo binding has a value and the filter
            ' strings below get a number. For example, pCodAcuifInfilt = 7 gives "CodAcu=-1 or
            ' CodAcu=7", and -1 gives only the rows whose CodAcu is -1.
            If m_Elemento.IspCodAcuifInfiltNull Then
                m_Elemento.pCodAcuifInfilt = -1
            End If
            cmbAcuiferos.DataBindings.Clear()
            cmbAcuiferos.DataBindings.Add("selectedvalue", m_Elemento, "pCodAcuifInfilt")
            ' DataTable.Select returns an array of rows, which becomes the combo's list; the
            ' filter is built once here and rebuilt by cmbAcuiferos_SelectedValueChanged when the
            ' aquifer changes.
            cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1 or CodAcu=" & m_Elemento.pCodAcuifInfilt)
            cmbAcciones.ValueMember = "CodAcElem"
            cmbAcciones.DataBindings.Clear()
            cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")
            cmbParamControl.DataSource = m_ParamControl.Select("CodAcu=-1 or CodAcu=" & m_Elemento.pCodAcuifInfilt)
            cmbParamControl.DataBindings.Clear()
            cmbParamControl.ValueMember = "CodParCont"
            cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "pParControl")
            txtCoefReparto.DataBindings.Clear()
            txtCoefReparto.DataBindings.Add("text", m_Elemento, "coefRepConAcu")
        End Set
    End Property
    
    Private m_Elemento As AQTDataSet.ConduccionesRow
    ''' <summary>
    ''' Holds the last value given to ModelaTemp.
    ''' </summary>
    Private mModelaTemp As Integer
    Private m_CaudalMaximo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_CaudalMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_MCTemp As AQTDataSet.MC_TemperaturaDataTable
    Private m_DatosGenerales As AQTDataSet.MC_DGConduccionesDataTable
    Private m_MCDCOxigeno As AQTDataSet.DatosCalidadDataTable
    Private m_MCOxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable
    Private m_MCContaArbi As AQTDataSet.MC_ContaminantesArbitrariosDataTable
    Private m_MCContaDifusa As AQTDataSet.MC_ContaminacionDifusaDataTable
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    ''' <summary>
    ''' The aquifer list handed to Acuiferos, with its first row deleted, as shown in cmbAcuiferos.
    ''' </summary>
    Private m_Acuiferos As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' The action and control-parameter tables are only stored by their setters and then filtered
    ''' by CodAcu in Elemento and in the aquifer combo handler.
    ''' </summary>
    Private m_AccElem As AQTDataSet.TAuxAccElemDataTable
    Private m_ParamControl As AQTDataSet.TAuxParContDataTable
    Private _Contaminantes As AQTDataSet.MCTX_DatosGeneralesDataTable

    ''' <summary>
    ''' Values below 2 hide every direct child of tbTemperatura whose name contains "M2". Nothing
    ''' here makes them visible again, so a later value of 2 or more leaves them hidden.
    ''' </summary>
    Public Property ModelaTemp() As Integer
        Get
            Return mModelaTemp
        End Get
        Set(ByVal Value As Integer)
            mModelaTemp = Value
            If mModelaTemp < 2 Then
                For Each tmp As Control In tbTemperatura.Controls
                    If tmp.Name.Contains("M2") Then tmp.Visible = False
                Next

            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the table returned by general.OrdenarMesesDataset, and the getter returns
    ''' that result. The grid shows only the columns defined in the designer because auto-generation
    ''' is off.
    ''' </summary>
    Public Property CaudalMaximo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMaximo
        End Get
        Set(ByVal Value As AQTDataSet.TAuxMensualMedioDataTable)
            m_CaudalMaximo = general.OrdenarMesesDataset(Value)
            dwCaudalMaximo.AutoGenerateColumns = False
            dwCaudalMaximo.DataSource = m_CaudalMaximo
        End Set
    End Property
    ''' <summary>
    ''' Same handling as CaudalMaximo, for the minimum-flow grid.
    ''' </summary>
    Public Property CaudalMinimo() As AQTDataSet.TAuxMensualMedioDataTable
        Get
            Return m_CaudalMinimo
        End Get
        Set(ByVal Value As AQTDataSet.TAuxMensualMedioDataTable)
            m_CaudalMinimo = general.OrdenarMesesDataset(Value)
            dwCaudalMinimo.AutoGenerateColumns = False
            dwCaudalMinimo.DataSource = m_CaudalMinimo
        End Set
    End Property

    ''' <summary>
    ''' Only row 0 is bound, so the table needs at least one row, since Rows(0) on an empty table
    ''' throws. btnCurva_Click reads and writes curve numbers through this binding source, so it
    ''' must be set before a curve button is pressed.
    ''' </summary>
    Public Property MC_Temperatura() As AQTDataSet.MC_TemperaturaDataTable
        Get
            Return m_MCTemp
        End Get
        Set(ByVal Value As AQTDataSet.MC_TemperaturaDataTable)
            m_MCTemp = Value
            MCTemperaturaEpiBindingSource.DataSource = m_MCTemp.Rows(0)
        End Set
    End Property

    ''' <summary>
    ''' The getter first writes control state into row 0 and then returns the table, so every read
    ''' changes the data. rbSimu1 maps to 2, rbSimu2 to 0 and anything else (rbSimu3 or none) to 1;
    ''' Manning maps to FormHidraul 1 and anything else to 2.
    ''' </summary>
    Public Property DatosGenerales() As AQTDataSet.MC_DGConduccionesDataTable
        Get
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
            ' The binding source gets the row itself, so bound controls edit row 0 directly.
            MC_DGConduccionesBindingSource.DataSource = m_DatosGenerales.Rows(0)
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).SimulaContDifusa = True Then
                chkSimula.Checked = True
                dwContDifusa.Visible = True
            Else
                chkSimula.Checked = False
                dwContDifusa.Visible = False
            End If
            ' This is the reverse of the getter's mapping. A seSimula outside 0, 1 and 2 leaves
            ' the buttons as they were, and the getter then writes whatever those buttons map to.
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
            ' A null FormHidraul selects Manning, so a later read of the getter stores 1. A value
            ' other than 1 or 2 leaves both buttons unchanged.
            If CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).IsFormHidraulNull Then
                rbMetManning.Checked = True
                rbRelPotenciales.Checked = False
            Else
                Select Case CType(m_DatosGenerales.Rows(0), AQTDataSet.MC_DGConduccionesRow).FormHidraul
                    Case 1
                        rbMetManning.Checked = True
                        rbRelPotenciales.Checked = False
                    Case 2
                        rbMetManning.Checked = False
                        rbRelPotenciales.Checked = True
                End Select
            End If
        End Set
    End Property

    ''' <summary>
    ''' Grid table for the oxygen quality data; the grid edits the table passed in, and the getter
    ''' returns that same reference.
    ''' </summary>
    Public Property MCDCOxigeno() As AQTDataSet.DatosCalidadDataTable
        Get
            Return m_MCDCOxigeno
        End Get
        Set(ByVal Value As AQTDataSet.DatosCalidadDataTable)
            m_MCDCOxigeno = Value
            dwOxigeno.AutoGenerateColumns = False
            dwOxigeno.DataSource = m_MCDCOxigeno
        End Set
    End Property
    ''' <summary>
    ''' Binds row 0 only; btnCurva_Click reads and writes the ncVariacFotop and ncVariacRadAtm
    ''' columns of this row through MCOxigenoDisueltoBindingSource.
    ''' </summary>
    Public Property MC_Oxigeno() As AQTDataSet.MC_OxigenoDisueltoDataTable
        Get
            Return m_MCOxigeno
        End Get
        Set(ByVal Value As AQTDataSet.MC_OxigenoDisueltoDataTable)
            m_MCOxigeno = Value
            MCOxigenoDisueltoBindingSource.DataSource = m_MCOxigeno.Rows(0)
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the other grid properties: designer columns only, editing the table passed
    ''' in.
    ''' </summary>
    Public Property MCContaArbitrarios() As AQTDataSet.MC_ContaminantesArbitrariosDataTable
        Get
            Return m_MCContaArbi
        End Get
        Set(ByVal Value As AQTDataSet.MC_ContaminantesArbitrariosDataTable)
            m_MCContaArbi = Value
            dwContaArbitrarios.AutoGenerateColumns = False
            dwContaArbitrarios.DataSource = m_MCContaArbi
        End Set
    End Property

    ''' <summary>
    ''' The grid's visibility is driven by chkSimula, not by this setter.
    ''' </summary>
    Public Property MCContaminacionDifusa() As AQTDataSet.MC_ContaminacionDifusaDataTable
        Get
            Return m_MCContaDifusa
        End Get
        Set(ByVal Value As AQTDataSet.MC_ContaminacionDifusaDataTable)
            m_MCContaDifusa = Value
            dwContDifusa.AutoGenerateColumns = False
            dwContDifusa.DataSource = m_MCContaDifusa
        End Set
    End Property

    ''' <summary>
    ''' Fills all eight curve combos. Each combo gets the result of its own call; combos bound to
    ''' one shared list object through the same BindingContext would share a position and change
    ''' together.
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

    ''' <summary>
    ''' The getter copies txtNombre into NomElem before returning, so an edited name reaches the row
    ''' only when this getter is read.
    ''' </summary>
    Public Property Escenario() As AQTDataSet.TAuxEscElemRow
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
    ''' Deletes the table's first row before binding, which changes the caller's table: an added row
    ''' is removed, and any other row is marked Deleted and drops out of the default view. An empty
    ''' table makes Rows(0) throw.
    ''' </summary>
    Public WriteOnly Property Acuiferos() As AQTDataSet.TAuxEscElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxEscElemDataTable)
            m_Acuiferos = Value
            m_Acuiferos.Rows(0).Delete()
            cmbAcuiferos.DataSource = m_Acuiferos
        End Set
    End Property

    ''' <summary>
    ''' Only stored here; Elemento and the aquifer combo handler read it, so it is set before
    ''' Elemento.
    ''' </summary>
    Public WriteOnly Property AccionesElementales() As AQTDataSet.TAuxAccElemDataTable
        Set(ByVal Value As AQTDataSet.TAuxAccElemDataTable)
            m_AccElem = Value
        End Set
    End Property
    ''' <summary>
    ''' Also read by Elemento and the aquifer handler, so it is set first as well.
    ''' </summary>
    Public WriteOnly Property ParamControl() As AQTDataSet.TAuxParContDataTable
        Set(ByVal Value As AQTDataSet.TAuxParContDataTable)
            m_ParamControl = Value
        End Set
    End Property

    ''' <summary>
    ''' When a focused grid enters a read-only cell, a queued Tab moves the focus on, so runs of
    ''' read-only cells are skipped one Tab at a time. sender is Object, so Rows and Focused are
    ''' resolved by late binding.
    ''' </summary>
    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
        dwCaudalMaximo.CellEnter, dwCaudalMinimo.CellEnter, dwOxigeno.CellEnter, _
        dwContaArbitrarios.CellEnter, dwContDifusa.CellEnter
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Selects column 1 of row 0 in three grids. If one assignment throws, for example on a grid
    ''' with no rows, the exception is ignored and the remaining assignments are skipped; dwOxigeno
    ''' and dwContaArbitrarios are not touched.
    ''' </summary>
    Private Sub Conduccion1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Ponemos el foco en la primera celda editable del primer grid
        Try
            dwCaudalMaximo.CurrentCell = dwCaudalMaximo.Item(1, 0)
            dwCaudalMinimo.CurrentCell = dwCaudalMinimo.Item(1, 0)
            dwContDifusa.CurrentCell = dwContDifusa.Item(1, 0)
        Catch er As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Flow: preload the dialog with the clicked button's curve, show it modally, reload the curve
    ''' lists while keeping the current picks, clear references to deleted curves, then apply the
    ''' dialog's choice if it returns Yes. The button is identified by its Name, so renaming a
    ''' button in the designer requires changing both Select blocks.
    ''' </summary>
    Private Sub btnCurva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCurvaTempEpi.Click, btnCurvaVMFoto.Click, btnCurvaVMRadiacion.Click, _
           btnM2RadSolar.click, btnM2TempAire.Click, btnM2HumRel.Click, _
           btnM2Nubosidad.Click, btnM2VelViento.Click
        Select Case DirectCast(sender, System.Windows.Forms.Control).Name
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

        ' Blocks until the dialog closes; NumCurva, CurvasBorradas and DialogResult are all read
        ' afterwards and before Dispose at the end.
        CurvasModulacion.ShowDialog()

        'Guardamos la actual asignacion de curvas para deshacer
        Dim BackUpCurvas As New Dictionary(Of String, Integer)
        ' The snapshot is taken before the lists are reloaded because assigning a new DataSource
        ' resets each combo's selection. A combo with no selection gives Nothing, which is stored
        ' as 0 in this Integer dictionary.
        BackUpCurvas.Add("ncVariacRadAtm", cmbVMRadiacion.SelectedValue)
        BackUpCurvas.Add("ncVariacFotop", cmbVMFoto.SelectedValue)
        BackUpCurvas.Add("numeroCurva", cmbTempEpi.SelectedValue)
        BackUpCurvas.Add("ncHSW", cmbM2RadSolar.SelectedValue)
        BackUpCurvas.Add("ncTaire", cmbM2TempAire.SelectedValue)
        BackUpCurvas.Add("ncHumRel", cmbM2HumRel.SelectedValue)
        BackUpCurvas.Add("ncNub", cmbM2Nubosidad.SelectedValue)
        BackUpCurvas.Add("ncVelViento", cmbM2VelViento.SelectedValue)

        '' actualizamos la lista de curvas por si hay nuevas o borradas
        cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        ' Each combo again gets the result of its own call, as in ListaCurvasModulacion.
        cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario()

        'Restauramos asignacion de curvas
        cmbVMRadiacion.SelectedValue = BackUpCurvas("ncVariacRadAtm")
        ' Restores the values saved in the dictionary, whose keys are the column names of the
        ' bound rows.
        cmbVMFoto.SelectedValue = BackUpCurvas("ncVariacFotop")
        cmbTempEpi.SelectedValue = BackUpCurvas("numeroCurva")
        cmbM2RadSolar.SelectedValue = BackUpCurvas("ncHSW")
        cmbM2TempAire.SelectedValue = BackUpCurvas("ncTaire")
        cmbM2HumRel.SelectedValue = BackUpCurvas("ncHumRel")
        cmbM2Nubosidad.SelectedValue = BackUpCurvas("ncNub")
        cmbM2VelViento.SelectedValue = BackUpCurvas("ncVelViento")

        '' borramos las que no se usan
        For Each code As Integer In CurvasModulacion.CurvasBorradas
            If MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = code Then
                cmbTempEpi.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncHSW") = code Then
                cmbM2RadSolar.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncHSW") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncTaire") = code Then
                cmbM2TempAire.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncTaire") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = code Then
                cmbM2HumRel.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncNub") = code Then
                cmbM2Nubosidad.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncNub") = -1
            End If
            If MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = code Then
                cmbM2VelViento.SelectedValue = -1
                MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = -1
            End If

            If MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = code Then
                cmbVMFoto.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = -1
            End If
            If MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = code Then
                cmbVMRadiacion.SelectedValue = -1
                MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = -1
            End If

        Next

        ' This runs after the cleanup, so a curve chosen in the dialog overrides a -1 written by
        ' the loop in the same slot. Only the clicked button's combo and column change; any result
        ' other than Yes keeps the restored and cleaned assignments.
        Select Case CurvasModulacion.DialogResult
            Case Windows.Forms.DialogResult.Yes
                '' se ha cambiado la asignacion
                Select Case DirectCast(sender, System.Windows.Forms.Control).Name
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

        End Select

        ' Disposed only after every value it exposes has been read above.
        CurvasModulacion.Dispose()

    End Sub

    ''' <summary>
    ''' The same rule is applied by the DatosGenerales setter, whose change to chkSimula.Checked
    ''' also raises this handler.
    ''' </summary>
    Private Sub chkSimula_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSimula.CheckedChanged
        If chkSimula.Checked = True Then
            dwContDifusa.Visible = True
        Else
            dwContDifusa.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' A null selection limits both lists to the CodAcu = -1 rows and hides the action combo.
    ''' Otherwise the selected row's element type decides: only Acuifero, ZonaSaturada and
    ''' ZonaNoSaturada refilter and show it, for example value 7 gives "CodAcu=-1 or CodAcu=7".
    ''' Other types hide the action combo but keep the previous lists, and cmbParamControl stays
    ''' visible in every branch. Any exception is caught and ignored, leaving the combos as they
    ''' were.
    ''' </summary>
    Private Sub cmbAcuiferos_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAcuiferos.SelectedValueChanged
        Try
            If cmbAcuiferos.SelectedValue Is Nothing Then
                cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1")
                cmbAcciones.ValueMember = "CodAcElem"
                cmbAcciones.DataBindings.Clear()
                cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")
                cmbParamControl.DataSource = m_ParamControl.Select("CodAcu=-1")
                cmbParamControl.DataBindings.Clear()
                cmbParamControl.ValueMember = "CodParCont"
                cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "pParControl")

                lblAcciones.Visible = False
                cmbAcciones.Visible = False
            Else
                Dim acuifero As AQTDataSet.TAuxEscElemRow
                acuifero = CType(DirectCast(cmbAcuiferos.SelectedItem, DataRowView).Row, AQTDataSet.TAuxEscElemRow)
                Dim iTipoElemento As Integer
                ' A CodElemento of zero or less is not looked up and counts as Desconocido, which
                ' falls to Case Else.
                If acuifero.CodElemento > 0 Then
                    iTipoElemento = Main.AqtData.DameTipoElemento(acuifero.CodElemento)
                Else
                    iTipoElemento = Escenarios.IElemento.eTiposElemento.Desconocido
                End If
                Select Case iTipoElemento
                    Case Escenarios.IElemento.eTiposElemento.Acuifero, Escenarios.IElemento.eTiposElemento.ZonaSaturada, Escenarios.IElemento.eTiposElemento.ZonaNoSaturada
                        lblAcciones.Visible = True
                        cmbAcciones.Visible = True
                        cmbAcciones.DataSource = m_AccElem.Select("CodAcu=-1 or CodAcu=" & cmbAcuiferos.SelectedValue)
                        cmbAcciones.ValueMember = "CodAcElem"
                        cmbAcciones.DataBindings.Clear()
                        cmbAcciones.DataBindings.Add("selectedvalue", m_Elemento, "pAccElemInfilt")
                        cmbParamControl.DataSource = m_ParamControl.Select("CodAcu=-1 or CodAcu=" & cmbAcuiferos.SelectedValue)
                        cmbParamControl.DataBindings.Clear()
                        cmbParamControl.ValueMember = "CodParCont"
                        cmbParamControl.DataBindings.Add("selectedvalue", m_Elemento, "pParControl")
                    Case Else
                        lblAcciones.Visible = False
                        cmbAcciones.Visible = False
                End Select
            End If
        Catch er As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Having this handler replaces the grid's default error dialog. A message appears only when
    ''' the error context includes Commit; errors in other contexts pass silently.
    ''' </summary>
    Private Sub dwCaudalMinimo_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dwCaudalMinimo.DataError, dwCaudalMaximo.DataError, dwOxigeno.DataError, dwContaArbitrarios.DataError, dwContDifusa.DataError
        If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then
            MsgBox(My.Resources.msgValorNoValido, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Sets OK before closing so the caller can tell acceptance apart and then read the getters
    ''' that copy control state into rows.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    
    ''' <summary>
    ''' The toxic properties are passed through to ConduccionToxicos1, and this form keeps no copy
    ''' of them; Contaminantes has no getter.
    ''' </summary>
    Public WriteOnly Property Contaminantes() As AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable)
            ConduccionToxicos1.Contaminantes = value

        End Set
    End Property

    ''' <summary>
    ''' Get and set both act directly on ConduccionToxicos1.Solidos.
    ''' </summary>
    Public Property Solidos() As AquaToolDMA.AQTDataSet.MCTX_SolidosSuspDataTable
        Get
            Return ConduccionToxicos1.Solidos
        End Get
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_SolidosSuspDataTable)
            ConduccionToxicos1.Solidos = value

        End Set
    End Property

    ''' <summary>
    ''' Forwards to ConduccionToxicos1.Toxicos in both directions.
    ''' </summary>
    Public Property Toxicos() As AquaToolDMA.AQTDataSet.MCTX_ToxicosDataTable
        Get
            Return ConduccionToxicos1.Toxicos
        End Get
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_ToxicosDataTable)
            ConduccionToxicos1.Toxicos = value

        End Set
    End Property

    ''' <summary>
    ''' Forwards the initial toxic concentrations to and from ConduccionToxicos1.
    ''' </summary>
    Public Property ToxicosInicial() As AquaToolDMA.AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return ConduccionToxicos1.ToxicosInicial
        End Get
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_ConcentracionesDataTable)
            ConduccionToxicos1.ToxicosInicial = value

        End Set
    End Property

End Class
