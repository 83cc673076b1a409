Partial Public Class AQTDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AQTDataSet = CType(MyBase.Clone,AQTDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
