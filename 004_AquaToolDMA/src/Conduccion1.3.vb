' Edits a conduction element in a dialog: it loads scenario modulation curves into eight combos,
' enables or disables inputs to match radio buttons and check boxes, and keeps grid focus off
' read-only cells. When a curve button is clicked it opens the CurvasModulacion dialog, then
' reloads every curve list and carries the chosen or cleared curve numbers into the current rows
' of MCTemperaturaEpiBindingSource and MCOxigenoDisueltoBindingSource. The Escenario property ties
' the row's NomElem to txtNombre in both directions. The toxic and solid tables are passed
' straight through to the ConduccionToxicos1 control. ListaCurvasModulacion has to run after the
' combos' SelectedValue bindings exist.
Partial Public Class Conduccion1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each combo gets its list from its own call to DameListaCurvasDeEscenario. The loop below
    ''' reads DataBindings("SelectedValue"), so each combo must already have that binding when this
    ''' runs.
    ''' </summary>
    Public Sub ListaCurvasModulacion()
        cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario()
        ' A curve that is no longer in the list (deleted in CurvasModulacion) is stored as -1, no
        ' curve; the binding's default DBNull does not fit the row's integer property.
        For Each Combo As ComboBox In {cmbVMFoto, cmbVMRadiacion, cmbTempEpi, cmbM2RadSolar, cmbM2HumRel, cmbM2Nubosidad, cmbM2TempAire, cmbM2VelViento}
            Combo.DataBindings("SelectedValue").DataSourceNullValue = -1
        Next
    End Sub

    ''' <summary>
    ''' Only stores the table in m_Indicadores; no code in this form reads it back.
    ''' </summary>
    Public WriteOnly Property ListaIndicadores() As AquaToolDMA.AQTDataSet.IndicAlarmaDataTable
        Set(ByVal eIndicadores As AquaToolDMA.AQTDataSet.IndicAlarmaDataTable)
            m_Indicadores = eIndicadores
        End Set
    End Property
    ''' <summary>
    ''' Each read first copies txtNombre into NomElem, so callers get the name as edited. The setter
    ''' fills the box from the row, so a row must be assigned before the getter is used.
    ''' </summary>
    Public Property Escenario() As AquaToolDMA.AQTDataSet.TAuxEscElemRow
        Get
            'actualizamos el nombre
            m_Escenario.NomElem = Me.txtNombre.Text
            Return m_Escenario
        End Get
        Set(ByVal Value As AquaToolDMA.AQTDataSet.TAuxEscElemRow)
            m_Escenario = Value
            Me.txtNombre.Text = m_Escenario.NomElem
        End Set
    End Property

    ''' <summary>
    ''' Any change in the cost group runs the rbCoste3 handler, because only rbCoste3's state
    ''' decides whether the flow cost box is editable.
    ''' </summary>
    Private Sub rbCoste1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCoste1.CheckedChanged
        rbCoste3_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Routed to the same handler as rbCoste1 for the same reason.
    ''' </summary>
    Private Sub rbCoste2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCoste2.CheckedChanged
        rbCoste3_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' txtgtCosteFlujo is enabled only while option 3 is checked and disabled for every other
    ''' option.
    ''' </summary>
    Private Sub rbCoste3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCoste3.CheckedChanged
        If Me.rbCoste3.Checked Then
            Me.txtgtCosteFlujo.Enabled = True
        Else
            Me.txtgtCosteFlujo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Both radio buttons share one rule, which rbLimitado's state decides.
    ''' </summary>
    Private Sub rbIlimitado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbIlimitado.CheckedChanged
        rbLimitado_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The annual maximum volume and its two flow-mode options are editable only in limited mode.
    ''' </summary>
    Private Sub rbLimitado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLimitado.CheckedChanged
        If Me.rbLimitado.Checked Then
            Me.txtVMaxAnual.Enabled = True
            'caudal máximo anual
            Me.rbCaudalAnual.Enabled = True
            Me.rbCaudalAnualMensual.Enabled = True
        Else
            Me.txtVMaxAnual.Enabled = False
            'caudal máximo anual
            Me.rbCaudalAnual.Enabled = False
            Me.rbCaudalAnualMensual.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by five grids. When a read-only cell is entered while the grid has focus, Tab is sent
    ''' so the cursor jumps to the next cell.
    ''' </summary>
    Private Sub dwGrid_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles _
        dwCaudalMinimo.CellEnter, _
        dwCaudalMaximo.CellEnter, _
        dwOxigeno.CellEnter, _
         dwContaArbitrarios.CellEnter, _
         dwContDifusa.CellEnter
        ' The Focused test stops keys being sent when CurrentCell is set in code without focus, as
        ' in the Shown handler. sender is late-bound as a grid.
        If sender.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly And sender.Focused = True Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Conduccion1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' ponemos el CurrentCell en la primera celda válida
        Try
            ' Column 1 of row 0 is made current in each grid. If a grid lacks that cell the
            ' indexer throws, the grids after it are skipped, and the form still opens.
            Me.dwCaudalMaximo.CurrentCell = Me.dwCaudalMaximo(1, 0)
            Me.dwCaudalMinimo.CurrentCell = Me.dwCaudalMinimo(1, 0)
            Me.dwContDifusa.CurrentCell = Me.dwContDifusa(1, 0)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shared by all eight curve buttons. The clicked button decides which combo seeds the dialog
    ''' and which row field receives the curve the user picks.
    ''' </summary>
    Private Sub btnCurva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    btnCurvaVMRadiacion.Click, _
    btnCurvaTempEpi.Click, _
    btnCurvaVMFoto.Click, _
    btnM2RadSolar.Click, _
    btnM2TempAire.Click, _
    btnM2VelViento.Click, _
    btnM2Nubosidad.Click, _
    btnM2HumRel.Click

        ' The match is on the control's Name string, so a renamed button matches no Case. NumCurva
        ' then keeps whatever value it already had.
        Select Case CType(sender, Control).Name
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
        ' Any exception from here on is caught without a message, and Dispose below is then not
        ' reached.
        Try
            ' Blocks until the dialog closes. The dialog may add or delete curves, so the lists
            ' loaded before it opened can be out of date.
            CurvasModulacion.ShowDialog()
            ' The keys match the row field names used below. The eight current selections are kept
            ' because assigning a new DataSource resets what a combo shows.
            Dim miLista As New Generic.Dictionary(Of String, Integer)
            miLista.Add("ncVariacRadAtm", cmbVMRadiacion.SelectedValue)
            miLista.Add("ncVariacFotop", cmbVMFoto.SelectedValue)
            miLista.Add("numeroCurva", cmbTempEpi.SelectedValue)

            miLista.Add("ncHSW", cmbM2RadSolar.SelectedValue)
            miLista.Add("ncTaire", cmbM2TempAire.SelectedValue)
            miLista.Add("ncHumRel", cmbM2HumRel.SelectedValue)
            miLista.Add("ncNub", cmbM2Nubosidad.SelectedValue)
            miLista.Add("ncVelViento", cmbM2VelViento.SelectedValue)


            ' Reloads every combo so curves added or deleted in the dialog show up in the lists.
            cmbVMFoto.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbVMRadiacion.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbTempEpi.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbM2RadSolar.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbM2TempAire.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbM2HumRel.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbM2Nubosidad.DataSource = Main.AqtData.DameListaCurvasDeEscenario
            cmbM2VelViento.DataSource = Main.AqtData.DameListaCurvasDeEscenario

            ' Puts back the selections saved before the reload.
            cmbVMRadiacion.SelectedValue = miLista("ncVariacRadAtm")
            cmbVMFoto.SelectedValue = miLista("ncVariacFotop")
            cmbTempEpi.SelectedValue = miLista("numeroCurva")

            cmbM2RadSolar.SelectedValue = miLista("ncHSW")
            cmbM2TempAire.SelectedValue = miLista("ncTaire")
            cmbM2HumRel.SelectedValue = miLista("ncHumRel")
            cmbM2Nubosidad.SelectedValue = miLista("ncNub")
            cmbM2VelViento.SelectedValue = miLista("ncVelViento")

            Dim numCurva As Integer
            ' For each deleted curve number, every one of the eight fields is checked in the two
            ' current rows. Each match is set to -1 in both the combo and the row, so the row is
            ' correct without waiting for the binding to push the value.
            For Each numCurva In CurvasModulacion.CurvasBorradas
                ' Current is read late-bound as a data row view, indexed by column name.
                If MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = numCurva Then
                    cmbTempEpi.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("numeroCurva") = -1
                End If
                If MCTemperaturaEpiBindingSource.Current.item("ncHSW") = numCurva Then
                    cmbM2RadSolar.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("ncHSW") = -1
                End If
                If MCTemperaturaEpiBindingSource.Current.item("ncTaire") = numCurva Then
                    cmbM2TempAire.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("ncTaire") = -1
                End If
                If MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = numCurva Then
                    cmbM2HumRel.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("ncHumRel") = -1
                End If
                If MCTemperaturaEpiBindingSource.Current.item("ncNub") = numCurva Then
                    cmbM2Nubosidad.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("ncNub") = -1
                End If
                If MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = numCurva Then
                    cmbM2VelViento.SelectedValue = -1
                    MCTemperaturaEpiBindingSource.Current.item("ncVelViento") = -1
                End If

                ' The two oxygen curve fields live in a separate binding source from the six
                ' temperature fields above.
                If MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = numCurva Then
                    cmbVMFoto.SelectedValue = -1
                    MCOxigenoDisueltoBindingSource.Current.item("ncVariacFotop") = -1
                End If
                If MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = numCurva Then
                    cmbVMRadiacion.SelectedValue = -1
                    MCOxigenoDisueltoBindingSource.Current.item("ncVariacRadAtm") = -1
                End If
            Next

            ' Only a Yes result applies the dialog's NumCurva; any other result keeps the restored
            ' selections. Example: btnM2TempAire with Yes and NumCurva 7 sets cmbM2TempAire to 7
            ' and the current MCTemperaturaEpi row's ncTaire to 7.
            Select Case CurvasModulacion.DialogResult
                Case Windows.Forms.DialogResult.Yes
                    Select Case CType(sender, Control).Name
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

            ' Disposed only after DialogResult, NumCurva and CurvasBorradas have been read.
            CurvasModulacion.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The diffuse contamination grid is visible only while simulation is checked.
    ''' </summary>
    Private Sub chkSimula_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSimula.CheckedChanged
        If Me.chkSimula.Checked = True Then
            Me.dwContDifusa.Visible = True

        Else
            Me.dwContDifusa.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by five grids. Only errors raised while committing a value show the invalid-value
    ''' message; errors in other contexts, such as display, are ignored without a message.
    ''' </summary>
    Private Sub dwCaudalMinimo_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles _
    dwCaudalMaximo.DataError, _
    dwCaudalMinimo.DataError, _
    dwOxigeno.DataError, _
    dwContaArbitrarios.DataError, _
    dwContDifusa.DataError
        ' Context is a flag set, so the And keeps only the Commit bit, and a non-zero result
        ' counts as True.
        If (e.Context And DataGridViewDataErrorContexts.Commit) Then
            MsgBox(My.Resources.msgValorNoValido, vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' MostrarIndicadores(True) returns the id of the indicator it produced. The list is reloaded
    ''' before selecting, so that id can be found in the combo.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Dim idIndic As Integer
        idIndic = Main.MostrarIndicadores(True)
        'refrescamos la lista de indicadores
        Me.cmbIndicadores.DataSource = Main.AqtData.DameListaIndicadores
        Me.cmbIndicadores.SelectedValue = idIndic
        ' Writes the id straight into the element as well, not only through the combo.
        m_Elemento.gtIndAlarma = idIndic
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' MsgBoxResult.Ok and DialogResult.OK share the value 1, so the form returns OK to whoever
        ' showed it.
        Me.DialogResult = MsgBoxResult.Ok
        Me.Close()
    End Sub

    ''' <summary>
    ''' The per-section cost grid is editable only while user-defined cost is chosen.
    ''' </summary>
    Private Sub rbCosteUsuario_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCosteUsuario.CheckedChanged
        If Me.rbCosteUsuario.Checked Then
            Me.dwCosteTramo.Enabled = True
        Else
            Me.dwCosteTramo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each band's upper limit becomes the lower bound in the next band's label. Example: typing 25
    ''' in txtOP_N1 makes lblNivel2 read "Entre 25% y".
    ''' </summary>
    Private Sub txtOP_N1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N1.TextChanged
        Me.lblNivel2.Text = String.Format("Entre {0}% y", sender.text)
    End Sub

    ''' <summary>
    ''' Same chain as above, from band 2 to band 3's label.
    ''' </summary>
    Private Sub txtOP_N2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N2.TextChanged
        Me.lblNivel3.Text = String.Format("Entre {0}% y", sender.text)
    End Sub

    ''' <summary>
    ''' Last link in the chain, from band 3 to band 4's label.
    ''' </summary>
    Private Sub txtOP_N3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOP_N3.TextChanged
        Me.lblNivel4.Text = String.Format("Entre {0}% y", sender.text)
    End Sub

    ''' <summary>
    ''' Passed straight on to ConduccionToxicos1, and write-only here. The form keeps no copy of its
    ''' own.
    ''' </summary>
    Public WriteOnly Property Contaminantes() As AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable
        Set(ByVal value As AquaToolDMA.AQTDataSet.MCTX_DatosGeneralesDataTable)
            ConduccionToxicos1.Contaminantes = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes pass through to ConduccionToxicos1, so the form and the control always see
    ''' the same table.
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
    ''' The same pass-through for the toxics table.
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
    ''' The same pass-through for the initial concentrations table.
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
