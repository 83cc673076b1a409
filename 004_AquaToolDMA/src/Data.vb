' Opens a project database file, makes a backup copy of it, points a large set of typed table
' adapters at it and loads the scenario to work with. AbrirProyecto keeps the previous database
' path, switches m_praBaseDatos to the new file and calls ConnectString so each adapter uses the
' Jet OLE DB provider on that file. On failure it puts the old path back and calls ConnectString
' again. After CompruebaVersion accepts the file, it reads the scenario table and either takes the
' single scenario directly or asks the user to choose among several. It copies the scenario's
' paths and flags into the class fields, then checks the topology file before recording the file
' as open.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class Data

#Region "Declaraciones"
    'Global
    Const str_Connnec = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    ''' <summary>
    ''' Packs the application version into one number as Major plus Minor/100, so version 3.5 gives
    ''' 3 + 5/100 = 3.05 and version 3.12 gives 3.12. The result is a Single, so it only
    ''' approximates that decimal.
    ''' </summary>
    Private Version As Single = My.Application.Info.Version.Major + My.Application.Info.Version.Minor / 100 'cuidado aquí 
    'Escenarios
    Private dtEscenarios As New AquaToolDMA.AQTDataSetTableAdapters.EscenarioTableAdapter
    ''' <summary>
    ''' Holds the scenario rows. AbrirProyecto replaces it with the result of dtEscenarios.GetData()
    ''' and counts its rows to decide how the scenario is chosen.
    ''' </summary>
    Private dsEscenarios As New AQTDataSet.EscenarioDataTable
    ''' <summary>
    ''' Each adapter below owns its own Connection. dtTipoElemento and dtaEscElem are separate
    ''' instances of the same adapter type, so ConnectString has to update both.
    ''' </summary>
    Private dtTipoElemento As New AquaToolDMA.AQTDataSetTableAdapters.TAuxEscElemTableAdapter
    Private dsTipoElemento As New AQTDataSet.TAuxEscElemDataTable
    Private dtaElementosTipos As New AquaToolDMA.AQTDataSetTableAdapters.ElementosTiposTableAdapter
    Private dtaTiposElem As New AquaToolDMA.AQTDataSetTableAdapters.TAuxElemTipoTableAdapter
    Private dtaEscElem As New AquaToolDMA.AQTDataSetTableAdapters.TAuxEscElemTableAdapter
    Private dtaInfoAnex As New AquaToolDMA.AQTDataSetTableAdapters.TAuxInfoAnexTableAdapter
    ''' <summary>
    ''' Public, unlike the other adapters, so it can be used from outside the class; its connection
    ''' string is still set by ConnectString like the rest.
    ''' </summary>
    Public dtaVersion As New AquaToolDMA.AQTDataSetTableAdapters.VersionTableAdapter
    Private dsVersion As New AQTDataSet.VersionDataTable
    Private dtaConduccion As New AquaToolDMA.AQTDataSetTableAdapters.ConduccionesTableAdapter
    Private dtaTAuxMensualMedio As New AquaToolDMA.AQTDataSetTableAdapters.TAuxMensualMedioTableAdapter
    Private dtaTAuxMensualHistorico As New AquaToolDMA.AQTDataSetTableAdapters.TAuxMensualHistorTableAdapter
    Private dtaIndicAlarma As New AquaToolDMA.AQTDataSetTableAdapters.IndicAlarmaTableAdapter
    Private dtaIndicIAEmbalses As New AquaToolDMA.AQTDataSetTableAdapters.TAuxIAEmbalsesTableAdapter
    Private dtaIndicIACoef As New AquaToolDMA.AQTDataSetTableAdapters.TAuxIAVolCoefTableAdapter
    Private dtaAportaciones As New AquaToolDMA.AQTDataSetTableAdapters.AportacionTableAdapter
    Private dtaAportacionesArchivo As New AquaToolDMA.AQTDataSetTableAdapters.AportacionArchivoTableAdapter
    Private dtaBombeosAdic As New AquaToolDMA.AQTDataSetTableAdapters.BombeosAdicTableAdapter
    Private dtaAccElem As New AquaToolDMA.AQTDataSetTableAdapters.TAuxAccElemTableAdapter
    Private dtaParamControl As New AquaToolDMA.AQTDataSetTableAdapters.TAuxParContTableAdapter
    Private dtaDemanda As New AquaToolDMA.AQTDataSetTableAdapters.DemandaConsTableAdapter
    Private dtaRetorno As New AquaToolDMA.AQTDataSetTableAdapters.ElemRetornoTableAdapter
    Private dtaRecarga As New AquaToolDMA.AQTDataSetTableAdapters.RecargaArtifTableAdapter
    Private dtaToma As New AquaToolDMA.AQTDataSetTableAdapters.TomaDemandaTableAdapter
    Private dtaCentralHidro As New AquaToolDMA.AQTDataSetTableAdapters.CentralHidroTableAdapter
    Private dtaEmbalse As New AquaToolDMA.AQTDataSetTableAdapters.EmbalsesTableAdapter
    Private dtaGeometria As New AquaToolDMA.AQTDataSetTableAdapters.TAuxGeomEmbTableAdapter
    Private dtaAcuifero As New AquaToolDMA.AQTDataSetTableAdapters.AcuiferosTableAdapter
    Private dtaAcuifAutovalores As New AquaToolDMA.AQTDataSetTableAdapters.AcuifAutovaloresTableAdapter
    Private dtaAcuifEstadoInicial As New AquaToolDMA.AQTDataSetTableAdapters.AcuifEstadoInicialTableAdapter
    Private dtaAcuifAEPozos As New AquaToolDMA.AQTDataSetTableAdapters.AcuifAEPozosTableAdapter
    Private dtaAcuifMatrizPaso As New AquaToolDMA.AQTDataSetTableAdapters.AcuifMatrizdePasoTableAdapter
    Private dtaTauxArchivos As New AquaToolDMA.AQTDataSetTableAdapters.TauxArchivosTableAdapter
    Private dtaArchivosSimulacion As New AquaToolDMA.AQTDataSetTableAdapters.ArchivosSimulacionTableAdapter
    ''' <summary>
    ''' A second instance of the same adapter type as dtaTAuxMensualHistorico, with its own
    ''' connection that ConnectString sets separately.
    ''' </summary>
    Private dtaApoHisto As New AquaToolDMA.AQTDataSetTableAdapters.TAuxMensualHistorTableAdapter
    Private dtaApoHistoPivot As New AquaToolDMA.AQTDataSetTableAdapters.AportacionHistoricaTableAdapter
    Private dtaApoMediaPivot As New AquaToolDMA.AQTDataSetTableAdapters.AportacionMediaTableAdapter
    'Calidad
    Private dtaDGConducciones As New AquaToolDMA.AQTDataSetTableAdapters.MC_DGConduccionesTableAdapter
    Private dtaMCtAux As New AquaToolDMA.AQTDataSetTableAdapters.MC_TAuxTablasTableAdapter
    Private dtaMCTemperatura As New AquaToolDMA.AQTDataSetTableAdapters.MC_TemperaturaTableAdapter
    Private dtaMCOxigeno As New AquaToolDMA.AQTDataSetTableAdapters.MC_OxigenoDisueltoTableAdapter
    Private dtaMCCurva As New AquaToolDMA.AQTDataSetTableAdapters.MC_curvasModulacionTableAdapter
    Private dtaMCContaArbitrarios As New AquaToolDMA.AQTDataSetTableAdapters.MC_ContaminantesArbitrariosTableAdapter
    Private dtaMCContaDifusa As New AquaToolDMA.AQTDataSetTableAdapters.MC_ContaminacionDifusaTableAdapter
    Private dtaMCCondIniciales As New AquaToolDMA.AQTDataSetTableAdapters.MC_CondInicialTableAdapter
    Private dtaMCDepuracion As New AquaToolDMA.AQTDataSetTableAdapters.MC_DepuracionTableAdapter
    Private dtaMCDatosGeneralesContaminantes As New AquaToolDMA.AQTDataSetTableAdapters.MCDatosGeneralesContaminantesTableAdapter
    Private dtaMC_DatosGenerales As New AquaToolDMA.AQTDataSetTableAdapters.MC_DatosGeneralesTableAdapter
    Private dtaDGEmbalses As New AquaToolDMA.AQTDataSetTableAdapters.MC_DGEmbalsesTableAdapter
    Private dtaMCCtte1Orden As New AquaToolDMA.AQTDataSetTableAdapters.MC_ctmt1ordenTableAdapter
    Private dtaMCCargaDifusa As New AquaToolDMA.AQTDataSetTableAdapters.MC_TAuxCargaContDifusaTableAdapter
    Private dtaMCArchivosSimulacion As New AquaToolDMA.AQTDataSetTableAdapters.MC_ArchivosSimulacionTableAdapter
    Private dtaMCTX_DatosGenerales As New AquaToolDMA.AQTDataSetTableAdapters.MCTX_DatosGeneralesTableAdapter
    Private dtaMCTX_Concentraciones As New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
    Private dtaMCTX_SolidosSusp As New AquaToolDMA.AQTDataSetTableAdapters.MCTX_SolidosSuspTableAdapter
    Private dtaMCTX_Toxicos As New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ToxicosTableAdapter
    'STAR
    Private dtaRKEstadisticas As New AquaToolDMA.AQTDataSetTableAdapters.RK_EstadisticasTableAdapter
    Private dtaRKIsoP As New AquaToolDMA.AQTDataSetTableAdapters.RK_IsopTableAdapter
    'GIS
    Private dtaGisCapas As New AquaToolDMA.AQTDataSetTableAdapters.GisCapasTableAdapter
    Private dtaGis2Simges As New AquaToolDMA.AQTDataSetTableAdapters.GistoSimGesTableAdapter
    Private dtaGisTiposMasas As New AquaToolDMA.AQTDataSetTableAdapters.TAuxTiposMasasAguaTableAdapter
#Region "Variables públicas"
    Public htDBFCapas As New Hashtable
    Public praModelarGesCal As Boolean = False
    Public praModelarSimRisk As Boolean = False
    Public bCargandoProyecto As Boolean = False
#End Region
#Region "Variables privadas"
    Private mSinCambios As Boolean = True
    ''' <summary>
    ''' Path of the open project database. ConnectString appends it to str_Connnec for every
    ''' adapter, and AbrirProyecto puts back its previous value when an open fails.
    ''' </summary>
    Private m_praBaseDatos As String
    Private m_praTopologia As String
    Private m_praCodEscenario As Integer

    Private m_praNombreEscenario As String
    Private m_praNombreModelo As String
    Private m_praTipoModelo As String

    Private m_praModelarOptiGes As Boolean = False
   
    ''' <summary>
    ''' File name of the last project that AbrirProyecto opened successfully. It is set only at the
    ''' end of a successful open, and AbrirProyecto compares against it to refuse reopening the same
    ''' file.
    ''' </summary>
    Private m_SysFileName As String

    Private m_praPathEscenario As String
    Private m_praArchResul As String
    Private m_praArchAport As String
    Private m_praArchGescal As String
    Private m_praArchAportGescal As String
    ''' <summary>
    ''' General water-quality row of the open scenario, or Nothing when DameDatosGeneralesCalidad
    ''' does not return exactly one row.
    ''' </summary>
    Private m_MCDatosGenerales As AQTDataSet.MC_DatosGeneralesRow

    ''' <summary>
    ''' Number of scenario rows read at open time. A value of 1 selects that scenario automatically,
    ''' more than 1 shows the selection dialog, and 0 only shows a message.
    ''' </summary>
    Private m_praNumEscenarios As Integer

    Private mDatosAportacionesSimGes As Integer
    Private mDatosAportacionesGesCal As Integer

#End Region
#End Region


  

#Region "Cadena de conexión a la base de datos"
    ''' <summary>
    ''' Points each table adapter declared above at the database in m_praBaseDatos, giving it the
    ''' Jet OLE DB prefix followed by that path; a path P gives
    ''' Provider=Microsoft.Jet.OLEDB.4.0;Data Source=P. It must run after every change to
    ''' m_praBaseDatos, including when AbrirProyecto puts back the previous path, or the adapters
    ''' keep querying the old file. Only the strings change here; no connection is opened.
    ''' </summary>
    Private Sub ConnectString()

        dtTipoElemento.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaEscElem.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaTiposElem.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        'Escenarios
        dtaConduccion.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaTAuxMensualMedio.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaTAuxMensualHistorico.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaIndicAlarma.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaIndicIAEmbalses.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaIndicIACoef.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtEscenarios.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAccElem.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaParamControl.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaDemanda.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaToma.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaRetorno.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaRecarga.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAportaciones.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAportacionesArchivo.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaBombeosAdic.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaCentralHidro.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaEmbalse.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaGeometria.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAcuifero.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAcuifAutovalores.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAcuifEstadoInicial.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAcuifAEPozos.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaAcuifMatrizPaso.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        'Calidad
        dtaDGConducciones.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCtAux.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCTemperatura.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCCurva.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCOxigeno.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCContaArbitrarios.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCContaDifusa.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCCondIniciales.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCDepuracion.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        dtaMCDatosGeneralesContaminantes.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        dtaMC_DatosGenerales.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCCtte1Orden.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCCargaDifusa.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        'General
        dtaDGEmbalses.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        'GIS
        dtaGisCapas.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaGis2Simges.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaElementosTipos.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaGisTiposMasas.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        dtaTauxArchivos.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaInfoAnex.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        dtaArchivosSimulacion.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCArchivosSimulacion.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        dtaVersion.Connection.ConnectionString = str_Connnec & m_praBaseDatos

        'Datos pivot para demandas y aportaciones
        dtaApoHisto.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaApoHistoPivot.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaApoMediaPivot.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        'Datos Star
        dtaRKEstadisticas.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaRKIsoP.Connection.ConnectionString = str_Connnec & m_praBaseDatos
#Region "Calidad abiertos hasta su cierre"
        dtaMCTX_DatosGenerales.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCTX_Concentraciones.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCTX_SolidosSusp.Connection.ConnectionString = str_Connnec & m_praBaseDatos
        dtaMCTX_Toxicos.Connection.ConnectionString = str_Connnec & m_praBaseDatos
#End Region
    End Sub
#End Region

#Region "gestión de ficheros"
    ''' <summary>
    ''' Abre un fichero de proyecto .dma y carga las tablas de datos generales del modelo (VersionTable, EscenarioTable)
    ''' Tras ciertas comprobaciones sobre el fichero y la versión en bbdd
    ''' </summary>
    ''' <param name="FileName">Ruta y nombre del fichero</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AbrirProyecto(ByVal FileName As String, Optional ByVal BuscarTopo As Integer = -1) As Boolean
        ' Opening the file that is already open is refused with a message and returns False before
        ' any state changes.
        If m_SysFileName = FileName Then
            MsgBox(My.Resources.dataError2, MsgBoxStyle.Information)
            Return False
        End If

        'Copia previa al fichero
        Dim bd_dir As String = m_praBaseDatos
        ' The new path is set before the backup so the copy uses it. bd_dir keeps the old path so
        ' each failure branch below can restore it.
        m_praBaseDatos = FileName
        Try
            ' Makes FileName.bak beside the project, overwriting any earlier backup. A missing
            ' file or any other copy error shows a message and exits with the default False and
            ' m_praBaseDatos restored. ConnectString has not run yet, so the adapters still point
            ' at the old file.
            System.IO.File.Copy(m_praBaseDatos, m_praBaseDatos & ".bak", True)
        Catch ex As System.IO.FileNotFoundException
            MsgBox(My.Resources.msgNoSeHaEncontradoelProyecto & m_praBaseDatos, MsgBoxStyle.Critical)
            m_praBaseDatos = bd_dir
            Exit Function
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            m_praBaseDatos = bd_dir
            Exit Function
        End Try

        'Crea cadena de conexión
        ConnectString()
        ' ConnectString has just repointed the adapters at the new file, so from here on a failure
        ' must restore bd_dir and call ConnectString again. SinCambios is set True for the newly
        ' opened project.
        SinCambios = True

        Try

            ' CompruebaVersion decides whether loading goes on. When it returns False, the old
            ' path and connections are put back and the function returns False.
            If CompruebaVersion() = True Then
                dsEscenarios = dtEscenarios.GetData()
                bCargandoProyecto = True
                bCargandoProyecto = False
                ' The row count chooses the branch below: a single scenario is taken directly,
                ' several go through the selection dialog, and none only shows a message.
                m_praNumEscenarios = dsEscenarios.Rows.Count
                If m_praNumEscenarios = 1 Then
                    ' A failure while copying the scenario fields is shown to the user.
                    ' Loading then stops and the function returns False.
                    Try
                        ' Copies the paths, names, model type, contribution data settings and
                        ' simulation flags of the only scenario into the class fields. The
                        ' multi-scenario branch makes the same assignments from the chosen row.
                        Me.praPathEscenario = dsEscenarios(0).PathEscenario
                        Me.praTopologia = dsEscenarios(0).ArchTopo
                        Me.m_praCodEscenario = dsEscenarios(0).CodEscenario
                        Me.m_praNombreEscenario = dsEscenarios(0).NomEscenario
                        Me.m_praNombreModelo = dsEscenarios(0).NomModelo
                        Me.m_praTipoModelo = dsEscenarios(0).TipoModelo
                        Me.mDatosAportacionesSimGes = dsEscenarios(0).DatosAportacionesSimGes
                        Me.mDatosAportacionesGesCal = dsEscenarios(0).DatosAportacionesGesCal
                        Me.praArchResul = dsEscenarios(0).ArchResul
                        Me.praArchAport = dsEscenarios(0).ArchAport
                        Me.praModelarGesCal = dsEscenarios(0).SimulaGescal
                        Me.praModelarSimRisk = dsEscenarios(0).SimulaSimRisk
                        Me.praModelarOptiGes = dsEscenarios(0).SimulaOptiges

                        ' The Gescal result and contribution paths come from the general quality
                        ' table only when it has exactly one row. With none or several,
                        ' m_MCDatosGenerales is cleared and praArchGescal and praArchAportGescal
                        ' keep their previous values.
                        If Me.DameDatosGeneralesCalidad.Rows.Count = 1 Then
                            m_MCDatosGenerales = Me.DameDatosGeneralesCalidad().Rows(0)
                            Me.praArchGescal = m_MCDatosGenerales.ArchResul
                            Me.praArchAportGescal = m_MCDatosGenerales.ArchAport
                        Else
                            m_MCDatosGenerales = Nothing
                        End If

                        ' ActualizarMRU receives the opened file name only after every scenario
                        ' field was set without error.
                        ActualizarMRU(FileName)

                    Catch ex As Exception
                        MsgBox(ex.Message)
                        m_praBaseDatos = bd_dir
                        ConnectString()
                        Return False
                    End Try
                ElseIf m_praNumEscenarios > 1 Then
' Target of the GoTo from the topology check, so the user can pick another scenario when the
' chosen one's topology file is missing. That jump reaches the dialog even when the project has a
' single scenario.
Label_Recargar_Seleccionar_Escenario:
                    ' CodEscenario is reset to 0 before each display of the dialog, which is shown
                    ' modally over Main.
                    My.Forms.SeleccionarEscenario.CodEscenario = 0
                    My.Forms.SeleccionarEscenario.ShowDialog(Main)
                   
                    ' If the user cancels, none of the scenario fields change and the open
                    ' returns False.
                    If My.Forms.SeleccionarEscenario.DialogResult = DialogResult.OK Then

                        ' The chosen row is read from the dialog's RowEscenario, and its fields
                        ' are copied exactly as in the single-scenario branch.
                        Dim vRowEscenario As AQTDataSet.EscenarioRow
                        vRowEscenario = My.Forms.SeleccionarEscenario.RowEscenario

                        Me.praPathEscenario = vRowEscenario.PathEscenario
                        Me.praTopologia = vRowEscenario.ArchTopo
                        Me.m_praCodEscenario = vRowEscenario.CodEscenario
                        Me.m_praNombreEscenario = vRowEscenario.NomEscenario
                        Me.m_praNombreModelo = vRowEscenario.NomModelo

                        Me.m_praTipoModelo = vRowEscenario.TipoModelo
                        Me.mDatosAportacionesSimGes = vRowEscenario.DatosAportacionesSimGes
                        Me.mDatosAportacionesGesCal = vRowEscenario.DatosAportacionesGesCal

                        Me.praArchResul = vRowEscenario.ArchResul
                        Me.praArchAport = vRowEscenario.ArchAport
                        Me.praModelarGesCal = vRowEscenario.SimulaGescal
                        Me.praModelarSimRisk = vRowEscenario.SimulaSimRisk
                        Me.praModelarOptiGes = vRowEscenario.SimulaOptiges

                        ' Same rule as the single-scenario branch: the Gescal paths are taken only
                        ' when the quality table holds exactly one row.
                        If Me.DameDatosGeneralesCalidad.Rows.Count = 1 Then
                            m_MCDatosGenerales = Me.DameDatosGeneralesCalidad().Rows(0)
                            Me.praArchGescal = m_MCDatosGenerales.ArchResul
                            Me.praArchAportGescal = m_MCDatosGenerales.ArchAport
                        Else
                            m_MCDatosGenerales = Nothing
                        End If

                        'Copia previa al fichero
                        System.IO.File.Copy(m_praBaseDatos, m_praBaseDatos & ".bak", True)

                        ' The database was copied to FileName.bak a second time just above,
                        ' overwriting the first copy; ActualizarMRU then records the file.
                        ActualizarMRU(FileName)

                    Else
                        ' Puts bd_dir back and reruns ConnectString so the adapters return to the
                        ' previous database.
                        m_praBaseDatos = bd_dir
                        ConnectString()
                        Return False
                    End If
                Else
                    ' With no scenarios, only a message is shown. Execution continues to the
                    ' topology check and can still reach Return True.
                    MsgBox(My.Resources.errArchivoSinEscenarios)
                End If

                ' BuscarTopo defaults to -1, which runs the topology check; a caller passing 0 or
                ' more skips it.
                If BuscarTopo < 0 Then
                    Dim dtTEscElem As New AQTDataSet.TAuxEscElemDataTable
                    ' The check applies only when DameListaElementos returns at least one row, so
                    ' a scenario with an empty element list opens without a topology file.
                    dtTEscElem = Me.DameListaElementos
                    If dtTEscElem.Rows.Count > 0 Then
                        If System.IO.File.Exists(m_praTopologia) = False Then
                            ' Answering Yes sends control back to the scenario dialog to choose
                            ' again. Answering No returns False at once.
                            If MsgBox(My.Resources.errNoExisteElArchivoTopologia, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical) = MsgBoxResult.Yes Then

                                GoTo Label_Recargar_Seleccionar_Escenario

                            Else
                                Return False
                            End If
                        End If
                    End If
                End If

                'Copia previa al fichero
                If System.IO.File.Exists(m_praTopologia) Then
                    ' Backs up the topology file to a .bak copy beside it, overwriting an earlier
                    ' one, but only when the file exists.
                    System.IO.File.Copy(m_praTopologia, m_praTopologia & ".bak", True)
                End If

                ' Recorded only now, so a failed open never blocks a later attempt at the same
                ' file through the check at the top.
                m_SysFileName = FileName

                Return True
            Else
                ' CompruebaVersion returned False here, so the previous path and connections are
                ' restored. No Return is reached, so the function returns the default False.
                m_praBaseDatos = bd_dir
                ConnectString()
            End If

        Catch ex As Exception
            ' Any exception after the connection strings were changed is shown here. The function
            ' then returns False, with the previous database path and connections restored.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            m_praBaseDatos = bd_dir
            ConnectString()
        End Try

    End Function

#End Region

End Class
