' Runs the main window's project file workflow: opening, creating, copying, backing up and closing
' .bda model databases, and showing the two child windows that display them. Each opening path
' (command line, recent-files menu, Open dialog, Save As, new project) works in the same order. It
' sets m_FileName, calls InicializarForms so the child forms exist and carry that name in their
' titles, then calls AqtData.AbrirProyecto. Only if that returns True does it call MostrarVentanas
' and, except for a new project, RelSecundarias(-1). Checks of AqtData.praBaseDatos against an
' empty string decide whether Save, Save As, Print and Nuevo treat a project as loaded.
Imports System.IO
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

    ''' <summary>
    ''' Closing asks through CerrarProyecto with Yes/No/Cancel; a False result sets e.Cancel, so the
    ''' form stays open.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not AqtData.CerrarProyecto(MsgBoxStyle.YesNoCancel) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The licence check and the recent-files menu come first. Only when exactly one command-line
    ''' argument is given is it taken as a project path and opened. Unlike OpenFile, no .bda
    ''' extension check is made on it.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComprobarLicencia(False)
        CargarMRU()
        If My.Application.CommandLineArgs.Count = 1 Then
            m_FileName = My.Application.CommandLineArgs.Item(0).ToString()
            InicializarForms()
            If AqtData.AbrirProyecto(My.Application.CommandLineArgs.Item(0).ToString(), -1) Then
                MostrarVentanas()
                RelSecundarias(-1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all five recent-file items. The clicked item's caption is the full path
    ''' that CargarMRU put there.
    ''' </summary>
    Private Sub MRU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MRU1.Click, MRU2.Click, MRU3.Click, MRU4.Click, MRU5.Click
        m_FileName = CType(sender, ToolStripMenuItem).Text
        Try
            ' The project's folder becomes the current directory before opening. If that throws,
            ' for example because the folder is gone, the message is shown and nothing is opened
            ' or reinitialised.
            My.Computer.FileSystem.CurrentDirectory = My.Computer.FileSystem.GetParentPath(m_FileName)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        InicializarForms()
        If AqtData.AbrirProyecto(m_FileName, -1) Then
            MostrarVentanas()
            RelSecundarias(-1)
        End If
    End Sub

    ''' <summary>
    ''' Fills the GIS window with every layer the project lists, then opens the topology file in the
    ''' network window. The wait cursor is shown meanwhile and the saved cursor is put back at the
    ''' end.
    ''' </summary>
    Private Sub MostrarVentanas()
        Dim CursorAux As System.Windows.Forms.Cursor
        CursorAux = Cursor
        Cursor = Cursors.WaitCursor
        Try
            Dim CapasGis As AQTDataSet.GisCapasDataTable
            CapasGis = AqtData.DameGisCapas
            chMasas.Show()
            ' Old layers are cleared before the new layer table is assigned and each layer is
            ' loaded.
            chMasas.LimpiarCapas()
            chMasas.Capas = CapasGis
            If CapasGis.Rows.Count > 0 Then
                For Each rowCapa As AQTDataSet.GisCapasRow In CapasGis
                    chMasas.CargarCapa(rowCapa.Shapefile, rowCapa.Capa, rowCapa.Grupo)
                    ' A failure loading or adding one layer's table is swallowed, so the remaining
                    ' layers still load. That layer's entry is then missing from htDBFCapas.
                    Try
                        AqtData.htDBFCapas.Add(rowCapa.Capa, chMasas.LoadTable(rowCapa))
                    Catch ex As Exception
                    End Try
                Next
            Else
                ' With no layers the network window is maximised to take the whole MDI area.
                chVisor.WindowState = FormWindowState.Maximized
            End If
        Catch ex As Exception
            ' Any failure reading or loading the layers falls back to the same maximised network
            ' view.
            chVisor.WindowState = FormWindowState.Maximized
        End Try
        ' The network window is shown and fed the topology file on every path through the Try.
        chVisor.Show()
        chVisor.AbrirArchivo(AqtData.praTopologia)
        ' The caption is the scenario code, a dash, then the model name, e.g. "E1 - Base model".
        Escenario.Text = AqtData.praCodEscenario & " - " & AqtData.praNombreModelo
        AqtData.bCargandoProyecto = True
        ' ****************** Cargando el proyecto ***************
        ' Ni llamamos al getCalculos, para que no salte el control de cambio de escenario
        ' Ni a casi nada, en teoria
        AqtData.bCargandoProyecto = False
        Cursor = CursorAux

    End Sub

    ''' <summary>
    ''' Each of the five settings hides its menu item when empty. Len gives 0 for Nothing too, so an
    ''' unset value counts as empty. Otherwise the item's caption becomes the stored path that
    ''' MRU_Click opens.
    ''' </summary>
    Private Sub CargarMRU()
        If Len(My.Settings.MRU1) = 0 Then
            MRU1.Visible = False
            ' The separator follows MRU1 alone, so it shows exactly when the first entry has a
            ' value.
            MRUSep.Visible = False
        Else
            MRU1.Text = (My.Settings.MRU1.ToString())
            MRUSep.Visible = True
        End If

        If Len(My.Settings.MRU2) = 0 Then
            MRU2.Visible = False
        Else
            MRU2.Text = (My.Settings.MRU2.ToString())
        End If
        If Len(My.Settings.MRU3) = 0 Then
            MRU3.Visible = False
        Else
            MRU3.Text = (My.Settings.MRU3.ToString())
        End If

        If Len(My.Settings.MRU4) = 0 Then
            MRU4.Visible = False
        Else
            MRU4.Text = (My.Settings.MRU4.ToString())
        End If

        If Len(My.Settings.MRU5) = 0 Then
            MRU5.Visible = False
        Else
            MRU5.Text = (My.Settings.MRU5.ToString())
        End If
    End Sub


    ''' <summary>
    ''' With a project loaded, the user chooses between a new project and a new scenario of the
    ''' current one; cancelling that choice only repaints the network window. With none loaded it
    ''' goes straight to a new project.
    ''' </summary>
    Private Sub Nuevo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click, NewToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            If NuevoProyectoEscenario.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If NuevoProyectoEscenario.rbProyecto.Checked Then
                    NuevoProyecto()
                Else
                    NuevoEscenario()
                End If

            Else
                chVisor.Repintar()
            End If
        Else
            NuevoProyecto()
        End If
    End Sub

    Private Sub NuevoProyecto()
        ' The current project is closed first with a Yes/No prompt, and the return value is not
        ' checked before continuing.
        AqtData.CerrarProyecto(MsgBoxStyle.YesNo)
        ' Ensures Documents\AquaTool\Modelos exists, so the save dialog has a default folder to
        ' start in.
        If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos") Then
            If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool") Then
                Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool")
            End If
            Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos")
        End If
        Save1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos"
        ' Overwrite prompting is off because the check below refuses any folder that already holds
        ' a model.
        Save1.OverwritePrompt = False
        If Save1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A name typed without the extension gets it appended, e.g. "Rio" becomes "Rio.bda".
            If System.IO.Path.GetExtension(Save1.FileName) <> ".bda" Then
                Save1.FileName = Save1.FileName & ".bda"
            End If
            Dim NombreDirectorio As String = Path.GetDirectoryName(Save1.FileName)
            ' One model per folder: any .bda already in the chosen folder, including the chosen
            ' name itself, aborts with an error before anything is copied.
            If (Directory.GetFiles(NombreDirectorio, "*.bda").Length > 0) Then
                MsgBox(My.Resources.msgYaExisteUnModelo, MsgBoxStyle.Critical, "AquaToolDMA")
                Return
            End If

            Dim ArchivoBase As String
            ' The template file is picked by language. An explicit "en" setting picks bdaqt.0.en.
            ' With no setting, a non-Spanish UI culture also picks it, e.g. empty setting on a
            ' French system gives bdaqt.0.en. Any other setting, such as "fr", keeps bdaqt.0.
            ArchivoBase = "bdaqt.0"
            If My.Settings.Idioma = "" Then
                If Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName <> "es" Then
                    ArchivoBase = "bdaqt.0.en"
                End If
            ElseIf My.Settings.Idioma = "en" Then
                ArchivoBase = "bdaqt.0.en"
            End If
            File.Copy(My.Application.Info.DirectoryPath & "\" & ArchivoBase, Save1.FileName)
            ' PrimerEscenario reads the first scenario from the freshly copied database. Its
            ' PathEscenario names the subfolder created beside the .bda.
            My.Forms.NuevoProyecto.Escenario = AqtData.PrimerEscenario(Save1.FileName)
            m_FileName = Save1.FileName
            If Not Directory.Exists(NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario) Then
                Directory.CreateDirectory(NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario)
            End If
            ' The two data files are copied into the scenario folder, overwriting any present.
            ' Errors are ignored until On Error GoTo 0, so a missing source file does not stop
            ' project creation.
            On Error Resume Next
            File.Copy(My.Application.Info.DirectoryPath & "\costos.dat", NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario & "\costos.dat", True)
            File.Copy(My.Application.Info.DirectoryPath & "\Coeftes.cal", NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario & "\Coeftes.cal", True)
            On Error GoTo 0
            InicializarForms()
            ' AbrirProyecto gets 0 here rather than the -1 used elsewhere. On success the project
            ' options handler runs directly before the windows are shown.
            If AqtData.AbrirProyecto(Save1.FileName, 0) Then
                OpcionesDelProyectoToolStripMenuItem_Click(New Object, New System.EventArgs)
                MostrarVentanas()
            Else
                ' When opening fails, the network window is repainted and no windows are shown.
                chVisor.Repintar()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up water-quality data for the current scenario and fills the OpcionesCalidad dialog. On
    ''' OK it saves the dialog's data and creates quality rows for every element. On cancel it
    ''' clears SimulaGescal on the scenario and saves that. PrimeraVez hides the dialog's Cancel
    ''' button.
    ''' </summary>
    Public Sub ModelarGesCal(ByVal PrimeraVez As Boolean)
        ' Error handling covers the whole method, so a failing call is skipped and execution goes
        ' on with the next statement.
        On Error Resume Next
        AqtData.NuevoEscenarioCalidad(AqtData.praCodEscenario)
        OpcionesCalidad.DatosGenerales = AqtData.DameDatosGeneralesCalidad()
        OpcionesCalidad.Contaminantes = AqtData.CalidadDameContaminantesEspecificos()
        OpcionesCalidad.ArchivosSimulacion = AqtData.DameCalidadArchivosSimulacion()
        OpcionesCalidad.DatosGeneralesToxicos = AqtData.CalidadDameDatosGeneralesToxicos()
        If PrimeraVez Then
            OpcionesCalidad.Cancel_Button.Visible = False
        Else
            OpcionesCalidad.Cancel_Button.Visible = True
        End If
        If (OpcionesCalidad.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Cursor = Cursors.WaitCursor
            AqtData.UpdateDatosGeneralesCalidad(OpcionesCalidad.DatosGenerales)
            AqtData.UpdateCalidadContaminantes(OpcionesCalidad.Contaminantes)
            ' Rows are created by element type code. Codes 53 and 54 match a Case but get no rows,
            ' and any code not listed is passed over.
            For Each rowElem As AQTDataSet.TAuxEscElemRow In AqtData.DameListaElementos()
                Select Case rowElem.CodTipoElem
                    Case 110, 111, 112, 113, 114, 117 ' Nudos de caudal cte, dependiente, impuesto, presa depósito, aliviadero, Hormiguero
                        AqtData.NewMC_CondInicialRowsA(rowElem.CodElemento, -2)
                    Case 116 'Rebombeo
                        AqtData.NewMC_CondInicialRowsA(rowElem.CodElemento, -2)
                    Case 115 'Red Ficticia
                        AqtData.NewMC_CondInicialRowsA(rowElem.CodElemento, -2)
                    Case 50, 51, 52 'toma de rio, manantial émbalse
                        AqtData.NewMC_ContaminantesArbitrariosRowsB(rowElem.CodElemento, -1)
                        AqtData.NewMC_ContaminacionDifusaRowsA(rowElem.CodElemento, -2)
                    Case 53 'Zona de riego
                    Case 54 'Zona excedentaria
                    Case 12 'WWTP
                        AqtData.NewMC_ContaminantesArbitrariosRowsB(rowElem.CodElemento, -1)
                        AqtData.NewMC_CondInicialRowsA(rowElem.CodElemento, -2)
                        AqtData.NewMC_ContaminacionDifusaRowsA(rowElem.CodElemento, -2)
                    Case 90 'StormTank
                        AqtData.NewMC_DepuracionRowsA(rowElem.CodElemento, -2)
                    Case 40 'Vertido
                        AqtData.NewMC_DepuracionRowsA(rowElem.CodElemento, -2)
                End Select
            Next
            ' The toxics general data are saved between the two passes, before the toxics rows are
            ' created for each element.
            AqtData.UpdateDatosGeneralesToxicos(OpcionesCalidad.DatosGeneralesToxicos)
            ' Second pass over the same element list, adding concentration, suspended-solids and
            ' toxics rows by type code.
            For Each rowElem As AQTDataSet.TAuxEscElemRow In AqtData.DameListaElementos()
                Select Case rowElem.CodTipoElem
                    Case 111, 110, 113, 117, 112, 114 ' Nudos de caudal cte, dependiente, impuesto, Hormigas, Pres asalida
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                    Case 116 'Rebombeo
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                    Case 115 'Red Ficticia
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                    Case 50, 51, 52 'toma de rio, manantial, embalse
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1) 'A Saber, para contaminantes arbitrarios
                        AqtData.NewMCTX_SolidosSuspRows(rowElem.CodElemento)
                        AqtData.NewMCTX_ToxicosRows(rowElem.CodElemento, -1)
                    Case 12 'WWTP
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                        AqtData.NewMCTX_SolidosSuspRows(rowElem.CodElemento)
                        AqtData.NewMCTX_ToxicosRows(rowElem.CodElemento, -1)
                    Case 90 'StormTank
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                    Case 40 'Vertido
                        AqtData.NewMCTX_ConcentracionesRows(rowElem.CodElemento, -1)
                End Select
            Next
        Else
            ' Dismissing the dialog turns quality simulation off for the scenario held by the
            ' NuevoProyecto form and saves it.
            My.Forms.NuevoProyecto.Escenario.SimulaGescal = False
            AqtData.UpdateEscenario(My.Forms.NuevoProyecto.Escenario)
        End If
        ' Both branches end with the Default cursor, not whatever cursor was showing before the
        ' call.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Creates a scenario based on the one picked in NuevoProyectoEscenario and lets the user edit
    ''' it in NuevoProyecto. It then copies the source scenario's folder into the new one and opens
    ''' the new scenario in the same project file.
    ''' </summary>
    Private Sub NuevoEscenario()
        Dim cEscenario As AQTDataSet.EscenarioRow
        cEscenario = NuevoProyectoEscenario.RowEscenario
        Dim ArchProyect As String
        ' The project path is saved before BorrarVariablesEstado and written back after it. This
        ' way praBaseDatos holds the project file for CrearDesdeEscenario and the rest of the
        ' method.
        ArchProyect = AqtData.praBaseDatos
        AqtData.BorrarVariablesEstado()
        chVisor.Dispose()
        AqtData.praBaseDatos = ArchProyect
        My.Forms.NuevoProyecto.Escenario = AqtData.CrearDesdeEscenario(ArchProyect, cEscenario)
        m_FileName = ArchProyect
        My.Forms.NuevoProyecto.Editar = True
        If (My.Forms.NuevoProyecto.ShowDialog = Windows.Forms.DialogResult.OK) Then
            AqtData.UpdateEscenario(My.Forms.NuevoProyecto.Escenario)
            Dim NombreDirectorio As String = Path.GetDirectoryName(ArchProyect)
            If Not Directory.Exists(NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario) Then
                Directory.CreateDirectory(NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario)
            End If
            ' The source folder is copied with shell progress dialogs. With
            ' UICancelOption.DoNothing, a user cancelling the copy raises no exception, and the
            ' scenario is still opened.
            My.Computer.FileSystem.CopyDirectory(NombreDirectorio & "\" & cEscenario.PathEscenario, NombreDirectorio & "\" & My.Forms.NuevoProyecto.Escenario.PathEscenario, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            InicializarForms()
            If AqtData.AbrirEscenario(ArchProyect, My.Forms.NuevoProyecto.Escenario) Then
                MostrarVentanas()
            Else
                chVisor.Repintar()
            End If
        Else
            ' Cancelling the scenario editor closes the project with a Yes/No prompt.
            AqtData.CerrarProyecto(MsgBoxStyle.YesNo)
        End If

    End Sub

    ''' <summary>
    ''' Both child forms are created together, and only when chVisor is Nothing. Every call
    ''' reattaches them to this MDI parent and retitles them from m_FileName, so callers set
    ''' m_FileName first.
    ''' </summary>
    Private Sub InicializarForms()
        If chVisor Is Nothing Then
            chVisor = New Visor
            chMasas = New Masas
        End If
        chVisor.MdiParent = Me
        chMasas.MdiParent = Me
        m_ChildFormNumber += 1
        chVisor.Text = "AquaRed " & m_FileName
        chMasas.Text = "AquaGis " & m_FileName
    End Sub

    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click, OpenToolStripMenuItem.Click
        Dim OpenFileDialog As New OpenFileDialog

        If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos") Then
            If Not Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool") Then
                Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool")
            End If
            Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos")
        End If
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos"
        OpenFileDialog.Filter = "AquaToolDMA (*.bda)|*.bda"
        If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FilePath As String = OpenFileDialog.FileName
            m_FileName = FilePath
            InicializarForms()
            ' Only names ending in "bda" in any letter case are opened, e.g. "x.BDA" passes.
            ' InicializarForms has already retitled the windows by then.
            If m_FileName.Substring(Len(m_FileName) - 3).ToLower = "bda" Then
                If AqtData.AbrirProyecto(m_FileName, -1) Then
                    MostrarVentanas()
                    RelSecundarias(-1)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs only when a project is loaded, checked before the dialog appears. The target folder
    ''' must not already contain a .bda. After the original is saved, its database file and every
    ''' scenario folder are copied beside the new name.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "AquaToolDMA (*.bda)|*.bda"
        If AqtData.praBaseDatos <> "" AndAlso SaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FilePath As String = SaveFileDialog.FileName
            Dim NombreDirectorio As String = Path.GetDirectoryName(FilePath)
            ' CreateDirectory does nothing when the folder already exists, so this only matters
            ' for a newly typed folder.
            Directory.CreateDirectory(NombreDirectorio)
            If (Directory.GetFiles(NombreDirectorio, "*.bda").Length > 0) Then
                MsgBox(My.Resources.msgYaExisteUnModelo, MsgBoxStyle.Critical, "AquaToolDMA")
                Return
            End If
            ' The original keeps its edits, already in its database, and is left as Guardar leaves
            ' it: its scheme written and its .bak copies taken from it. The copy then opens as
            ' Abrir proyecto opens a file.
            chVisor.GuardarArchivo()
            SaveToolStripMenuItem_Click(sender, e)
            File.Copy(AqtData.praBaseDatos, FilePath)
            ' Each scenario's folder is copied under the same PathEscenario name next to the new
            ' .bda.
            For Each rowEscenario As AQTDataSet.EscenarioRow In AqtData.DameListaEscenarios()
                My.Computer.FileSystem.CopyDirectory(AqtData.praPathBaseDatos & rowEscenario.PathEscenario, NombreDirectorio & "\" & rowEscenario.PathEscenario)
            Next
            m_FileName = FilePath
            InicializarForms()
            If AqtData.AbrirProyecto(m_FileName, -1) Then
                MostrarVentanas()
                RelSecundarias(-1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Exit goes through the same Yes/No/Cancel close as the form's close box; only a True result
    ''' quits the application.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If AqtData.CerrarProyecto(MsgBoxStyle.YesNoCancel) Then
            Application.Exit()
        End If

    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Arranges the MDI child windows in a cascade.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    ''' <summary>
    ''' Tiles the MDI child windows side by side.
    ''' </summary>
    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    ''' <summary>
    ''' Tiles the MDI child windows one above another.
    ''' </summary>
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    ''' <summary>
    ''' Arranges minimised child window icons at the bottom of the MDI area.
    ''' </summary>
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Saving means copying the database and the topology file to ".bak" copies beside them, e.g.
    ''' model.bda to model.bda.bak. Earlier backups are overwritten, and then the change flag is
    ''' cleared.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click, SaveToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            File.Copy(AqtData.praBaseDatos, AqtData.praBaseDatos & ".bak", True)
            File.Copy(AqtData.praTopologia, AqtData.praTopologia & ".bak", True)
            AqtData.SinCambios = True
        End If
    End Sub

    ''' <summary>
    ''' The splash screen doubles as the About box, shown modally.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        SplashScreen1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Printing and print preview need a loaded project, but page setup does not.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click, PrintToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            clsPrint.PrintProyect()
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click, PrintPreviewToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            clsPrint.PrintPreview()
        End If

    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click
        clsPrint.PageSetup()
    End Sub

    ''' <summary>
    ''' Records a file the network window attaches to an element, keyed by that element's code.
    ''' </summary>
    Private Sub chVisor_AdjuntarArchivo(ByVal CodElemento As Integer, ByVal FileName As System.String) Handles chVisor.AdjuntarArchivo

        AqtData.InsertAdjuntarArchivo(CodElemento, FileName)
    End Sub

End Class ''Main
