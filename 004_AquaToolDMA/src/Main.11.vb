' Handles the main form's menu commands for project options, design and data validation, scenario
' switching and deletion, SimRisk and OptiGes settings and runs, interface language and the
' external tools menu. Most handlers first check that a project database is open
' (AqtData.praBaseDatos not empty) and otherwise show errSeleccionarModelo. Editing handlers read
' rows from AqtData, hand them to a modal dialog and, on OK, write them back through
' AqtData.Update* and set AqtData.SinCambios to False so the project counts as modified.
' Validation handlers switch the process current directory to the scenario folder, run
' clsValidador for one model and open aqt1.err in Notepad when problems are reported, then restore
' the previous directory.
Imports MapWinGIS
Imports MapWinInterfaces
Imports System.IO
Imports OleDb
Imports System.Math
Imports AQTLibValidacionDatosDMA
Imports AQTEscrituraDatos

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the scenario's two inflow data-source codes before the dialog opens. After OK it can
    ''' then tell whether the user changed them, and if a database update fails it can put the old
    ''' code back. In both the GESCAL and SIMGES blocks, code 2 loads inflows from a file and code 3
    ''' takes them from SIMGES. Any other code changes no Aportacion rows, but it is still saved
    ''' with the scenario at the end.
    ''' </summary>
    Private Sub OpcionesDelProyectoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesDelProyectoToolStripMenuItem.Click
        Dim lvarDatosGeneralesGesCal As AQTDataSet.MC_DatosGeneralesDataTable
        Dim lOldirosim, lOldirgescal As Integer
        Dim lrowEscenario As AQTDataSet.EscenarioRow

        ' These old values are the baseline for the change checks further down and the values
        ' restored when an update fails.
        lrowEscenario = AqtData.DameEscenarioActual
        lOldirosim = lrowEscenario.DatosAportacionesSimGes
        lOldirgescal = lrowEscenario.DatosAportacionesGesCal

        lvarDatosGeneralesGesCal = AqtData.DameDatosGeneralesCalidad
        ' Only the first MC_DatosGenerales row goes to the dialog. If the table is empty, the
        ' dialog's DatosGeneralesGesCal is not assigned here and keeps whatever value it already
        ' had.
        If lvarDatosGeneralesGesCal.Rows.Count > 0 Then OpcionesProyecto.DatosGeneralesGesCal = CType(lvarDatosGeneralesGesCal.Rows(0), AQTDataSet.MC_DatosGeneralesRow)
        OpcionesProyecto.Escenario = lrowEscenario
        If OpcionesProyecto.ShowDialog = DialogResult.OK Then

            'Si se cambió la fuente de datos de las aportaciones Gescal
            If OpcionesProyecto.Escenario.SimulaGescal Then
                ' Reads the quality general data again after the dialog has closed, so the
                ' ArchAport test below works on this newly read table.
                lvarDatosGeneralesGesCal = AqtData.DameDatosGeneralesCalidad
                ' With GESCAL simulation enabled, every OK marks the project modified, even when
                ' no option changed.
                AqtData.SinCambios = False
                ' Inflows are reloaded and Aportacion is updated only when the GESCAL source code
                ' differs from the value saved before the dialog.
                If lOldirgescal <> OpcionesProyecto.Escenario.DatosAportacionesGesCal Then
                    Select Case OpcionesProyecto.Escenario.DatosAportacionesGesCal
                        Case 2 'Archivo
                            Dim lOleDbComm As OleDbCommand
                            ' The form stays disabled while data loads and is enabled again below
                            ' after the database update, whether the file copy ran or not.
                            ' mensaje.Close also runs even if the message window was never shown.
                            Me.Enabled = False
                            ' The file is copied into the database only when a row exists and has
                            ' a file name. Otherwise only the source flag is updated.
                            If lvarDatosGeneralesGesCal.Rows.Count > 0 AndAlso CType(lvarDatosGeneralesGesCal.Rows(0), AQTDataSet.MC_DatosGeneralesRow).ArchAport <> "" Then
                                mensaje.Show()
                                mensaje.Label1.Text = "Cargando datos de aportaciones GESCAL en el proyecto. Esto puede tardar varios minutos..."
                                ' DoEvents lets the message window paint before the long, blocking
                                ' copy begins.
                                My.Application.DoEvents()
                                Dim ClaseLectura = New AQTEscrituraDatos.ClaseLectura(AqtData.praBaseDatos, AqtData.praCodEscenario)
                                Dim lError As String = ""
                                ' If the copy fails, a message is shown only when the reader
                                ' filled in lError. A failure with an empty error text passes
                                ' silently.
                                If Not ClaseLectura.CopiaApoArchivosaBD(lError, mensaje, AQTEscrituraDatos.ClaseLectura.eModelos.GESCAL) Then If lError <> "" Then MsgBox(lError, MsgBoxStyle.Critical, Nothing)
                                My.Application.DoEvents()
                            End If
                            ' A separate connection is opened from the dtaVersion connection
                            ' string. Using closes it on every path out of the block, including
                            ' after a caught exception.
                            Using lOleDb = New OleDbConnection(AqtData.dtaVersion.Connection.ConnectionString)
                                ' OleDb binds "?" placeholders by position, so the parameter name
                                ' is ignored and only the order of Parameters matters.
                                lOleDbComm = New OleDbCommand("update Aportacion set FuenteDatosCalidad=2 where CodEscenario=?")
                                lOleDbComm.Parameters.AddWithValue("@CodEscenario", AqtData.praCodEscenario)
                                lOleDbComm.Connection = lOleDb
                                Try
                                    lOleDb.Open()
                                    lOleDbComm.ExecuteNonQuery()
                                    ' The same command and its single parameter are reused. The
                                    ' default file name is written only where ArchAport is null,
                                    ' so a name already stored is kept.
                                    lOleDbComm.CommandText = "update MC_DatosGenerales set ArchAport='gescal.apo' where ArchAport is null and CodEscenario=?"
                                    lOleDbComm.ExecuteNonQuery()
                                Catch ex As Exception
                                    MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
                                    ' Rolls back the in-memory code so UpdateScenario below saves
                                    ' the previous source. Example: old code 3, user picks 2,
                                    ' UPDATE throws, so DatosAportacionesGesCal is set back to 3.
                                    OpcionesProyecto.Escenario.DatosAportacionesGesCal = lOldirgescal

                                End Try
                            End Using
                            Me.Enabled = True
                            mensaje.Close()
                        ' Switching to SIMGES-derived quality inflows only changes the flag. No
                        ' file is read.
                        Case 3 'SIMGES
                            Dim lOleDbComm As OleDbCommand
                            Using lOleDb = New OleDbConnection(AqtData.dtaVersion.Connection.ConnectionString)
                                lOleDbComm = New OleDbCommand("update Aportacion set FuenteDatosCalidad=3 where CodEscenario=?")
                                lOleDbComm.Parameters.AddWithValue("@CodEscenario", AqtData.praCodEscenario)
                                lOleDbComm.Connection = lOleDb
                                Try
                                    lOleDb.Open()
                                    lOleDbComm.ExecuteNonQuery()
                                Catch ex2 As Exception
                                    MsgBox(ex2.Message, MsgBoxStyle.Critical, Nothing)
                                    OpcionesProyecto.Escenario.DatosAportacionesGesCal = lOldirgescal

                                End Try
                            End Using
                    End Select
                End If
            End If

            If OpcionesProyecto.Escenario.SimulaGescal Then
                Try
                    ' Writes the edited quality general row back through its table. Any exception
                    ' is swallowed, and the SIMGES checks still run.
                    AqtData.UpdateDatosGeneralesCalidad(OpcionesProyecto.DatosGeneralesGesCal.Table)
                Catch ex As Exception

                End Try
            End If

            ' Same logic as the GESCAL block, but it works on the FuenteDatos column and reads the
            ' file name from the Escenario row instead of MC_DatosGenerales.
            If lOldirosim <> OpcionesProyecto.Escenario.DatosAportacionesSimGes Then
                AqtData.SinCambios = False
                Select Case OpcionesProyecto.Escenario.DatosAportacionesSimGes
                    Case 2 'Archivo
                        Dim lOleDbComm As OleDbCommand
                        ' The form is disabled and the message shown only when a file name exists.
                        ' The Enabled and Close calls after the update run in either case.
                        If lrowEscenario.ArchAport <> "" Then
                            Me.Enabled = False
                            mensaje.Show()
                            mensaje.Label1.Text = "Cargando datos de aportaciones SIMGES en el proyecto. Esto puede tardar varios minutos..."
                            My.Application.DoEvents()
                            Dim ClaseLectura = New AQTEscrituraDatos.ClaseLectura(AqtData.praBaseDatos, AqtData.praCodEscenario)
                            Dim lError As String = ""
                            ' Unlike the GESCAL branch, here any copy failure shows the message
                            ' box, even when lError is empty.
                            If Not ClaseLectura.CopiaApoArchivosaBD(lError, mensaje, AQTEscrituraDatos.ClaseLectura.eModelos.SIMGES) Then MsgBox(lError, MsgBoxStyle.Critical, Nothing)
                            My.Application.DoEvents()
                        End If
                        Using lOleDb = New OleDbConnection(AqtData.dtaVersion.Connection.ConnectionString)
                            lOleDbComm = New OleDbCommand("update Aportacion set FuenteDatos=2 where CodEscenario=?")
                            lOleDbComm.Parameters.AddWithValue("@CodEscenario", AqtData.praCodEscenario)
                            lOleDbComm.Connection = lOleDb
                            Try
                                lOleDb.Open()
                                lOleDbComm.ExecuteNonQuery()
                                ' When the scenario has no inflow file name yet, the default
                                ' SIMGES file name is stored on the Escenario row.
                                lOleDbComm.CommandText = "update Escenario set ArchAport='simges.apo' where ArchAport is null and CodEscenario=?"
                                lOleDbComm.ExecuteNonQuery()
                            Catch ex2 As Exception
                                MsgBox(ex2.Message, MsgBoxStyle.Critical, Nothing)
                                ' Restores the old SIMGES source code so the failed switch is not
                                ' saved with the scenario.
                                OpcionesProyecto.Escenario.DatosAportacionesSimGes = lOldirosim

                            End Try
                        End Using
                        Me.Enabled = True
                        mensaje.Close()
                    Case 3 'SIMGES
                        Dim lOleDbComm As OleDbCommand
                        Using lOleDb = New OleDbConnection(AqtData.dtaVersion.Connection.ConnectionString)
                            lOleDbComm = New OleDbCommand("update Aportacion set FuenteDatos=3 where CodEscenario=?")
                            lOleDbComm.Parameters.AddWithValue("@CodEscenario", AqtData.praCodEscenario)
                            lOleDbComm.Connection = lOleDb
                            Try
                                lOleDb.Open()
                                lOleDbComm.ExecuteNonQuery()
                            Catch ex2 As Exception
                                MsgBox(ex2.Message, MsgBoxStyle.Critical, Nothing)
                                OpcionesProyecto.Escenario.DatosAportacionesSimGes = lOldirosim

                            End Try
                        End Using
                End Select
            End If
            ' The scenario row is always saved after OK, including any codes rolled back above.
            AqtData.UpdateEscenario(OpcionesProyecto.Escenario)
        End If
    End Sub

    ''' <summary>
    ''' Validates the SIMGES design. The current directory is moved to the scenario folder so the
    ''' relative name aqt1.err opened in Notepad points at the file in that folder.
    ''' </summary>
    Private Sub mnuValidarDiseno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuValidarDiseno.Click
        If AqtData.praBaseDatos <> "" Then
            Dim lCurDir As String = Directory.GetCurrentDirectory
            Directory.SetCurrentDirectory(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
            Dim actContValidadorDatos = New clsValidador(AqtData.praBaseDatos, AqtData.praCodEscenario)
            Dim lErrores As TipoResultadoRevision
            ' The first optional argument is left out. The call returns the review result for the
            ' SIMGES model.
            lErrores = actContValidadorDatos.Escenario(, AQTLibValidacionDatosDMA.eModelos.SIMGES)
            ' A nonzero result means problems were found, so the error file is shown instead of
            ' the success message.
            If lErrores <> 0 Then
                'Mostrar resultado de la validación
                Process.Start("notepad.exe", "aqt1.err")
            Else
                MsgBox("Esquema correcto", MsgBoxStyle.Information)
            End If
            ' Puts the previous current directory back so later relative paths in the application
            ' are not affected.
            Directory.SetCurrentDirectory(lCurDir)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same as the SIMGES design validation, but it checks the GESCAL model.
    ''' </summary>
    Private Sub mnuValidarDisenoGesCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuValidarDisenoGesCal.Click
        If AqtData.praBaseDatos <> "" Then
            Dim lCurDir As String = Directory.GetCurrentDirectory
            Directory.SetCurrentDirectory(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
            Dim actContValidadorDatos = New clsValidador(AqtData.praBaseDatos, AqtData.praCodEscenario)
            Dim lErrores As TipoResultadoRevision
            lErrores = actContValidadorDatos.Escenario(, AQTLibValidacionDatosDMA.eModelos.GESCAL)
            If lErrores <> 0 Then
                'Mostrar resultado de la validación
                Process.Start("notepad.exe", "aqt1.err")
            Else
                MsgBox("Esquema correcto", MsgBoxStyle.Information)
            End If
            Directory.SetCurrentDirectory(lCurDir)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Switches to another scenario of the open database. The request is ignored without a message
    ''' while a project is loading, and cancelling the selection (Nothing) leaves the current
    ''' scenario open.
    ''' </summary>
    Private Sub mnuEscenarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEscenarios.Click
        If AqtData.praBaseDatos <> "" Then
            If Not AqtData.bCargandoProyecto Then
                Dim lrowEscenario As AQTDataSet.EscenarioRow
                lrowEscenario = AqtData.SeleccionarEscenario
                If lrowEscenario IsNot Nothing Then
                    Dim ltblEscenario As New AQTDataSet.EscenarioDataTable
                    Dim lBaseDatos As String
                    ' The database path is kept in a local variable before the state variables are
                    ' cleared, and that value is passed to AbrirEscenario.
                    lBaseDatos = AqtData.praBaseDatos
                    If Not AqtData.SinCambios Then
                        ' Unsaved changes are offered for saving through the Save menu handler.
                        ' Answering No drops them when the state is cleared next.
                        If MsgBox(My.Resources.msgGuardarCambios, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Nothing) = MsgBoxResult.Yes Then SaveToolStripMenuItem_Click(sender, e)
                    End If
                    AqtData.BorrarVariablesEstado()
                    ' The windows are shown again only when the chosen scenario opened
                    ' successfully.
                    If AqtData.AbrirEscenario(lBaseDatos, lrowEscenario) Then MostrarVentanas()
                End If 'si hay modificaciones guardar el escenario si el usuario indica que si
            End If 'no está cargando proyecto
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub mnuEliminarEscenario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEliminarEscenario.Click
        If AqtData.praBaseDatos <> "" Then
            If Not AqtData.bCargandoProyecto Then
                ' A database must keep at least one scenario, so deleting with one scenario left
                ' only shows a message.
                If AqtData.praNumEscenarios < 2 Then
                    MsgBox(My.Resources.msgSoloUnEscenario, MsgBoxStyle.Critical, Nothing)
                Else
                    AqtData.EliminarEscenario()
                End If
            End If 'no está cargando proyecto
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub ParámetrosModeloSimRiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParámetrosModeloSimRiskToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            ' Ejecutar False opens the SimRisk dialog only to edit the simulation files, not to
            ' run the model.
            OpcionesSimRisk.Ejecutar = False
            OpcionesSimRisk.ArchivosSimulacion = AqtData.DameArchivosSimulacion
            If OpcionesSimRisk.ShowDialog = DialogResult.OK Then
                AqtData.UpdateArchivosSimulacion(OpcionesSimRisk.ArchivosSimulacion)
                AqtData.SinCambios = False
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub EjecutarSimRiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EjecutarSimRiskToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            ' Ejecutar True is set on the shared dialog instance before it opens, and the current
            ' scenario row is read before the dialog is shown.
            OpcionesSimRisk.Ejecutar = True
            OpcionesSimRisk.ArchivosSimulacion = AqtData.DameArchivosSimulacion
            Dim laqtdataset_escenario As AQTDataSet.EscenarioRow
            laqtdataset_escenario = AqtData.DameEscenarioActual
            If OpcionesSimRisk.ShowDialog = DialogResult.OK Then
                ' On OK the scenario model type is set to 3 and saved, then the simulation file
                ' list is saved.
                laqtdataset_escenario.TipoModelo = 3
                AqtData.UpdateEscenario(laqtdataset_escenario)
                AqtData.UpdateArchivosSimulacion(OpcionesSimRisk.ArchivosSimulacion)
                AqtData.SinCambios = False
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub DatosRestriccionesGeneralesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatosRestriccionesGeneralesToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            ' Both the iso group table and the central group row are passed to the dialog.
            DatosRestriccionSimRisk.GruposIso = AqtData.DameSimRiskGruposIso
            DatosRestriccionSimRisk.GrupoIsoCentral = AqtData.DameSimRiskGrupoIsoCentralRow
            If DatosRestriccionSimRisk.ShowDialog = DialogResult.OK Then
                AqtData.SinCambios = False
                AqtData.UpdateRKIsoP(DatosRestriccionSimRisk.GruposIso)
                ' The central group is saved through the table that owns its row, using the same
                ' update method as the other groups.
                AqtData.UpdateRKIsoP(DatosRestriccionSimRisk.GrupoIsoCentral.Table)
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub ValidarDatosSimRiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuValidarDatosSimRisk.Click
        If AqtData.praBaseDatos <> "" Then
            Dim lCurDir As String = Directory.GetCurrentDirectory
            Directory.SetCurrentDirectory(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
            Dim actContValidadorDatos = New clsValidador(AqtData.praBaseDatos, AqtData.praCodEscenario)
            Dim lErrores As TipoResultadoRevision
            ' Validates the SimRisk data by passing the literal 3 as the model argument. The rest
            ' follows the design validation handlers.
            lErrores = actContValidadorDatos.Escenario(, 3)
            If lErrores <> 0 Then
                'Mostrar resultado de la validación
                Process.Start("notepad.exe", "aqt1.err")
            Else
                MsgBox("Datos correctos", MsgBoxStyle.Information)
            End If
            Directory.SetCurrentDirectory(lCurDir)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub mnuOptiGesParametros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptiGesParametros.Click
        If AqtData.praBaseDatos <> "" Then
            ' The project is marked modified before the dialog opens, so it stays marked even if
            ' the user cancels.
            AqtData.SinCambios = False
            ParametrosOptiGes.Escenario = AqtData.DameEscenarioActual
            If ParametrosOptiGes.ShowDialog = DialogResult.OK Then
                ' After saving the OptiGes parameters, each of the 16 objects below is disposed
                ' under a wait cursor. chVisor is then repainted.
                Me.Cursor = Cursors.WaitCursor
                AqtData.UpdateEscenario(ParametrosOptiGes.Escenario)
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
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub mnuValidarDiseñoOptiGes_Click(sender As Object, e As EventArgs) Handles mnuValidarDiseñoOptiGes.Click
        If AqtData.praBaseDatos <> "" Then
            Dim lCurDir As String = Directory.GetCurrentDirectory
            Directory.SetCurrentDirectory(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
            Dim actContValidadorDatos = New clsValidador(AqtData.praBaseDatos, AqtData.praCodEscenario)
            Dim lErrores As TipoResultadoRevision
            ' Same validation flow as the SIMGES and GESCAL handlers, using the OPTIGES model
            ' value.
            lErrores = actContValidadorDatos.Escenario(, eModelos.OPTIGES)
            If lErrores <> 0 Then
                'Mostrar resultado de la validación
                Process.Start("notepad.exe", "aqt1.err")
            Else
                MsgBox("Esquema correcto", MsgBoxStyle.Information)
            End If
            Directory.SetCurrentDirectory(lCurDir)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub mnuOptiGesCrearArchivoDatos_Click(sender As Object, e As EventArgs) Handles mnuOptiGesCrearArchivoDatos.Click
        If AqtData.praBaseDatos <> "" Then
            Dim cOptiGes As New optiges
            AqtData.SinCambios = False
            ' EscribeOptiges returns an empty string on success and error text otherwise. Unlike
            ' the run handler, this one does not change the current directory first.
            Dim lError As String = cOptiGes.EscribeOptiges(AqtData.praBaseDatos, AqtData.praCodEscenario)
            If lError <> "" Then MsgBox(lError, MsgBoxStyle.Critical, Nothing)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Saves the scenario with model type 2, writes the OptiGes data file and runs optiges.exe with
    ''' the scenario folder as the current directory. The earlier directory is restored on each
    ''' exit: after a write error, after the run and in the exception handler.
    ''' </summary>
    Private Sub mnuEjecutarOptiGes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEjecutarOptiGes.Click
        If AqtData.praBaseDatos <> "" Then
            AqtData.SinCambios = False
            ParametrosOptiGes.Escenario = AqtData.DameEscenarioActual
            If ParametrosOptiGes.ShowDialog = DialogResult.OK Then
                Dim lCurrentDir As String = Directory.GetCurrentDirectory
                Try
                    ParametrosOptiGes.Escenario.TipoModelo = 2
                    AqtData.UpdateEscenario(ParametrosOptiGes.Escenario)
                    Directory.SetCurrentDirectory(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
                    Dim cOptiGes As New optiges
                    Dim lError As String = cOptiGes.EscribeOptiges(AqtData.praBaseDatos, AqtData.praCodEscenario)
                    If lError <> "" Then
                        MsgBox(lError, MsgBoxStyle.Critical, Nothing)
                        Directory.SetCurrentDirectory(lCurrentDir)
                        Exit Sub
                    End If
                    ' The executable is taken from the application folder. Shell waits for it with
                    ' a 60000 ms (60 second) timeout, and after that time the code continues even
                    ' if the program is still running.
                    Shell(IO.Path.Combine(My.Application.Info.DirectoryPath, "optiges.exe"), AppWinStyle.NormalFocus, True, 60000)
                    Directory.SetCurrentDirectory(lCurrentDir)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
                    Directory.SetCurrentDirectory(lCurrentDir)
                End Try
            End If
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information, Nothing)
        End If
    End Sub

    Private Sub EspañolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspañolToolStripMenuItem.Click
        ' The language choice is stored in user settings. As the message says, it takes effect
        ' only after the application restarts.
        My.Settings.Idioma = "es"
        My.Settings.Save()
        MsgBox(My.Resources.msgDebeReiniciarAplicacion, MsgBoxStyle.Critical, Nothing)
    End Sub

    Private Sub InglesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InglesToolStripMenuItem.Click
        My.Settings.Idioma = "en"
        My.Settings.Save()
        MsgBox(My.Resources.msgDebeReiniciarAplicacion, MsgBoxStyle.Critical, Nothing)
    End Sub

    ''' <summary>
    ''' One handler serves two menu items and tells them apart by the late-bound sender.name. An
    ''' unknown name leaves lFich as the bare folder path.
    ''' </summary>
    Private Sub mnuVerOptiGes_Click(sender As Object, e As EventArgs) Handles mnuVerEcoDeDatosOptiGes.Click, mnuVerResumenDeResultadosOptiGes.Click
        Dim lFich As String = AqtData.praPathBaseDatos & AqtData.praPathEscenario
        Try
            Select Case sender.name
                Case "mnuVerEcoDeDatosOptiGes"
                    ' The file name is joined directly to the scenario path string with no
                    ' separator added.
                    lFich += "ecodatos.opt"
                Case "mnuVerResumenDeResultadosOptiGes"
                    lFich += "resumen.opt"
            End Select

            Process.Start("notepad.exe", lFich)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub HerramientasExternasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HerramientasExternasToolStripMenuItem.Click
        HerramientasExternas.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the external tools part of the menu each time the Tools menu opens, using the XML
    ''' stored in My.Settings.HerramientasExternas. When that setting is empty, only the separator
    ''' is hidden.
    ''' </summary>
    Private Sub ToolsMenu_DropDownOpening(sender As Object, e As EventArgs) Handles ToolsMenu.DropDownOpening
        If My.Settings.HerramientasExternas <> "" Then
            'Habilitar separador
            Me.HerramientasSeparator.Visible = True

            'Borrar del menú las herramientas que haya
            HerramientasDataSet1.Herramientas.Clear()
            ' Items from index 5 up are the generated tool entries, and the first five stay. The
            ' loop runs backwards because each disposed item leaves the collection, so counting
            ' down keeps the remaining indices valid. Example: with 8 items, indices 7, 6 and 5
            ' are disposed.
            For li As Integer = ToolsMenu.DropDownItems.Count - 1 To 5 Step -1
                ToolsMenu.DropDownItems(li).Dispose()
            Next

            'Añadir las nuevas herramientas
            HerramientasDataSet1.ReadXml(New System.IO.StringReader(My.Settings.HerramientasExternas))

            ' Each tool row becomes a menu item titled from the row, and all of them share the
            ' HerramientasExternas_Click handler.
            For Each lherramienta As HerramientasDataSet.HerramientasRow In HerramientasDataSet1.Herramientas
                Dim NewControlItem As New ToolStripMenuItem(lherramienta.Titulo, Nothing, AddressOf HerramientasExternas_Click)
                ToolsMenu.DropDown.Items.Add(NewControlItem)
            Next
        Else
            Me.HerramientasSeparator.Visible = False
        End If
    End Sub

End Class
