''' <summary>
''' Dialog that edits the SimRisk simulation settings row and runs the external SimRisk tools on it.
''' The caller sets ArchivosSimulacion, which binds the table to the form, and sets Ejecutar to
''' choose whether Accept also runs simrisk.exe. Each run button first commits and saves the edited
''' row through Main.AqtData. It then switches the current directory to the scenario folder and
''' writes input files with AQTEscrituraDatos.Simrisk. It runs the matching executable from the
''' application folder and restores the directory afterwards. Two buttons open modal sub-forms for
''' initial reservoir volumes and previous inflows, and save their results back to Main.AqtData.
''' </summary>
Public Class OpcionesSimRisk
    ''' <summary>
    ''' When True, Accept also writes the SimRisk input and runs simrisk.exe; when False it only
    ''' saves.
    ''' </summary>
    Private mEjecutar As Boolean = False
    Private mArchivosSimulacion As AQTDataSet.ArchivosSimulacionDataTable

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Validate and EndEdit push any value still being typed into the bound row; without them
        ' the save below could miss the last edit.
        Me.Validate()
        ArchivosSimulacionBindingSource.EndEdit()

        Main.AqtData.UpdateArchivosSimulacion(ArchivosSimulacion)

        If (mEjecutar) Then
            ' The previous current directory is kept so it can be restored on both the error exit
            ' and the normal path.
            Dim PathAct As String = System.IO.Directory.GetCurrentDirectory

            System.IO.Directory.SetCurrentDirectory(Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario)

            '11ago13: busco los archivos y escribo la info
            Dim miSimRisk As New AQTEscrituraDatos.Simrisk
            ' A non-empty message means the input could not be written, so it is shown and the
            ' tool is not started.
            Dim mensaje As String = miSimRisk.EscribeSimrisk(Main.AqtData.praBaseDatos, Main.AqtData.praCodEscenario)
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Information)
                System.IO.Directory.SetCurrentDirectory(PathAct)
                Exit Sub
            End If
            ' Chr(34) quotes the executable path so folders with spaces work. Wait=True blocks the
            ' form until the tool ends or 60000 ms pass; after the timeout, execution continues
            ' even if the tool is still running.
            Shell(Chr(34) & My.Application.Info.DirectoryPath & "\simrisk.exe" & Chr(34), AppWinStyle.NormalFocus, True, 60000)
            System.IO.Directory.SetCurrentDirectory(PathAct)
        End If
    End Sub

    ''' <summary>
    ''' Setting this also relabels the Accept button, "Ejecutar" when True and "Cerrar" when False,
    ''' so set it before showing the form.
    ''' </summary>
    Public Property Ejecutar() As Boolean
        Get
            Return mEjecutar
        End Get
        Set(ByVal value As Boolean)
            mEjecutar = value
            If (mEjecutar) Then
                btnAceptar.Text = "Ejecutar"
            Else
                btnAceptar.Text = "Cerrar"
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter rebinds the binding source; it must be set before any button is used, since they
    ''' save this table and some read its Rows(0).
    ''' </summary>
    Public Property ArchivosSimulacion() As AQTDataSet.ArchivosSimulacionDataTable
        Get
            Return mArchivosSimulacion
        End Get
        Set(ByVal value As AQTDataSet.ArchivosSimulacionDataTable)
            mArchivosSimulacion = value
            ArchivosSimulacionBindingSource.DataSource = mArchivosSimulacion
        End Set
    End Property

    Private Sub btnVerdatosSeriesGeneradas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerdatosSeriesGeneradas.Click
        Try

            ' The two paths are joined with no separator, so praPathEscenario has to end with one
            ' for simrisk.apo to resolve inside the scenario folder.
            Dim strFichero As String = Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario
            strFichero += "simrisk.apo"
            System.Diagnostics.Process.Start("notepad.exe", strFichero)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnVerArchivoGeneracion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerArchivoGeneracion.Click
        Try

            Dim strFichero As String = Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario
            strFichero += "genesis.gen"
            System.Diagnostics.Process.Start("notepad.exe", strFichero)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnVerDatosAportacionesPrevias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerDatosAportacionesPrevias.Click
        ' Val returns 0 for text that does not start with a number, so both blank and non-numeric
        ' input like "x" are rejected, while "2013" passes. Or evaluates both tests, which is
        ' harmless here.
        If RKAnioInicioSimulacionTextBox.Text = "" Or Val(RKAnioInicioSimulacionTextBox.Text) = 0 Then
            MsgBox("Debe especificar un año de inicio de simulación", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If RKMesInicioSimulacionTextBox.Text = "" Or Val(RKMesInicioSimulacionTextBox.Text) = 0 Then
            MsgBox("Debe especificar un mes de inicio de simulación", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The default form instance is filled with year, month, volumes and the inflow list, and
        ' InicializarValores must run after these are set and before ShowDialog.
        SimRiskAportPrevias.Año = Val(RKAnioInicioSimulacionTextBox.Text)
        SimRiskAportPrevias.Mes = Val(RKMesInicioSimulacionTextBox.Text)

        SimRiskAportPrevias.Volumenes = Main.AqtData.DameSimRiskApo

        SimRiskAportPrevias.Aportaciones = Main.AqtData.DameListaAportaciones

        SimRiskAportPrevias.InicializarValores()
        ' Changes are written back and SinCambios cleared only on OK; Dispose runs either way, so
        ' the next use of the default instance gets a fresh form.
        If SimRiskAportPrevias.ShowDialog = Windows.Forms.DialogResult.OK Then
            SimRiskAportPrevias.UpdateVolumenesEmbalses()
            Main.AqtData.UpdatetauxMensualHistorico(SimRiskAportPrevias.Volumenes)
            Main.AqtData.SinCambios = False
        End If
        SimRiskAportPrevias.Dispose()
    End Sub

    Private Sub btnGenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerar.Click
        ' An empty praBaseDatos means no model is loaded, and the user is asked to select one
        ' instead.
        If Main.AqtData.praBaseDatos <> "" Then
            Me.Validate()
            ArchivosSimulacionBindingSource.EndEdit()

            Main.AqtData.UpdateArchivosSimulacion(ArchivosSimulacion)
            Dim PathAct As String = System.IO.Directory.GetCurrentDirectory

            System.IO.Directory.SetCurrentDirectory(Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario)

            Dim miSimRisk As New AQTEscrituraDatos.Simrisk
            ' Val turns blank fields into 0, so empty year, month, length or count are passed to
            ' EscribeGenesis as zero rather than rejected here.
            Dim mensaje As String = miSimRisk.EscribeGenesis(Main.AqtData.praBaseDatos, Main.AqtData.praCodEscenario, Val(RKAnioInicioSimulacionTextBox.Text), Val(RKMesInicioSimulacionTextBox.Text), Val(RKMesesSimulacionTextBox.Text), Val(RKNumeroSimulacionesTextBox.Text))
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Information)
            Else
                Shell(Chr(34) & My.Application.Info.DirectoryPath & "\genesis.exe" & Chr(34), AppWinStyle.NormalFocus, True, 60000)
            End If
            System.IO.Directory.SetCurrentDirectory(PathAct)
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnObtenerSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObtenerSerie.Click
        If Main.AqtData.praBaseDatos <> "" Then
            Me.Validate()
            ArchivosSimulacionBindingSource.EndEdit()
            Main.AqtData.UpdateArchivosSimulacion(ArchivosSimulacion)

            Dim PathAct As String = System.IO.Directory.GetCurrentDirectory

            System.IO.Directory.SetCurrentDirectory(Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario)

            Dim miSimRisk As New AQTEscrituraDatos.Simrisk
            ' The last argument is the exceedance probability from the form, so punteo.exe
            ' extracts the series matching that probability.
            Dim mensaje As String = miSimRisk.EscribePunteo(Main.AqtData.praBaseDatos, Main.AqtData.praCodEscenario, Val(RKAnioInicioSimulacionTextBox.Text), Val(RKMesInicioSimulacionTextBox.Text), Val(RKMesesSimulacionTextBox.Text), Val(RKProbExcedenciaPunteoTextBox.Text))

            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Information)
            Else
                Shell(Chr(34) & My.Application.Info.DirectoryPath & "\punteo.exe" & Chr(34), AppWinStyle.NormalFocus, True, 60000)
            End If

            System.IO.Directory.SetCurrentDirectory(PathAct)

            ' After a successful extraction, the number of simulations is set to 1 in the first
            ' row, and ResetCurrentItem refreshes the bound text boxes. This requires the table to
            ' have at least one row.
            If mensaje = "" Then CType(mArchivosSimulacion.Rows(0), AQTDataSet.ArchivosSimulacionRow).RKNumeroSimulaciones = 1
            ArchivosSimulacionBindingSource.ResetCurrentItem()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnObtenerTodasSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObtenerTodasSeries.Click
        If Main.AqtData.praBaseDatos <> "" Then
            Me.Validate()
            ArchivosSimulacionBindingSource.EndEdit()
            Main.AqtData.UpdateArchivosSimulacion(ArchivosSimulacion)
            Dim PathAct As String = System.IO.Directory.GetCurrentDirectory

            System.IO.Directory.SetCurrentDirectory(Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario)

            Dim miSimRisk As New AQTEscrituraDatos.Simrisk
            ' -1 is passed in place of a probability, and this button then takes its series count
            ' from punteo.num instead of fixing it at 1.
            Dim mensaje As String = miSimRisk.EscribePunteo(Main.AqtData.praBaseDatos, Main.AqtData.praCodEscenario, Val(RKAnioInicioSimulacionTextBox.Text), Val(RKMesInicioSimulacionTextBox.Text), Val(RKMesesSimulacionTextBox.Text), -1)
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Information)
            Else
                Shell(Chr(34) & My.Application.Info.DirectoryPath & "\punteo.exe" & Chr(34), AppWinStyle.NormalFocus, True, 60000)
            End If

            System.IO.Directory.SetCurrentDirectory(PathAct)

            If mensaje = "" Then
                'llegir numero de series
                Dim conteniOrigen As String = My.Computer.FileSystem.ReadAllText(System.IO.Path.Combine(Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario, "punteo.num"))
                ' Val reads the leading number of the file, for example "25" followed by a newline
                ' gives 25, and stores it as the number of simulations.
                CType(mArchivosSimulacion.Rows(0), AQTDataSet.ArchivosSimulacionRow).RKNumeroSimulaciones = Val(conteniOrigen)
            End If
            ArchivosSimulacionBindingSource.ResetCurrentItem()
        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnVolumenesInicialesEmbalses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolumenesInicialesEmbalses.Click
        If RKAnioInicioSimulacionTextBox.Text = "" Or Val(RKAnioInicioSimulacionTextBox.Text) = 0 Then
            MsgBox("Debe especificar un año de inicio de simulación", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If RKMesInicioSimulacionTextBox.Text = "" Or Val(RKMesInicioSimulacionTextBox.Text) = 0 Then
            MsgBox("Debe especificar un mes de inicio de simulación", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Volumes are fetched for the chosen start year and month, and the same two values are
        ' passed to UpdateVolumenesEmbalses so the edits are stored for that date.
        SimRiskVolInicialesEmbalses.Volumenes = Main.AqtData.DameSimRiskEmbalse(Val(RKAnioInicioSimulacionTextBox.Text), Val(RKMesInicioSimulacionTextBox.Text))

        SimRiskVolInicialesEmbalses.Embalses = Main.AqtData.DameListaEmbalses

        SimRiskVolInicialesEmbalses.InicializarVolumenesEmbalses()

        ' As with previous inflows, the edited volumes are saved and the data marked as changed
        ' only on OK, and the dialog is disposed afterwards.
        If SimRiskVolInicialesEmbalses.ShowDialog = Windows.Forms.DialogResult.OK Then
            SimRiskVolInicialesEmbalses.UpdateVolumenesEmbalses(Val(RKAnioInicioSimulacionTextBox.Text), Val(RKMesInicioSimulacionTextBox.Text))
            Main.AqtData.UpdatetauxMensualHistorico(SimRiskVolInicialesEmbalses.Volumenes)
            Main.AqtData.SinCambios = False
        End If
        SimRiskVolInicialesEmbalses.Dispose()
    End Sub

End Class
