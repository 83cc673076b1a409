' Manages the lifecycle of the currently open scenario and answers queries scoped to it. Closing a
' project can restore or discard the ".bak" copies of the database and topology files. A first
' scenario can be seeded into a new database, or an existing scenario cloned table by table under
' a fresh code and folder. Most other methods read or write through table adapters filtered by
' m_praCodEscenario, so they only make sense after that field has been set, for example by
' UpdateEscenario.
Imports System.Windows.Forms
Imports AquaToolDMA.Dmap
Imports System.Windows.Forms.DialogResult
Imports System.IO


Partial Public Class Data
#Region "Metodos"
#Region "Escenarios"
    ''' <summary>
    ''' Returns False only when the user cancels. Otherwise it settles the files and resets the
    ''' state fields. When SinCambios is already True, no dialog is shown and the state is simply
    ''' cleared.
    ''' </summary>
    Public Function CerrarProyecto(ByVal Pregunta As MsgBoxStyle) As Boolean
        If Not SinCambios Then
            ' 32 is the question-icon flag of MsgBoxStyle, and Pregunta supplies the buttons. For
            ' example, YesNoCancel (3) gives style 35. Without a Cancel button, the False path
            ' cannot be reached.
            Select Case MsgBox(My.Resources.msgGuardarCambios, 32 + Pregunta)
                Case MsgBoxResult.No
                    ' The ".bak" files hold the last saved state, so on No they are copied back
                    ' over the working files with overwrite on, which discards the session's
                    ' edits.
                    If File.Exists(m_praBaseDatos + ".bak") Then
                        File.Copy(m_praBaseDatos + ".bak", m_praBaseDatos, True)
                    End If
                    If File.Exists(praTopologia + ".bak") Then
                        File.Copy(praTopologia + ".bak", praTopologia, True)
                    End If

                    ' The backups are removed in both the No and the Yes branches so that a later
                    ' close cannot restore a stale copy.
                    File.Delete(m_praBaseDatos + ".bak")
                    File.Delete(praTopologia + ".bak")
                Case MsgBoxResult.Yes
                    ' Saving goes through the viewer before the backups are deleted, so the saved
                    ' files become the new reference state.
                    Main.chVisor.GuardarArchivo()
                    File.Delete(m_praBaseDatos + ".bak")
                    File.Delete(praTopologia + ".bak")
                Case MsgBoxResult.Cancel
                    Return False
            End Select
        End If
        ' Reached on No, on Yes, or when there were no changes.
        BorrarVariablesEstado()
        Return True
    End Function

    ''' <summary>
    ''' Returns the shared fields to their "nothing loaded" values. SinCambios is set to True so
    ''' that the next CerrarProyecto does not prompt again.
    ''' </summary>
    Public Sub BorrarVariablesEstado()
        SinCambios = True      'Sin cambios respecto al archivo el escenario recién cargado

        Main.Escenario.Text = ""

        m_SysFileName = ""       'nombre completo de la BD
        m_praBaseDatos = ""       'nombre solo de la BD
        m_praCodEscenario = 0
        m_praNombreEscenario = ""
        m_praNombreModelo = ""
        m_praTipoModelo = 0
        ' The default of 3 for both inflow-data settings matches the values PrimerEscenario writes
        ' into the new scenario row.
        mDatosAportacionesGesCal = 3
        mDatosAportacionesSimGes = 3
        m_MCDatosGenerales = Nothing
        m_praNumEscenarios = 0
    End Sub

    ''' <summary>
    ''' Seeds a freshly chosen database with one default scenario row and its simulation-file and
    ''' quality-contaminant rows for scenario code 1. It then returns Rows(0) of the whole scenario
    ''' table, which is the inserted row only when the table started empty.
    ''' </summary>
    Public Function PrimerEscenario(ByVal BaseDatos As String) As AQTDataSet.EscenarioRow
        m_praBaseDatos = BaseDatos
        ' ConnectString must run after m_praBaseDatos is assigned, so that the inserts go to the
        ' new database rather than the previous one.
        ConnectString()
        dtEscenarios.Insert("Título", "Escenario", 1, 0, _
            "esquema.tpa", "escenario001", "simges.apo", "salanupp.tmp", 1980, 1, False, 3, 3, False, False, 2, 1, 20000, 10000, 0, 0, 0)

        dtaArchivosSimulacion.NuevoEscenario(1)
        dtaMCDatosGeneralesContaminantes.NuevoEscenario(1, 0)

        Return dtEscenarios.GetData.Rows(0)
    End Function

    ''' <summary>
    ''' Clones esc into the database BaseDatos. It inserts a header row copying esc's settings with
    ''' an empty path, reads back the new code, picks a folder name not yet on disk, and prefixes
    ''' the names with the code. Each per-scenario table is then copied from esc.CodEscenario to the
    ''' new code. It returns the re-read row.
    ''' </summary>
    Public Function CrearDesdeEscenario(ByVal BaseDatos As String, ByVal esc As AQTDataSet.EscenarioRow) As AQTDataSet.EscenarioRow
        Dim praPathEscenario As String
        Dim ContEscen As Integer
        Dim praCodEscenActual As Integer
        Dim praDirectorio As String
        m_praBaseDatos = BaseDatos
        ConnectString()
        dtEscenarios.Insert(esc.NomModelo, esc.NomEscenario, esc.TipoModelo, esc.CodNudoFinal, _
            esc.ArchTopo, "", esc.ArchAport, esc.ArchResul, esc.Agnio1, esc.NumAgnios, esc.SimulaGescal, _
            esc.DatosAportacionesGesCal, esc.DatosAportacionesSimGes, esc.SimulaSimRisk, esc.SimulaOptiges, _
            esc.DatosAportacionesOptiGes, 1, 20000, 10000, 0, 0, 0)

        ' The highest code is taken as the code of the row just inserted.
        praCodEscenActual = dtEscenarios.MaxCodEscenario
        ContEscen = 0
        praPathEscenario = ""
        praDirectorio = ""

        ' For example, with new code 7 the first name tried is "escenario7". If that folder
        ' exists, the names "escenario007-1", "escenario007-2" and so on are tried: retries use
        ' the three-digit padded code plus a counter. Only existence is checked; no folder is
        ' created here.
        praPathEscenario = "escenario" + praCodEscenActual.ToString

        ' Si existe un directory llamado praPathEscenario volvemos a intentar
        praDirectorio = System.IO.Path.GetDirectoryName(BaseDatos) + "\"
        Do While Directory.Exists(praDirectorio + praPathEscenario)
            ContEscen = ContEscen + 1
            praPathEscenario = "escenario" + praCodEscenActual.ToString("000") + "-" + ContEscen.ToString
        Loop
        ' The trailing backslash lets file names and praPathBaseDatos be concatenated directly
        ' with this path elsewhere, as LeerColumnasAportacion does.
        praPathEscenario = praPathEscenario + "\"
        Dim dt As AQTDataSet.EscenarioDataTable
        dt = New AQTDataSet.EscenarioDataTable
        ' The row is re-read into a separate table so that the code-dependent fields can be edited
        ' and written back with Update.
        dtEscenarios.FillByCodEscenario(dt, praCodEscenActual)
        ' Left cuts the prefixed text to the column's MaxLength so the update fits the schema. For
        ' example, code 12 and name "Base" give "12 - Base".
        CType(dt.Rows(0), AQTDataSet.EscenarioRow).NomEscenario = Left(praCodEscenActual.ToString + " - " + esc.NomEscenario, esc.Table.Columns("NomEscenario").MaxLength)
        CType(dt.Rows(0), AQTDataSet.EscenarioRow).NomModelo = Left(praCodEscenActual.ToString + " - " + esc.NomModelo, esc.Table.Columns("NomModelo").MaxLength)
        CType(dt.Rows(0), AQTDataSet.EscenarioRow).PathEscenario = praPathEscenario

        dtEscenarios.Update(dt)
        ' The progress form's label is changed before each group of copies, and DoEvents lets the
        ' form repaint while the copies block the UI thread.
        mensaje.Show()
        mensaje.Label1.Text = "Copiando acuíferos"
        My.Application.DoEvents()
        ' Every CopiarDesdeEscenario call takes the new code first and the source code second.
        dtaAcuifero.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaAcuifAutovalores.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaAcuifEstadoInicial.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaAcuifMatrizPaso.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaAcuifAEPozos.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaParamControl.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        mensaje.Label1.Text = "Copiando aportaciones"
        My.Application.DoEvents()
        dtaAportaciones.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaAportacionesArchivo.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        mensaje.Label1.Text = "Copiando bombeos"
        My.Application.DoEvents()
        dtaBombeosAdic.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)


        mensaje.Label1.Text = "Copiando centrales hidroeléctricas"
        My.Application.DoEvents()

        dtaCentralHidro.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando conducciones"
        My.Application.DoEvents()

        dtaConduccion.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando demandas"
        My.Application.DoEvents()
        dtaDemanda.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando retornos"
        My.Application.DoEvents()
        dtaRetorno.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando embalses"
        My.Application.DoEvents()
        dtaEmbalse.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        ' Geometry is copied under the reservoirs label without a message of its own.
        dtaGeometria.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando reglas de operación"
        My.Application.DoEvents()
        dtaIndicAlarma.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaIndicIAEmbalses.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        dtaIndicIACoef.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)


        mensaje.Label1.Text = "Copiando recargas"
        My.Application.DoEvents()
        dtaRecarga.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando acciones elementales"
        My.Application.DoEvents()
        dtaAccElem.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando definiciones de archivos"
        My.Application.DoEvents()
        dtaTauxArchivos.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando definición de elementos"
        My.Application.DoEvents()

        dtaEscElem.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Mensual histórico"
        My.Application.DoEvents()
        dtaTAuxMensualHistorico.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        mensaje.Label1.Text = "Copiando Mensual medio"
        My.Application.DoEvents()
        dtaTAuxMensualMedio.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Tomas"
        My.Application.DoEvents()
        dtaToma.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando datos archivos simulación"
        My.Application.DoEvents()
        ' Simulation-file rows are copied from the source here, whereas PrimerEscenario creates
        ' them with NuevoEscenario.
        dtaArchivosSimulacion.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando datos documentos adjuntos"
        My.Application.DoEvents()
        dtaInfoAnex.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad contaminantes de primer orden"
        My.Application.DoEvents()
        dtaMCCtte1Orden.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad curvas de modulación"
        My.Application.DoEvents()
        dtaMCCurva.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad datos generales contaminantes"
        My.Application.DoEvents()
        dtaMCDatosGeneralesContaminantes.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)
        mensaje.Label1.Text = "Copiando Calidad datos generales"
        My.Application.DoEvents()
        dtaMC_DatosGenerales.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad Depuración"
        My.Application.DoEvents()
        dtaMCDepuracion.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad conducciones"
        My.Application.DoEvents()
        dtaDGConducciones.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad embalses"
        My.Application.DoEvents()
        dtaDGEmbalses.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad oxígeno disuelto"
        My.Application.DoEvents()
        dtaMCOxigeno.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad contaminación difusa"
        My.Application.DoEvents()
        dtaMCCargaDifusa.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad temperatura"
        My.Application.DoEvents()
        dtaMCTemperatura.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad condiciones iniciales"
        My.Application.DoEvents()
        dtaMCCondIniciales.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Calidad archivos simulación"
        My.Application.DoEvents()
        dtaMCArchivosSimulacion.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Gis capas"
        My.Application.DoEvents()
        dtaGisCapas.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        mensaje.Label1.Text = "Copiando Gis versus Simges"
        My.Application.DoEvents()
        dtaGis2Simges.CopiarDesdeEscenario(praCodEscenActual, esc.CodEscenario)

        ' The returned row is read again from the database, so it carries the prefixed names and
        ' the chosen PathEscenario.
        mensaje.Close()
        Return dtEscenarios.GetDataByCodEscenario(praCodEscenActual).Rows(0)

    End Function

    ''' <summary>
    ''' Genera las tablas asociadas a un nuevo escenario de calidad
    ''' </summary>
    Public Sub NuevoEscenarioCalidad(ByVal CodEscenario As Integer)
        ' With On Error Resume Next, each seeding call runs even if an earlier one fails, and no
        ' failure is reported to the caller.
        On Error Resume Next
        dtaMC_DatosGenerales.NuevoEscenario(CodEscenario)
        dtaMCDatosGeneralesContaminantes.NuevoEscenario(CodEscenario, 0)
        dtaArchivosSimulacion.NuevoEscenario(CodEscenario)
        dtaMCArchivosSimulacion.NuevoEscenario(CodEscenario)
        dtaMCTX_DatosGenerales.InsertarSolidosSuspendidos(CodEscenario)
        dtaMCCurva.NuevoEscenario(CodEscenario)

    End Sub

    ''' <summary>
    ''' Scoped to the current scenario code held in m_praCodEscenario.
    ''' </summary>
    Public Function DameArchivosSimulacion() As AQTDataSet.ArchivosSimulacionDataTable
        Return dtaArchivosSimulacion.GetDataByCodEscenario(m_praCodEscenario)
    End Function
    ''' <summary>
    ''' Reports a failed write with a message box and returns False instead of propagating the
    ''' exception.
    ''' </summary>
    Public Function UpdateArchivosSimulacion(ByVal elem As AQTDataSet.ArchivosSimulacionDataTable) As Boolean
        Try
            dtaArchivosSimulacion.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the row into the shared state fields before writing it. Those fields keep the new
    ''' values even when the write fails and False is returned.
    ''' </summary>
    Public Function UpdateEscenario(ByVal elem As AQTDataSet.EscenarioRow) As Boolean
        Try
            praPathEscenario = elem.PathEscenario
            praTopologia = elem.ArchTopo

            m_praCodEscenario = elem.CodEscenario
            m_praNombreEscenario = elem.NomEscenario
            m_praNombreModelo = elem.NomModelo
            m_praTipoModelo = elem.TipoModelo
            mDatosAportacionesGesCal = elem.DatosAportacionesGesCal
            mDatosAportacionesSimGes = elem.DatosAportacionesSimGes
            praArchResul = elem.ArchResul
            praArchAport = elem.ArchAport
            praModelarGesCal = elem.SimulaGescal
            praModelarSimRisk = elem.SimulaSimRisk
            praModelarOptiGes = elem.SimulaOptiges

            dtEscenarios.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns every scenario in the connected database, with no filter on the current code.
    ''' </summary>
    Public Function DameListaEscenarios() As AQTDataSet.EscenarioDataTable
        Return dtEscenarios.GetData
    End Function

    ''' <summary>
    ''' Rows(0) raises an error when no scenario has the current code.
    ''' </summary>
    Public Function DameEscenarioActual() As AQTDataSet.EscenarioRow
        Return dtEscenarios.GetDataByCodEscenario(m_praCodEscenario).Rows(0)
    End Function

#End Region

#Region "Esquema Físico"
    ''' <summary>
    ''' These node queries pass the current scenario code along with the element code to the element
    ''' adapter.
    ''' </summary>
    Public Function DameNudoMaximo() As Integer
        Return dtaEscElem.MaximoNudo(m_praCodEscenario)
    End Function

    Public Function DameNudoOrigen(ByVal CodElemento As Integer) As Integer
        Return dtaEscElem.NudoOrigen(m_praCodEscenario, CodElemento)
    End Function

    Public Function DameNudoDestino(ByVal CodElemento As Integer) As Integer
        Return dtaEscElem.NudoDestino(m_praCodEscenario, CodElemento)
    End Function

    ''' <summary>
    ''' Keeps a five-slot recently-used list in the settings. Only the entries above the file's old
    ''' slot shift down one place. For example, a file found in MRU3 moves MRU2 to MRU3 and MRU1 to
    ''' MRU2, then takes MRU1, leaving MRU4 and MRU5 as they were. A file not in MRU1 to MRU4 pushes
    ''' everything down, and the old MRU5 is lost.
    ''' </summary>
    Private Sub ActualizarMRU(ByVal File As String)

        If File = My.Settings.MRU1.ToString Then
            'Don't do anything

        ElseIf File = My.Settings.MRU2.ToString Then

            My.Settings.MRU2 = My.Settings.MRU1

        ElseIf File = My.Settings.MRU3.ToString Then

            My.Settings.MRU3 = My.Settings.MRU2
            My.Settings.MRU2 = My.Settings.MRU1

        ElseIf File = My.Settings.MRU4.ToString Then

            My.Settings.MRU4 = My.Settings.MRU3
            My.Settings.MRU3 = My.Settings.MRU2
            My.Settings.MRU2 = My.Settings.MRU1

        Else

            My.Settings.MRU5 = My.Settings.MRU4
            My.Settings.MRU4 = My.Settings.MRU3
            My.Settings.MRU3 = My.Settings.MRU2
            My.Settings.MRU2 = My.Settings.MRU1
        End If

        My.Settings.MRU1 = File

        ' Saving persists the reordered list at once instead of waiting for application exit.
        My.Settings.Save()

    End Sub

#End Region

#Region "Información anexa"

    ''' <summary>
    ''' Replaces the single attachment of an element by deleting any existing one and then inserting
    ''' the new name. A delete error is shown but does not stop the insert. An insert error returns
    ''' False without a message.
    ''' </summary>
    Public Function InsertAdjuntarArchivo(ByVal CodElemento As Integer, ByVal FileName As String) As Boolean
        Try

            Try
                dtaInfoAnex.BorrarAdjunto(m_praCodEscenario, CodElemento)
            Catch ex2 As Exception
                MsgBox(ex2.Message, MsgBoxStyle.Critical)
            End Try


            dtaInfoAnex.Insert(m_praCodEscenario, CodElemento, FileName)

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing after showing the error, so callers must check for it before use.
    ''' </summary>
    Public Function DameAdjuntarArchivo(ByVal CodElemento As Integer) As AQTDataSet.TAuxInfoAnexDataTable
        Try

            Return dtaInfoAnex.GetDataByCodElemento(m_praCodEscenario, CodElemento)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function

#End Region

#Region "Reglas de operación"
    ''' <summary>
    ''' These rule-of-operation tables are all filtered by the current scenario code.
    ''' </summary>
    Public Function DameIndicadoresAlarma() As AQTDataSet.IndicAlarmaDataTable
        Return dtaIndicAlarma.GetDataByCodEscenario(m_praCodEscenario)
    End Function
    Public Function DameIndicIAEmbalses() As AQTDataSet.TAuxIAEmbalsesDataTable
        Return dtaIndicIAEmbalses.GetDataByCodEscenario(m_praCodEscenario)
    End Function
    Public Function DameIndicIACoef() As AQTDataSet.TAuxIAVolCoefDataTable
        Return dtaIndicIACoef.GetDataByCodEscenario(m_praCodEscenario)
    End Function
#End Region

#Region "Aportaciones"
    ''' <summary>
    ''' Reads the header of an inflow file. It skips three lines, reads the column count N from the
    ''' fourth line, then splits the fifth line on quotes and tabs, skips the first two tokens, and
    ''' returns the next N column names.
    ''' </summary>
    Public Function LeerColumnasAportacion(ByVal FileName As String) As String()
        Try
            ' Stored as a bare name inside the scenario folder; a rooted path is kept as it is.
            Dim LecturaAp = My.Computer.FileSystem.OpenTextFileReader(Path.Combine(praPathBaseDatos & praPathEscenario, FileName), System.Text.Encoding.UTF8)
            Dim numApor As Integer
            Dim elementos() As String
            Dim textoAcum, textoLeido() As String
            Dim delimiters() As Char

            LecturaAp.ReadLine() '# Título
            LecturaAp.ReadLine() ' Unidad de volumen:
            LecturaAp.ReadLine() ' Nombre del proyecto
            ' CInt raises an error on a non-numeric line, which the general handler shows. ReDim
            ' with N - 1 gives exactly N slots.
            numApor = CInt(LecturaAp.ReadLine)
            ReDim elementos(numApor - 1)


            delimiters = New Char() {ControlChars.Quote, ControlChars.Tab}

            textoLeido = LecturaAp.ReadLine.Split(delimiters, StringSplitOptions.RemoveEmptyEntries)

            ' Trimming, rejoining and splitting again removes tokens that were only blanks. For
            ' example, "A" "B" with a space between the quotes yields "A", " ", "B", then "A", "",
            ' "B", then "A\t\tB", which splits back to A and B.
            For i = 0 To textoLeido.Length - 1
                textoLeido(i) = Trim(textoLeido(i))
            Next
            textoAcum = String.Join(ControlChars.Tab, textoLeido)
            textoLeido = textoAcum.Split(delimiters, StringSplitOptions.RemoveEmptyEntries)

            ' If the line holds fewer than 2 + N tokens, ConstrainedCopy raises an
            ' ArgumentException. The general handler catches it and the method returns Nothing.
            Array.ConstrainedCopy(textoLeido, 2, elementos, 0, numApor)

            Return elementos

        Catch ex As ArgumentNullException

            ' Path.Combine raises ArgumentNullException when FileName is Nothing, which this
            ' branch reports as a missing inflow file.
            MsgBox("No se ha espcificado el archivo de aportaciones", MsgBoxStyle.Critical)
            Return Nothing
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function

#End Region


#End Region

    ''' <summary>
    ''' After a failure the message is shown and the function falls off its end, so the caller
    ''' receives 0, the Integer default.
    ''' </summary>
    Public Function DameTipoElemento(ByVal CodElemento As Object) As Integer
        Try
            Return dtTipoElemento.TipoElemento(m_praCodEscenario, CodElemento)
        Catch ex As Exception
            MsgBox(My.Resources.ErrorElemNoEncontrado, MsgBoxStyle.Critical)
        End Try
    End Function
    ''' <summary>
    ''' Returns an empty string when the element cannot be found or the lookup fails.
    ''' </summary>
    Public Function DameNombreElemento(ByVal CodElemento As Object) As String
        Try
            Return dtaEscElem.NombreElemento(m_praCodEscenario, CodElemento)
        Catch ex As Exception
            MsgBox(My.Resources.ErrorElemNoEncontrado, MsgBoxStyle.Critical)
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' The (0) index raises an error, which is not caught here, when the element has no row in the
    ''' current scenario.
    ''' </summary>
    Public Function DameEscElemRow(ByVal CodElemento As Integer) As AQTDataSet.TAuxEscElemRow
        Return dtaEscElem.GetDataDameElemento(m_praCodEscenario, CodElemento)(0)
    End Function

    ''' <summary>
    ''' These element adapters take the element code first and the scenario code second, the reverse
    ''' of the element-table calls above.
    ''' </summary>
    Public Function DameAcuiferoRow(ByVal CodElemento As Integer) As AQTDataSet.AcuiferosRow
        Return dtaAcuifero.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)
    End Function
    Public Function DameConduccionRow(ByVal CodElemento As Integer) As AQTDataSet.ConduccionesRow
        Return dtaConduccion.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)
    End Function
    Public Function DameCentralHidroRow(ByVal CodElemento As Integer) As AQTDataSet.CentralHidroRow
        Return dtaCentralHidro.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)
    End Function

    Public Function DameRecargaRow(ByVal CodElemento As Integer) As AQTDataSet.RecargaArtifRow
        Return dtaRecarga.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)
    End Function
    Public Function DameAportacionRow(ByVal CodElemento As Integer) As AQTDataSet.AportacionRow
        Return dtaAportaciones.GetDataByCodElem(CodElemento, m_praCodEscenario)(0)
    End Function
    ''' <summary>
    ''' Returns the historical monthly rows for one element of the current scenario, and TipoDato is
    ''' passed straight through to the adapter query.
    ''' </summary>
    Public Function DameAportacionHisto(ByVal CodElemento As Integer, _
                                        ByVal TipoDato As Integer) _
                                As AQTDataSet.TAuxMensualHistorDataTable
        Return dtaApoHisto.GetDataByApoHisto(CodElemento, m_praCodEscenario, TipoDato)
    End Function

    ''' <summary>
    ''' Pivoted form of the same historical data. Its adapter takes the scenario code first, unlike
    ''' the unpivoted query.
    ''' </summary>
    Public Function DameAportacionHistoPivot(ByVal CodElemento As Integer, _
                                             ByVal TipoDato As Integer) _
                                                    As AQTDataSet.AportacionHistoricaDataTable
        Return dtaApoHistoPivot.GetDataBy(m_praCodEscenario, CodElemento, TipoDato)
    End Function
End Class
