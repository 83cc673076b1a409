'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AQTDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAportacion As AportacionDataTable
    
    Private tableBombeosAdic As BombeosAdicDataTable
    
    Private tableCentralHidro As CentralHidroDataTable

    Private tableDemandaCons As DemandaConsDataTable
    
    Private tableElemRetorno As ElemRetornoDataTable
    
    Private tableIndicAlarma As IndicAlarmaDataTable
    
    Private tableModelos As ModelosDataTable
    
    Private tableRecargaArtif As RecargaArtifDataTable

    Private tableTauxArchivos As TauxArchivosDataTable
    
    Private tableTAuxCondiHidra As TAuxCondiHidraDataTable
    
    Private tableTAuxElemTipo As TAuxElemTipoDataTable
    
    Private tableTAuxEscElem As TAuxEscElemDataTable
    
    Private tableTAuxGeomEmb As TAuxGeomEmbDataTable
    
    Private tableTAuxIAEmbalses As TAuxIAEmbalsesDataTable
    
    Private tableTAuxIAVolCoef As TAuxIAVolCoefDataTable
    
    Private tableTAuxMensualHistor As TAuxMensualHistorDataTable
    
    Private tableTAuxMensualMedio As TAuxMensualMedioDataTable
    
    Private tableTauxModelosTipos As TauxModelosTiposDataTable
    
    Private tableTAuxParCont As TAuxParContDataTable
    
    Private tableTAuxTipoDato As TAuxTipoDatoDataTable
    
    Private tableTomaDemanda As TomaDemandaDataTable
    
    Private tableEmbalses As EmbalsesDataTable
    
    Private tableAcuiferos As AcuiferosDataTable
    
    Private tableConducciones As ConduccionesDataTable

    Private tableAportacionArchivo As AportacionArchivoDataTable

    Private tableAcuifAutovalores As AcuifAutovaloresDataTable
    
    Private tableAcuifEstadoInicial As AcuifEstadoInicialDataTable
    
    Private tableMC_ctmt1orden As MC_ctmt1ordenDataTable
    
    Private tableMC_curvasModulacion As MC_curvasModulacionDataTable

    Private tableMC_DatosGenerales As MC_DatosGeneralesDataTable

    Private tableMC_Depuracion As MC_DepuracionDataTable

    Private tableMC_DGConducciones As MC_DGConduccionesDataTable

    Private tableMC_DGEmbalses As MC_DGEmbalsesDataTable

    Private tableMC_OxigenoDisuelto As MC_OxigenoDisueltoDataTable

    Private tableMC_TAuxCargaContDifusa As MC_TAuxCargaContDifusaDataTable

    Private tableMC_TAuxTablas As MC_TAuxTablasDataTable

    Private tableMC_Temperatura As MC_TemperaturaDataTable

    Private tableMCDatosGeneralesContaminantes As MCDatosGeneralesContaminantesDataTable

    Private tableMC_ContaminantesArbitrarios As MC_ContaminantesArbitrariosDataTable

    Private tableGisCapas As GisCapasDataTable

    Private tableGistoSimGes As GistoSimGesDataTable

    Private tableElementosTipos As ElementosTiposDataTable

    Private tableMC_ContaminacionDifusa As MC_ContaminacionDifusaDataTable

    Private tableAcuifAEPozos As AcuifAEPozosDataTable

    Private tableMC_CondInicial As MC_CondInicialDataTable

    Private tableAcuifMatrizdePaso As AcuifMatrizdePasoDataTable

    Private tableTAuxAccElem As TAuxAccElemDataTable

    Private tableMC_TAuxArchivos As MC_TAuxArchivosDataTable

    Private tableMC_alarmas As MC_alarmasDataTable

    Private tableMC_TAuxUmbralAlarma As MC_TAuxUmbralAlarmaDataTable

    Private tableTAuxTiposMasasAgua As TAuxTiposMasasAguaDataTable
    Private tableResulAnual As ResulAnualDataTable

    Private tableResulMensualHistor As ResulMensualHistorDataTable

    Private tableResulMensualMedio As ResulMensualMedioDataTable

    Private tableArchivosSimulacion As ArchivosSimulacionDataTable

    Private tableMC_ArchivosSimulacion As MC_ArchivosSimulacionDataTable

    Private tableEscenario As EscenarioDataTable

    Private tableVersion As VersionDataTable

    Private tableTAuxInfoAnex As TAuxInfoAnexDataTable

    Private tableAportacionHistorica As AportacionHistoricaDataTable

    Private tableAportacionMedia As AportacionMediaDataTable

    Private tableResulGarantias As ResulGarantiasDataTable

    Private tableRK_Estadisticas As RK_EstadisticasDataTable

    Private tableRK_Isop As RK_IsopDataTable

    Private tableMCTX_Concentraciones As MCTX_ConcentracionesDataTable

    Private tableMCTX_DatosGenerales As MCTX_DatosGeneralesDataTable

    Private tableMCTX_SolidosSusp As MCTX_SolidosSuspDataTable

    Private tableMCTX_Toxicos As MCTX_ToxicosDataTable

    Private tableDatosCalidad As DatosCalidadDataTable

    Private tableMC_Curvas As MC_CurvasDataTable

    Private tableTiposAE As TiposAEDataTable

    Private tableSimRiskVolIniEmbalses As SimRiskVolIniEmbalsesDataTable

    Private tableSimRiskAporPrevias As SimRiskAporPreviasDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Aportacion")) Is Nothing) Then
                MyBase.Tables.Add(New AportacionDataTable(ds.Tables("Aportacion")))
            End If
            If (Not (ds.Tables("BombeosAdic")) Is Nothing) Then
                MyBase.Tables.Add(New BombeosAdicDataTable(ds.Tables("BombeosAdic")))
            End If
            If (Not (ds.Tables("CentralHidro")) Is Nothing) Then
                MyBase.Tables.Add(New CentralHidroDataTable(ds.Tables("CentralHidro")))
            End If
            If (Not (ds.Tables("DemandaCons")) Is Nothing) Then
                MyBase.Tables.Add(New DemandaConsDataTable(ds.Tables("DemandaCons")))
            End If
            If (Not (ds.Tables("ElemRetorno")) Is Nothing) Then
                MyBase.Tables.Add(New ElemRetornoDataTable(ds.Tables("ElemRetorno")))
            End If
            If (Not (ds.Tables("IndicAlarma")) Is Nothing) Then
                MyBase.Tables.Add(New IndicAlarmaDataTable(ds.Tables("IndicAlarma")))
            End If
            If (Not (ds.Tables("Modelos")) Is Nothing) Then
                MyBase.Tables.Add(New ModelosDataTable(ds.Tables("Modelos")))
            End If
            If (Not (ds.Tables("RecargaArtif")) Is Nothing) Then
                MyBase.Tables.Add(New RecargaArtifDataTable(ds.Tables("RecargaArtif")))
            End If
            If (Not (ds.Tables("TauxArchivos")) Is Nothing) Then
                MyBase.Tables.Add(New TauxArchivosDataTable(ds.Tables("TauxArchivos")))
            End If
            If (Not (ds.Tables("TAuxCondiHidra")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxCondiHidraDataTable(ds.Tables("TAuxCondiHidra")))
            End If
            If (Not (ds.Tables("TAuxElemTipo")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxElemTipoDataTable(ds.Tables("TAuxElemTipo")))
            End If
            If (Not (ds.Tables("TAuxEscElem")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxEscElemDataTable(ds.Tables("TAuxEscElem")))
            End If
            If (Not (ds.Tables("TAuxGeomEmb")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxGeomEmbDataTable(ds.Tables("TAuxGeomEmb")))
            End If
            If (Not (ds.Tables("TAuxIAEmbalses")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxIAEmbalsesDataTable(ds.Tables("TAuxIAEmbalses")))
            End If
            If (Not (ds.Tables("TAuxIAVolCoef")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxIAVolCoefDataTable(ds.Tables("TAuxIAVolCoef")))
            End If
            If (Not (ds.Tables("TAuxMensualHistor")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxMensualHistorDataTable(ds.Tables("TAuxMensualHistor")))
            End If
            If (Not (ds.Tables("TAuxMensualMedio")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxMensualMedioDataTable(ds.Tables("TAuxMensualMedio")))
            End If
            If (Not (ds.Tables("TauxModelosTipos")) Is Nothing) Then
                MyBase.Tables.Add(New TauxModelosTiposDataTable(ds.Tables("TauxModelosTipos")))
            End If
            If (Not (ds.Tables("TAuxParCont")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxParContDataTable(ds.Tables("TAuxParCont")))
            End If
            If (Not (ds.Tables("TAuxTipoDato")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxTipoDatoDataTable(ds.Tables("TAuxTipoDato")))
            End If
            If (Not (ds.Tables("TomaDemanda")) Is Nothing) Then
                MyBase.Tables.Add(New TomaDemandaDataTable(ds.Tables("TomaDemanda")))
            End If
            If (Not (ds.Tables("Embalses")) Is Nothing) Then
                MyBase.Tables.Add(New EmbalsesDataTable(ds.Tables("Embalses")))
            End If
            If (Not (ds.Tables("Acuiferos")) Is Nothing) Then
                MyBase.Tables.Add(New AcuiferosDataTable(ds.Tables("Acuiferos")))
            End If
            If (Not (ds.Tables("Conducciones")) Is Nothing) Then
                MyBase.Tables.Add(New ConduccionesDataTable(ds.Tables("Conducciones")))
            End If
            If (Not (ds.Tables("AportacionArchivo")) Is Nothing) Then
                MyBase.Tables.Add(New AportacionArchivoDataTable(ds.Tables("AportacionArchivo")))
            End If
            If (Not (ds.Tables("AcuifAutovalores")) Is Nothing) Then
                MyBase.Tables.Add(New AcuifAutovaloresDataTable(ds.Tables("AcuifAutovalores")))
            End If
            If (Not (ds.Tables("AcuifEstadoInicial")) Is Nothing) Then
                MyBase.Tables.Add(New AcuifEstadoInicialDataTable(ds.Tables("AcuifEstadoInicial")))
            End If
            If (Not (ds.Tables("MC_ctmt1orden")) Is Nothing) Then
                MyBase.Tables.Add(New MC_ctmt1ordenDataTable(ds.Tables("MC_ctmt1orden")))
            End If
            If (Not (ds.Tables("MC_curvasModulacion")) Is Nothing) Then
                MyBase.Tables.Add(New MC_curvasModulacionDataTable(ds.Tables("MC_curvasModulacion")))
            End If
            If (Not (ds.Tables("MC_DatosGenerales")) Is Nothing) Then
                MyBase.Tables.Add(New MC_DatosGeneralesDataTable(ds.Tables("MC_DatosGenerales")))
            End If
            If (Not (ds.Tables("MC_Depuracion")) Is Nothing) Then
                MyBase.Tables.Add(New MC_DepuracionDataTable(ds.Tables("MC_Depuracion")))
            End If
            If (Not (ds.Tables("MC_DGConducciones")) Is Nothing) Then
                MyBase.Tables.Add(New MC_DGConduccionesDataTable(ds.Tables("MC_DGConducciones")))
            End If
            If (Not (ds.Tables("MC_DGEmbalses")) Is Nothing) Then
                MyBase.Tables.Add(New MC_DGEmbalsesDataTable(ds.Tables("MC_DGEmbalses")))
            End If
            If (Not (ds.Tables("MC_OxigenoDisuelto")) Is Nothing) Then
                MyBase.Tables.Add(New MC_OxigenoDisueltoDataTable(ds.Tables("MC_OxigenoDisuelto")))
            End If
            If (Not (ds.Tables("MC_TAuxCargaContDifusa")) Is Nothing) Then
                MyBase.Tables.Add(New MC_TAuxCargaContDifusaDataTable(ds.Tables("MC_TAuxCargaContDifusa")))
            End If
            If (Not (ds.Tables("MC_TAuxTablas")) Is Nothing) Then
                MyBase.Tables.Add(New MC_TAuxTablasDataTable(ds.Tables("MC_TAuxTablas")))
            End If
            If (Not (ds.Tables("MC_Temperatura")) Is Nothing) Then
                MyBase.Tables.Add(New MC_TemperaturaDataTable(ds.Tables("MC_Temperatura")))
            End If
            If (Not (ds.Tables("MCDatosGeneralesContaminantes")) Is Nothing) Then
                MyBase.Tables.Add(New MCDatosGeneralesContaminantesDataTable(ds.Tables("MCDatosGeneralesContaminantes")))
            End If
            If (Not (ds.Tables("MC_ContaminantesArbitrarios")) Is Nothing) Then
                MyBase.Tables.Add(New MC_ContaminantesArbitrariosDataTable(ds.Tables("MC_ContaminantesArbitrarios")))
            End If
            If (Not (ds.Tables("GisCapas")) Is Nothing) Then
                MyBase.Tables.Add(New GisCapasDataTable(ds.Tables("GisCapas")))
            End If
            If (Not (ds.Tables("GistoSimGes")) Is Nothing) Then
                MyBase.Tables.Add(New GistoSimGesDataTable(ds.Tables("GistoSimGes")))
            End If
            If (Not (ds.Tables("ElementosTipos")) Is Nothing) Then
                MyBase.Tables.Add(New ElementosTiposDataTable(ds.Tables("ElementosTipos")))
            End If
            If (Not (ds.Tables("MC_ContaminacionDifusa")) Is Nothing) Then
                MyBase.Tables.Add(New MC_ContaminacionDifusaDataTable(ds.Tables("MC_ContaminacionDifusa")))
            End If
            If (Not (ds.Tables("AcuifAEPozos")) Is Nothing) Then
                MyBase.Tables.Add(New AcuifAEPozosDataTable(ds.Tables("AcuifAEPozos")))
            End If
            If (Not (ds.Tables("MC_CondInicial")) Is Nothing) Then
                MyBase.Tables.Add(New MC_CondInicialDataTable(ds.Tables("MC_CondInicial")))
            End If
            If (Not (ds.Tables("AcuifMatrizdePaso")) Is Nothing) Then
                MyBase.Tables.Add(New AcuifMatrizdePasoDataTable(ds.Tables("AcuifMatrizdePaso")))
            End If
            If (Not (ds.Tables("TAuxAccElem")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxAccElemDataTable(ds.Tables("TAuxAccElem")))
            End If
            If (Not (ds.Tables("MC_TAuxArchivos")) Is Nothing) Then
                MyBase.Tables.Add(New MC_TAuxArchivosDataTable(ds.Tables("MC_TAuxArchivos")))
            End If
            If (Not (ds.Tables("MC_alarmas")) Is Nothing) Then
                MyBase.Tables.Add(New MC_alarmasDataTable(ds.Tables("MC_alarmas")))
            End If
            If (Not (ds.Tables("MC_TAuxUmbralAlarma")) Is Nothing) Then
                MyBase.Tables.Add(New MC_TAuxUmbralAlarmaDataTable(ds.Tables("MC_TAuxUmbralAlarma")))
            End If
            If (Not (ds.Tables("TAuxTiposMasasAgua")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxTiposMasasAguaDataTable(ds.Tables("TAuxTiposMasasAgua")))
            End If
            If (Not (ds.Tables("ResulAnual")) Is Nothing) Then
                MyBase.Tables.Add(New ResulAnualDataTable(ds.Tables("ResulAnual")))
            End If
            If (Not (ds.Tables("ResulMensualHistor")) Is Nothing) Then
                MyBase.Tables.Add(New ResulMensualHistorDataTable(ds.Tables("ResulMensualHistor")))
            End If
            If (Not (ds.Tables("ResulMensualMedio")) Is Nothing) Then
                MyBase.Tables.Add(New ResulMensualMedioDataTable(ds.Tables("ResulMensualMedio")))
            End If
            If (Not (ds.Tables("ArchivosSimulacion")) Is Nothing) Then
                MyBase.Tables.Add(New ArchivosSimulacionDataTable(ds.Tables("ArchivosSimulacion")))
            End If
            If (Not (ds.Tables("MC_ArchivosSimulacion")) Is Nothing) Then
                MyBase.Tables.Add(New MC_ArchivosSimulacionDataTable(ds.Tables("MC_ArchivosSimulacion")))
            End If
            If (Not (ds.Tables("Escenario")) Is Nothing) Then
                MyBase.Tables.Add(New EscenarioDataTable(ds.Tables("Escenario")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("TAuxInfoAnex")) Is Nothing) Then
                MyBase.Tables.Add(New TAuxInfoAnexDataTable(ds.Tables("TAuxInfoAnex")))
            End If
            If (Not (ds.Tables("AportacionHistorica")) Is Nothing) Then
                MyBase.Tables.Add(New AportacionHistoricaDataTable(ds.Tables("AportacionHistorica")))
            End If
            If (Not (ds.Tables("AportacionMedia")) Is Nothing) Then
                MyBase.Tables.Add(New AportacionMediaDataTable(ds.Tables("AportacionMedia")))
            End If
            If (Not (ds.Tables("ResulGarantias")) Is Nothing) Then
                MyBase.Tables.Add(New ResulGarantiasDataTable(ds.Tables("ResulGarantias")))
            End If
            If (Not (ds.Tables("RK_Estadisticas")) Is Nothing) Then
                MyBase.Tables.Add(New RK_EstadisticasDataTable(ds.Tables("RK_Estadisticas")))
            End If
            If (Not (ds.Tables("RK_Isop")) Is Nothing) Then
                MyBase.Tables.Add(New RK_IsopDataTable(ds.Tables("RK_Isop")))
            End If
            If (Not (ds.Tables("MCTX_Concentraciones")) Is Nothing) Then
                MyBase.Tables.Add(New MCTX_ConcentracionesDataTable(ds.Tables("MCTX_Concentraciones")))
            End If
            If (Not (ds.Tables("MCTX_DatosGenerales")) Is Nothing) Then
                MyBase.Tables.Add(New MCTX_DatosGeneralesDataTable(ds.Tables("MCTX_DatosGenerales")))
            End If
            If (Not (ds.Tables("MCTX_SolidosSusp")) Is Nothing) Then
                MyBase.Tables.Add(New MCTX_SolidosSuspDataTable(ds.Tables("MCTX_SolidosSusp")))
            End If
            If (Not (ds.Tables("MCTX_Toxicos")) Is Nothing) Then
                MyBase.Tables.Add(New MCTX_ToxicosDataTable(ds.Tables("MCTX_Toxicos")))
            End If
            If (Not (ds.Tables("DatosCalidad")) Is Nothing) Then
                MyBase.Tables.Add(New DatosCalidadDataTable(ds.Tables("DatosCalidad")))
            End If
            If (Not (ds.Tables("MC_Curvas")) Is Nothing) Then
                MyBase.Tables.Add(New MC_CurvasDataTable(ds.Tables("MC_Curvas")))
            End If
            If (Not (ds.Tables("TiposAE")) Is Nothing) Then
                MyBase.Tables.Add(New TiposAEDataTable(ds.Tables("TiposAE")))
            End If
            If (Not (ds.Tables("SimRiskVolIniEmbalses")) Is Nothing) Then
                MyBase.Tables.Add(New SimRiskVolIniEmbalsesDataTable(ds.Tables("SimRiskVolIniEmbalses")))
            End If
            If (Not (ds.Tables("SimRiskAporPrevias")) Is Nothing) Then
                MyBase.Tables.Add(New SimRiskAporPreviasDataTable(ds.Tables("SimRiskAporPrevias")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Aportacion() As AportacionDataTable
        Get
            Return Me.tableAportacion
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BombeosAdic() As BombeosAdicDataTable
        Get
            Return Me.tableBombeosAdic
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CentralHidro() As CentralHidroDataTable
        Get
            Return Me.tableCentralHidro
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DemandaCons() As DemandaConsDataTable
        Get
            Return Me.tableDemandaCons
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ElemRetorno() As ElemRetornoDataTable
        Get
            Return Me.tableElemRetorno
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property IndicAlarma() As IndicAlarmaDataTable
        Get
            Return Me.tableIndicAlarma
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Modelos() As ModelosDataTable
        Get
            Return Me.tableModelos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RecargaArtif() As RecargaArtifDataTable
        Get
            Return Me.tableRecargaArtif
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TauxArchivos() As TauxArchivosDataTable
        Get
            Return Me.tableTauxArchivos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAuxCondiHidra() As TAuxCondiHidraDataTable
        Get
            Return Me.tableTAuxCondiHidra
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAuxElemTipo() As TAuxElemTipoDataTable
        Get
            Return Me.tableTAuxElemTipo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAuxEscElem() As TAuxEscElemDataTable
        Get
            Return Me.tableTAuxEscElem
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAuxGeomEmb() As TAuxGeomEmbDataTable
        Get
            Return Me.tableTAuxGeomEmb
        End Get
    End Property

End Class
