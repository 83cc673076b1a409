' Menu handlers on the main form that act on the open model database: editing water-quality
' parameters, writing the input files for the two external simulation programs, running those
' programs, marking a node as the final node, and opening attachments and result text files.
' Nearly every handler first requires a non-empty AqtData.praBaseDatos and otherwise shows the
' same information message. Handlers that change data set AqtData.SinCambios to False. The two run
' handlers switch the process's current directory to the scenario folder around the external run
' and restore it on both the success and failure paths. The quality-run handler reuses the
' quality-parameters handler and then reads the result that dialog kept.
Imports System.IO
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "popup menusimges"
#End Region
#Region "popup menugescal"
#End Region

    ''' <summary>
    ''' Loads the quality dialog with the current tables and, on OK, saves them. Contaminants and
    ''' toxics added or deleted in the dialog first get per-element rows created or their rows
    ''' removed, so the element tables match the new lists.
    ''' </summary>
    Private Sub mnuCalidadParametros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalidadParametros.Click
        If AqtData.praBaseDatos <> "" Then
            Dim DtsContaminantesEsp As AQTDataSet.MCDatosGeneralesContaminantesDataTable
            Dim ContaminantesOrdenUno As AQTDataSet.TAuxEscElemRow
            Dim IdContaminante As Integer
            Dim ContaminanteEliminado As AQTDataSet.MCDatosGeneralesContaminantesRow
            Dim DtsTxDatosGenerales As AQTDataSet.MCTX_DatosGeneralesDataTable
            Dim ListaElem As AQTDataSet.TAuxEscElemRow
            Dim IdTXContaminante As Integer
            Dim TxContaminanteEliminado As AQTDataSet.MCTX_DatosGeneralesRow
            AqtData.SinCambios = False
            OpcionesCalidad.DatosGenerales = AqtData.DameDatosGeneralesCalidad()
            OpcionesCalidad.Contaminantes = AqtData.CalidadDameContaminantesEspecificos()
            OpcionesCalidad.ArchivosSimulacion = AqtData.DameCalidadArchivosSimulacion()
            OpcionesCalidad.DatosGeneralesToxicos = AqtData.CalidadDameDatosGeneralesToxicos()
            ' Cancel is shown here, so this dialog can be closed without saving anything.
            OpcionesCalidad.Cancel_Button.Visible = True
            If (OpcionesCalidad.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                AqtData.UpdateDatosGeneralesCalidad(OpcionesCalidad.DatosGenerales)
                AqtData.UpdateCalidadArchivosSimulacion(OpcionesCalidad.ArchivosSimulacion)
                'Procesa el cambio en contaminantes
                DtsContaminantesEsp = OpcionesCalidad.Contaminantes
                ' GetChanges returns Nothing when no row is in the requested state, so the loop
                ' runs only if something was added.
                If Not IsNothing(DtsContaminantesEsp.GetChanges(DataRowState.Added)) Then
                    For Each ContaminanteAnadido As AQTDataSet.MCDatosGeneralesContaminantesRow In DtsContaminantesEsp.GetChanges(DataRowState.Added).Rows()
                        ' Every added contaminant is crossed with every element in the first-order
                        ' list. For example, 2 new contaminants and 5 elements give 10 passes, and
                        ' each pass creates rows according to the element's type code.
                        For Each ContaminantesOrdenUno In AqtData.DameListaElemContaPrimerOrden()
                            Select Case ContaminantesOrdenUno.CodTipoElem
                                Case 110, 111, 114
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 113, 117
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 116
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 115
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 112
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                ' These codes get arbitrary-contaminant and diffuse-pollution rows
                                ' but no initial-condition rows. Code 12 gets all three kinds of
                                ' row.
                                Case 50, 51, 52
                                    AqtData.NewMC_ContaminantesArbitrariosRowsB(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                    AqtData.NewMC_ContaminacionDifusaRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                ' Codes 53 and 54 are matched on purpose and create nothing. Any
                                ' code not listed is skipped in the same way.
                                Case 53
                                Case 54
                                Case 12
                                    AqtData.NewMC_ContaminantesArbitrariosRowsB(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                    AqtData.NewMC_CondInicialRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                    AqtData.NewMC_ContaminacionDifusaRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 90
                                    AqtData.NewMC_DepuracionRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                                Case 40
                                    AqtData.NewMC_DepuracionRowsA(ContaminantesOrdenUno.CodElemento, ContaminanteAnadido.IdCont)
                            End Select
                        Next
                    Next
                End If
                If Not IsNothing(DtsContaminantesEsp.GetChanges(DataRowState.Deleted)) Then
                    For Each ContaminanteEliminado In DtsContaminantesEsp.GetChanges(DataRowState.Deleted).Rows()
                        ' A deleted row exposes only its Original version, and reading the current
                        ' value would throw. The id is therefore taken from Original.
                        IdContaminante = ContaminanteEliminado.Item("idCont", DataRowVersion.Original)
                        AqtData.BorrarContaminanteMCCondIni(IdContaminante)
                        AqtData.BorrarContaminanteMCDepuracion(IdContaminante)
                        AqtData.BorrarContaminanteMCCargaDifusa(IdContaminante)
                        AqtData.BorrarContaminanteMC1erOrden(IdContaminante)
                    Next
                End If
                ' The added and deleted rows are read above, before this save, while their row
                ' states still mark them.
                AqtData.UpdateCalidadContaminantes(OpcionesCalidad.Contaminantes)
                'Procesa el cambio en tóxicos
                DtsTxDatosGenerales = OpcionesCalidad.DatosGeneralesToxicos
                If Not IsNothing(DtsTxDatosGenerales.GetChanges(DataRowState.Added)) Then
                    ' Toxics are crossed with the full element list, not the first-order list used
                    ' for contaminants.
                    For Each TxContaminanteAnadido As AQTDataSet.MCTX_DatosGeneralesRow In DtsTxDatosGenerales.GetChanges(DataRowState.Added).Rows()
                        For Each ListaElem In AqtData.DameListaElementos()
                            Select Case ListaElem.CodTipoElem
                                Case 110, 111, 114
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 113, 117
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 116
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 115
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 112
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 50, 51, 52
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                    ' Suspended-solids rows are created only when the added toxic
                                    ' has IdCont 1. Adding toxics 1 and 2 to a type-12 element
                                    ' creates those rows once, and concentration and toxic rows
                                    ' twice.
                                    If TxContaminanteAnadido.IdCont = 1 Then
                                        AqtData.NewMCTX_SolidosSuspRows(ListaElem.CodElemento)
                                    End If
                                    AqtData.NewMCTX_ToxicosRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 12
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                    If TxContaminanteAnadido.IdCont = 1 Then
                                        AqtData.NewMCTX_SolidosSuspRows(ListaElem.CodElemento)
                                    End If
                                    AqtData.NewMCTX_ToxicosRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 90
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                                Case 40
                                    AqtData.NewMCTX_ConcentracionesRows(ListaElem.CodElemento, TxContaminanteAnadido.IdCont)
                            End Select

                        Next
                    Next
                End If
                If Not IsNothing(DtsTxDatosGenerales.GetChanges(DataRowState.Deleted)) Then
                    For Each TxContaminanteEliminado In DtsTxDatosGenerales.GetChanges(DataRowState.Deleted).Rows()
                        IdTXContaminante = TxContaminanteEliminado.Item("idCont", DataRowVersion.Original)
                        AqtData.BorrarContaminanteConcentracionesToxicos(IdTXContaminante)
                    Next
                End If
                AqtData.UpdateDatosGeneralesToxicos(OpcionesCalidad.DatosGeneralesToxicos)
            End If
            ' The diagram is repainted whether the dialog was accepted or cancelled.
            chVisor.Repintar()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnuGesCalCrearArchivosDeDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGesCalCrearArchivosDeDatos.Click
        If AqtData.praBaseDatos <> "" Then
            Dim EscGesCal As New AQTEscrituraDatos.EscrituraGescal
            AqtData.SinCambios = False
            ' Writes the quality model's data files for the current database and scenario. The
            ' writer is disposed straight after.
            EscGesCal.GenerarDatosGesCal(AqtData.praBaseDatos, AqtData.praCodEscenario)
            EscGesCal.Dispose()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnuSimGesCrearArchivosDeDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSimGesCrearArchivosDeDatos.Click
        If AqtData.praBaseDatos <> "" Then
            Dim EscSimges As New AQTEscrituraDatos.simges
            Dim StrError As String
            AqtData.SinCambios = False
            ' An empty return string means the files were written. Any other text is shown as a
            ' critical error.
            StrError = EscSimges.EscribeSimges(AqtData.praBaseDatos, AqtData.praCodEscenario)
            If StrError <> "" Then
                MsgBox(StrError, MsgBoxStyle.Critical)
            End If
            EscSimges.Dispose()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub


    ''' <summary>
    ''' Opens the project dialog in edit mode on the current scenario. On OK it saves the scenario,
    ''' then disposes the element forms listed below, with the wait cursor shown over the save and
    ''' the disposals.
    ''' </summary>
    Private Sub mnuSimGesParametros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSimGesParametros.Click
        If AqtData.praBaseDatos <> "" Then
            AqtData.SinCambios = False
            My.Forms.NuevoProyecto.Editar = True
            My.Forms.NuevoProyecto.Escenario = AqtData.DameEscenarioActual
            If (My.Forms.NuevoProyecto.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Me.Cursor = Cursors.WaitCursor
                AqtData.UpdateEscenario(My.Forms.NuevoProyecto.Escenario)
                Acuifero1.Dispose()
                Acuifero4.Dispose()
                Acuifero11.Dispose()
                Acuifero7.Dispose()
                Aportacion.Dispose()
                BombeoAdicional.Dispose()
                CentralHidro.Dispose()
                Conduccion1.Dispose()
                Conduccion2.Dispose()
                Conduccion3.Dispose()
                Demanda.Dispose()
                Embalse.Dispose()
                Nudo.Dispose()
                Recarga.Dispose()
                Retorno.Dispose()
                Toma.Dispose()
                Me.Cursor = Cursors.Default
                chVisor.Repintar()
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub


    ''' <summary>
    ''' Edits the scenario, saves it with TipoModelo 1, writes the simulation files, and runs
    ''' simges.exe from the application folder. The scenario folder is the current directory
    ''' throughout.
    ''' </summary>
    Private Sub mnuEjecutarSimges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEjecutarSimges.Click

        Dim EscSimges As AQTEscrituraDatos.simges
        Dim StrError As String
        Dim StrPathActual As String

        If AqtData.praBaseDatos <> "" Then
            AqtData.SinCambios = False
            My.Forms.NuevoProyecto.Editar = True
            'Modelo por defecto
            My.Forms.NuevoProyecto.Escenario = AqtData.DameEscenarioActual
            If (My.Forms.NuevoProyecto.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Try
                    'Poner el modelo seleccionado
                    My.Forms.NuevoProyecto.Escenario.TipoModelo = 1
                    AqtData.UpdateEscenario(My.Forms.NuevoProyecto.Escenario)

                    'Cambia el directorio por defecto de la b.d. para crear o editar sin problemas, luego se cambia al directorio anterior
                    StrPathActual = Directory.GetCurrentDirectory
                    ' The original directory is saved first so that every exit below can return to
                    ' it.
                    Directory.SetCurrentDirectory(AqtData.praPathBaseDatos + AqtData.praPathEscenario)

                    'Genera los archivos de datos
                    EscSimges = New AQTEscrituraDatos.simges
                    StrError = EscSimges.EscribeSimges(AqtData.praBaseDatos, AqtData.praCodEscenario)
                    ' This early exit skips the cleanup at the end of the Try, so the directory is
                    ' restored and the writer disposed here.
                    If StrError <> "" Then
                        MsgBox(StrError, MsgBoxStyle.Critical)
                        Directory.SetCurrentDirectory(StrPathActual)
                        EscSimges.Dispose()
                        Exit Sub
                    End If

                    'Ejecutar
                    Shell(Chr(34) + My.Application.Info.DirectoryPath + "\simges.exe" + Chr(34), AppWinStyle.NormalFocus, True, 60000)
                    Directory.SetCurrentDirectory(StrPathActual)

                    EscSimges.Dispose()
                Catch ex As Exception
                    ' StrPathActual is still Nothing if the failure happened before it was
                    ' assigned, for example in UpdateEscenario, so the directory is restored only
                    ' when it was saved.
                    If StrPathActual IsNot Nothing Then
                        Directory.SetCurrentDirectory(StrPathActual)
                    End If
                    ' EscSimges is Nothing if the failure came before it was constructed.
                    If EscSimges IsNot Nothing Then
                        EscSimges.Dispose()
                    End If
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub


    Private Sub mnuEjecutarGesCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEjecutarGesCal.Click

        If AqtData.praBaseDatos <> "" Then

            ' The scenario row is fetched before the dialog runs. It is this row that is later
            ' saved with the new model type.
            Dim EscenarioActual As AQTDataSet.EscenarioRow = AqtData.DameEscenarioActual()
            ' The dialog is shown and its data saved as from the quality parameters menu, so added or
            ' deleted contaminants and toxics also get or lose their per-element rows.
            mnuCalidadParametros_Click(sender, e)
            ' The form keeps its DialogResult after ShowDialog returns, so this reads how the user
            ' closed the dialog inside the call above. Cancel ends the handler without running
            ' anything.
            If (OpcionesCalidad.DialogResult = Windows.Forms.DialogResult.OK) Then
                ' Captured before the Try, so the Catch can always restore it.
                Dim StrPathActual As String = Directory.GetCurrentDirectory
                Try
                    ' The scenario is saved with 6 before the run.
                    EscenarioActual.TipoModelo = 6
                    AqtData.UpdateEscenario(EscenarioActual)
                    'Cambia el directorio por defecto de la b.d. para crear o editar sin problemas, luego se cambia al directorio anterior
                    Dim EscGesCal As New AQTEscrituraDatos.EscrituraGescal
                    ' Unlike the simulation run, the files are written before the directory
                    ' change. Only the executable runs with the scenario folder as its working
                    ' directory.
                    EscGesCal.GenerarDatosGesCal(AqtData.praBaseDatos, AqtData.praCodEscenario)
                    Directory.SetCurrentDirectory(AqtData.praPathBaseDatos + AqtData.praPathEscenario)
                    ' Same 60-second wait and path quoting as the simulation run.
                    Shell(Chr(34) + My.Application.Info.DirectoryPath + "\gescal.exe" + Chr(34), AppWinStyle.NormalFocus, True, 60000)
                    Directory.SetCurrentDirectory(StrPathActual)
                    EscGesCal.Dispose()
                Catch ex As Exception
                    Directory.SetCurrentDirectory(StrPathActual)
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
            chVisor.Repintar()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the Edit menu opens. It enables the final-node item only when the element
    ''' selected in the diagram has type 10. Without a model, the message appears on every opening.
    ''' </summary>
    Private Sub EditarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarToolStripMenuItem.DropDownOpening
        If AqtData.praBaseDatos <> "" Then
            If chVisor.AxEsquema1.TipoElemento = 10 Then
                mnuNudoFinal.Enabled = True
            Else
                mnuNudoFinal.Enabled = False
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub mnuAsiganarNudoFinal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAsiganarNudoFinal.Click

        If AqtData.praBaseDatos <> "" Then
            ' A positive result for the selected element blocks the assignment with a warning, and
            ' nothing is changed.
            If AqtData.DameNudoOrigen(chVisor.AxEsquema1.CodigoElemento) > 0 Then
                MsgBox(My.Resources.msgNudoFinalNoValido, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            AqtData.SinCambios = False
            ' The diagram element and its database row are given the same name and number 0, then
            ' the diagram file is saved so both stay in step.
            chVisor.AxEsquema1.NombreElemento = "Nudo Final"
            chVisor.AxEsquema1.NumeroPantallaElemento = 0
            Dim drEscElemRow As AQTDataSet.TAuxEscElemRow
            drEscElemRow = AqtData.DameEscElemRow(chVisor.AxEsquema1.CodigoElemento)
            drEscElemRow.NomElem = "Nudo Final"
            drEscElemRow.NumUser = 0
            AqtData.UpdateEscElemRow(drEscElemRow)
            chVisor.GuardarArchivo()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub
    Private Sub mnuDesasignarNudoFinal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuDesasignarNudoFinal.Click

        If AqtData.praBaseDatos <> "" Then
            AqtData.SinCambios = False
            Dim NumUser As Integer
            ' The node gets the next free user number after the highest one. If the highest is 7,
            ' the node becomes "Nudo nº 8" with NumUser 8 in both the diagram and the row.
            NumUser = AqtData.DameNudoMaximo() + 1
            chVisor.AxEsquema1.NombreElemento = "Nudo nº " & NumUser
            chVisor.AxEsquema1.NumeroPantallaElemento = NumUser
            Dim drEscElemRow As AQTDataSet.TAuxEscElemRow
            drEscElemRow = AqtData.DameEscElemRow(chVisor.AxEsquema1.CodigoElemento)
            drEscElemRow.NomElem = "Nudo nº " & NumUser
            drEscElemRow.NumUser = NumUser
            AqtData.UpdateEscElemRow(drEscElemRow)
            chVisor.GuardarArchivo()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If

    End Sub
    ''' <summary>
    ''' The CodElemento argument is not used. The attachment is looked up for the element currently
    ''' selected in the diagram.
    ''' </summary>
    Private Sub chVisor_AdjuntarVer(ByVal CodElemento As Integer) Handles chVisor.AdjuntarVer
        If AqtData.praBaseDatos <> "" Then
            If chVisor.AxEsquema1.CodigoElemento > 0 Then
                Try
                    Dim TablaArchivas As AQTDataSet.TAuxInfoAnexDataTable
                    TablaArchivas = AqtData.DameAdjuntarArchivo(chVisor.AxEsquema1.CodigoElemento)
                    If TablaArchivas.Rows.Count > 0 Then
                        ' Only the first attachment row is opened, through the shell's file
                        ' association for its path. Failures such as a missing file are caught and
                        ' shown.
                        System.Diagnostics.Process.Start(CType(TablaArchivas.Rows(0), AquaToolDMA.AQTDataSet.TAuxInfoAnexRow).Archivo)
                    Else
                        MsgBox(My.Resources.msgNoHayAdjunto, MsgBoxStyle.Information)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                MsgBox(My.Resources.msgDebeSeleccionarUnElemento, MsgBoxStyle.Information)
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' One handler serves five view items and picks the file by the clicking item's late-bound
    ''' Name. This handler does not check for an open model. An empty file table or a bad path fails
    ''' inside the Try and is reported there.
    ''' </summary>
    Private Sub mnuVerSimGes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuVerEcoDeDatos.Click, mnuVerDatosAportaciones.Click, mnuVerResumenDeResultados.Click, mnuVerResultadosAnuales.Click, mnuVerIncidenciasDeLaSimulación.Click
        Dim Tablaarchivos As AQTDataSet.ArchivosSimulacionDataTable
        Dim RowArchivos As AQTDataSet.ArchivosSimulacionRow
        Dim StrNombreArchivo As String = AqtData.praPathBaseDatos & AqtData.praPathEscenario

        Try
            Tablaarchivos = AqtData.DameArchivosSimulacion()
            ' The file names come from the first row of the simulation-files table.
            RowArchivos = CType(Tablaarchivos.Rows(0), AquaToolDMA.AQTDataSet.ArchivosSimulacionRow)

            Select Case sender.name
                Case "mnuVerEcoDeDatos"
                    ' The name is appended by plain concatenation to the database path followed by
                    ' the scenario path.
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchEco
                Case "mnuVerDatosAportaciones"
                    ' Stored as a bare name inside the scenario folder; a rooted path is kept as it is.
                    StrNombreArchivo = Path.Combine(StrNombreArchivo, AqtData.praArchAport)
                Case "mnuVerResumenDeResultados"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchRes
                Case "mnuVerResultadosAnuales"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchAnu
                Case "mnuVerIncidenciasDeLaSimulación"
                    ' The incidents file has a fixed name instead of coming from the table.
                    StrNombreArchivo = StrNombreArchivo & "simges.err"
            End Select
            ' The chosen file is opened in Notepad. Notepad runs on its own, so the handler does
            ' not wait for it.
            Process.Start("notepad.exe", StrNombreArchivo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the simulation viewer, but the file names come from the quality model's file
    ''' table.
    ''' </summary>
    Private Sub mnuVerResultadosGesCal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuVerCalidadDeAportaciones.Click, mnuVerResultadosParcialesDeConducciones.Click, mnuVerResultadosParcialesDeEmbalses.Click, mnuVerDatosParaCalibraciónDeConducciones.Click, mnuVerDatosParaCalibraciónDeEmbalses.Click, mnuVerIncidenciasDelModelo.Click
        Dim tablaarchivos As AQTDataSet.MC_ArchivosSimulacionDataTable
        Dim RowArchivos As AQTDataSet.MC_ArchivosSimulacionRow
        Dim StrNombreArchivo As String = AqtData.praPathBaseDatos & AqtData.praPathEscenario

        Try
            tablaarchivos = AqtData.DameCalidadArchivosSimulacion()
            RowArchivos = CType(tablaarchivos.Rows(0), AquaToolDMA.AQTDataSet.MC_ArchivosSimulacionRow)

            Select Case sender.name
                Case "mnuVerCalidadDeAportaciones"
                    ' Stored as a bare name inside the scenario folder; a rooted path is kept as it is.
                    StrNombreArchivo = Path.Combine(StrNombreArchivo, AqtData.praArchAportGescal)
                Case "mnuVerResultadosParcialesDeConducciones"
                    ' Builds the same folder prefix that StrNombreArchivo starts with, so the
                    ' result matches the other cases.
                    StrNombreArchivo = AqtData.praPathBaseDatos & AqtData.praPathEscenario & RowArchivos.ArchCondParc
                Case "mnuVerResultadosParcialesDeEmbalses"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchEmbParc
                Case "mnuVerDatosParaCalibraciónDeConducciones"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchCondCalibr
                Case "mnuVerDatosParaCalibraciónDeEmbalses"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchEmbCalibr
                Case "mnuVerIncidenciasDelModelo"
                    StrNombreArchivo = StrNombreArchivo & RowArchivos.ArchErr
            End Select
            Process.Start("notepad.exe", StrNombreArchivo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the indicators with a False argument, but only when a model is open.
    ''' </summary>
    Private Sub mnuReglasOperacion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReglasOperacion.Click
        If AqtData.praBaseDatos <> "" Then
            MostrarIndicadores(False)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

End Class
