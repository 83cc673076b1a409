' Declares the state of a Windows Forms window as one part of a partial class: control fields for
' text boxes, labels, combo boxes, a group box, grid columns and a tab page, followed by private
' fields that hold rows and tables of the typed AQTDataSet. The control fields are declared
' WithEvents, so event handlers elsewhere in the class can bind to them with Handles clauses.
' Several data fields share a table type, which lets one routine read or fill each member of such
' a group. Option Strict On forbids implicit narrowing and late binding, so values taken from
' these rows must be converted explicitly.
Option Explicit On
Option Strict On

Imports AQT.Geo
Imports AQT.Datos
Imports AQT.Comun
Imports AQT.FormResultadoEsquema
Imports GraphicsServer
Imports VB = Microsoft.VisualBasic
Imports AQT.OpGrafico

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Embalse
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields are visible to the whole assembly, and assigning a new control to
    ''' one of them moves its Handles-bound event handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid columns are held as fields so code can address a column object directly instead of by
    ''' index or header text; some keep generic numbered names while others carry descriptive ones.
    ''' </summary>
    Friend WithEvents MaxMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TasaMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiParametro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiUnidades As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrDegradacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrVelocidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codOrigen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoContam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents carga1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cargaHipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The colRiesgo and colProb column sets follow the same four-column pattern of escenario,
    ''' elemento, tipo dato and a value column.
    ''' </summary>
    Friend WithEvents colRiesgoCodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRiesgoCodElemento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRiesgoTipoDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbCodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbCodElemento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProbTipoDato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbToxicos As System.Windows.Forms.TabPage
    ''' <summary>
    ''' This control's type comes from the project's own AquaToolDMA namespace rather than from
    ''' System.Windows.Forms.
    ''' </summary>
    Friend WithEvents ConduccionToxicos1 As AquaToolDMA.ConduccionToxicos

#Region "Variables Locales"

    ''' <summary>
    '''     El elemento DataTable actual de la presentación.
    ''' </summary>
    Private m_Elemento As AQTDataSet.EmbalsesRow
    ''' <summary>
    ''' As a Boolean field with no initializer, this starts as False until some code assigns it.
    ''' </summary>
    Private mEsOptiGes As Boolean

    ''' <summary>
    '''     Parámetro que indica a la ventana si se simula la temperatura o no
    ''' </summary>
    Private mModelaTemp As Integer

    ''' <summary>
    ''' The maximum, minimum and target volume tables share the TAuxMensualMedioDataTable type with
    ''' m_TasaEvaporacion, so all four have the same columns and the same code can fill or read any
    ''' of them.
    ''' </summary>
    Private m_VolumenMaximo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_VolumenMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_VolumenObjetivo As AQTDataSet.TAuxMensualMedioDataTable

    Private m_TasaEvaporacion As AQTDataSet.TAuxMensualMedioDataTable

    Private m_geometria As AQTDataSet.TAuxGeomEmbDataTable

    ''' <summary>
    ''' The type of m_Escenario is the row type of TAuxEscElemDataTable, the same table type used by
    ''' m_Acuiferos and m_ListaEmbalses.
    ''' </summary>
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    '''<summary>
    ''' Tabla de datos de aquíferos
    '''</summary>
    Private m_Acuiferos As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' Shares its table type with m_Acuiferos, so both lists carry identical columns.
    ''' </summary>
    Private m_ListaEmbalses As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    '''     El objeto DataTable que contiene la lista de elementos de tipo Acción.
    ''' </summary>
    Private m_AccElem As AQTDataSet.TAuxAccElemDataTable

    ''' <summary>
    ''' Apart from m_MCTempEpi and m_MCTempHipo, which share MC_TemperaturaDataTable, each of these
    ''' fields has its own table type.
    ''' </summary>
    Private m_DatosGenerales As AQTDataSet.MC_DGEmbalsesDataTable
    Private m_MCDCOxigeno As AQTDataSet.DatosCalidadDataTable
    Private m_MCOxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable
    Private m_MCTempEpi As AQTDataSet.MC_TemperaturaDataTable
    Private m_MCTempHipo As AQTDataSet.MC_TemperaturaDataTable
    Private m_MCContaArbi As AQTDataSet.MC_ContaminantesArbitrariosDataTable
    Private m_MCCondIniciales As AQTDataSet.MC_CondInicialDataTable
    Private m_MCContaDifusa As AQTDataSet.MC_ContaminacionDifusaDataTable
    ''' <summary>
    '''     La tabla para control de calidad y las opciones de simulación
    ''' </summary>
    Private m_Contaminantes As AQTDataSet.MCDatosGeneralesContaminantesDataTable
    ''' <summary>
    ''' _Contaminantes differs from m_Contaminantes only by its prefix but is typed
    ''' MCTX_DatosGeneralesDataTable rather than MCDatosGeneralesContaminantesDataTable, so the two
    ''' are not interchangeable.
    ''' </summary>
    Private _Contaminantes As AQTDataSet.MCTX_DatosGeneralesDataTable

    ''' <summary>
    ''' Tabla con datos del riesgo de superar umbrales del embalse
    ''' </summary>
    Private mRiesgoEmbalse As AQTDataSet.RK_EstadisticasDataTable
    ''' <summary>
    ''' tabla que contiene umbrales y probabilidades mínima y máxima
    ''' </summary>
    Private mCalcProb As AQTDataSet.RK_EstadisticasDataTable
#End Region
End Class
