Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Clase de recurso fuertemente tipado para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AQTEscrituraDatos.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Err4001() As String
            Get
                Return ResourceManager.GetString("Err4001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err4002() As String
            Get
                Return ResourceManager.GetString("Err4002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err4003() As String
            Get
                Return ResourceManager.GetString("Err4003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err4004() As String
            Get
                Return ResourceManager.GetString("Err4004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err4005() As String
            Get
                Return ResourceManager.GetString("Err4005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_AbriendArchi() As String
            Get
                Return ResourceManager.GetString("Err_AbriendArchi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_BD_Aquatool() As String
            Get
                Return ResourceManager.GetString("Err_BD_Aquatool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_EnlazarTabla() As String
            Get
                Return ResourceManager.GetString("Err_EnlazarTabla", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_EscrDatosGenCalidad() As String
            Get
                Return ResourceManager.GetString("Err_EscrDatosGenCalidad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_EscrDatosSerie() As String
            Get
                Return ResourceManager.GetString("Err_EscrDatosSerie", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_EscrDats() As String
            Get
                Return ResourceManager.GetString("Err_EscrDats", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_FormatoAport() As String
            Get
                Return ResourceManager.GetString("Err_FormatoAport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_GC_archCoef() As String
            Get
                Return ResourceManager.GetString("Err_GC_archCoef", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_NoEscen() As String
            Get
                Return ResourceManager.GetString("Err_NoEscen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_SuperaColumnasDato() As String
            Get
                Return ResourceManager.GetString("Err_SuperaColumnasDato", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_TablaAportac() As String
            Get
                Return ResourceManager.GetString("Err_TablaAportac", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Error_superaNumContamAport() As String
            Get
                Return ResourceManager.GetString("Error_superaNumContamAport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Etiq_ERROR() As String
            Get
                Return ResourceManager.GetString("Etiq_ERROR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Etiq_Meses() As String
            Get
                Return ResourceManager.GetString("Etiq_Meses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Etiq_Version() As String
            Get
                Return ResourceManager.GetString("Etiq_Version", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Acuif() As String
            Get
                Return ResourceManager.GetString("Gesc_Acuif", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ArchivErrores() As String
            Get
                Return ResourceManager.GetString("Gesc_ArchivErrores", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Calibracion() As String
            Get
                Return ResourceManager.GetString("Gesc_Calibracion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_CoefCorrTemp() As String
            Get
                Return ResourceManager.GetString("Gesc_CoefCorrTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ConcHipo() As String
            Get
                Return ResourceManager.GetString("Gesc_ConcHipo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Conducc() As String
            Get
                Return ResourceManager.GetString("Gesc_Conducc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Cont1rOr() As String
            Get
                Return ResourceManager.GetString("Gesc_Cont1rOr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ContArbitr() As String
            Get
                Return ResourceManager.GetString("Gesc_ContArbitr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ContDegrad() As String
            Get
                Return ResourceManager.GetString("Gesc_ContDegrad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ContToxicos() As String
            Get
                Return ResourceManager.GetString("Gesc_ContToxicos", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_CurvMod() As String
            Get
                Return ResourceManager.GetString("Gesc_CurvMod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_DatDifusos() As String
            Get
                Return ResourceManager.GetString("Gesc_DatDifusos", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_DatGenContam() As String
            Get
                Return ResourceManager.GetString("Gesc_DatGenContam", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_DatGenerElem() As String
            Get
                Return ResourceManager.GetString("Gesc_DatGenerElem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_DatoCondInic() As String
            Get
                Return ResourceManager.GetString("Gesc_DatoCondInic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_DescrIndicadores() As String
            Get
                Return ResourceManager.GetString("Gesc_DescrIndicadores", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ElemDepurCont() As String
            Get
                Return ResourceManager.GetString("Gesc_ElemDepurCont", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_ElemRetorno() As String
            Get
                Return ResourceManager.GetString("Gesc_ElemRetorno", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Emb() As String
            Get
                Return ResourceManager.GetString("Gesc_Emb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_EscrDatos() As String
            Get
                Return ResourceManager.GetString("Gesc_EscrDatos", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Etiq_Temp() As String
            Get
                Return ResourceManager.GetString("Gesc_Etiq_Temp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_FlujoSedEmb() As String
            Get
                Return ResourceManager.GetString("Gesc_FlujoSedEmb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_IndicAlarmCalidad() As String
            Get
                Return ResourceManager.GetString("Gesc_IndicAlarmCalidad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_NomArFisic() As String
            Get
                Return ResourceManager.GetString("Gesc_NomArFisic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_NomArcDatCalidad() As String
            Get
                Return ResourceManager.GetString("Gesc_NomArcDatCalidad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_NomArcResult() As String
            Get
                Return ResourceManager.GetString("Gesc_NomArcResult", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_OpcAltitud() As String
            Get
                Return ResourceManager.GetString("Gesc_OpcAltitud", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_OxDis() As String
            Get
                Return ResourceManager.GetString("Gesc_OxDis", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Temp() As String
            Get
                Return ResourceManager.GetString("Gesc_Temp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_Tomas() As String
            Get
                Return ResourceManager.GetString("Gesc_Tomas", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_VelSed() As String
            Get
                Return ResourceManager.GetString("Gesc_VelSed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Gesc_archCoef() As String
            Get
                Return ResourceManager.GetString("Gesc_archCoef", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Limites() As String
            Get
                Return ResourceManager.GetString("Limites", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Opt_Aport() As String
            Get
                Return ResourceManager.GetString("Opt_Aport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Opt_ErrAprt() As String
            Get
                Return ResourceManager.GetString("Opt_ErrAprt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Opt_Etiq_en() As String
            Get
                Return ResourceManager.GetString("Opt_Etiq_en", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Opt_Meses() As String
            Get
                Return ResourceManager.GetString("Opt_Meses", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_Version() As String
            Get
                Return ResourceManager.GetString("SRK_Version", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_cosas() As String
            Get
                Return ResourceManager.GetString("SRK_cosas", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_datosHisto() As String
            Get
                Return ResourceManager.GetString("SRK_datosHisto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_isoprioritarios() As String
            Get
                Return ResourceManager.GetString("SRK_isoprioritarios", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_numSerieEnOrden() As String
            Get
                Return ResourceManager.GetString("SRK_numSerieEnOrden", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SRK_numSeries() As String
            Get
                Return ResourceManager.GetString("SRK_numSeries", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Sim_DatosSimulacion() As String
            Get
                Return ResourceManager.GetString("Sim_DatosSimulacion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property err_mctx1() As String
            Get
                Return ResourceManager.GetString("err_mctx1", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
