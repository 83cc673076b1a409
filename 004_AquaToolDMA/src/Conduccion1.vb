' Holds the designer-managed half of a Windows Forms dialog: WithEvents fields for buttons, combo
' boxes, text boxes, radio buttons, labels, grids and tab pages, plus private fields holding rows
' and tables of the typed AQTDataSet. The constructor builds the controls through
' InitializeComponent. Dispose frees the component container before the base form releases itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Conduccion1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; assigning a new control to a field
    ''' moves its handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents btnM2VelViento As System.Windows.Forms.Button
    Friend WithEvents cmbM2VelViento As System.Windows.Forms.ComboBox
    Friend WithEvents txtM2Nubosidad As System.Windows.Forms.TextBox
    Friend WithEvents btnM2Nubosidad As System.Windows.Forms.Button
    Friend WithEvents cmbM2Nubosidad As System.Windows.Forms.ComboBox
    Friend WithEvents txtM2HumRel As System.Windows.Forms.TextBox
    Friend WithEvents btnM2HumRel As System.Windows.Forms.Button
    Friend WithEvents cmbM2HumRel As System.Windows.Forms.ComboBox
    Friend WithEvents tbOptiGes As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtOptNivelFallo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCosteUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents rbCosteUnidad As System.Windows.Forms.RadioButton
    Friend WithEvents rbNoCoste As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOptPriQMin As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' All three grids are declared like the other controls, and nothing here ties them to the
    ''' m_CaudalMaximo, m_CaudalMinimo and m_CosteTramo tables.
    ''' </summary>
    Friend WithEvents dwOptCaudalMaximo As System.Windows.Forms.DataGridView
    Friend WithEvents dwOptCaudalMinimo As System.Windows.Forms.DataGridView
    Friend WithEvents dwCosteTramo As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiParametro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OxiUnidades As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Carga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrDegradacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrOrVelocidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpNiveles As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblNivel4 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblNivel3 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N3 As System.Windows.Forms.TextBox
    Friend WithEvents lblNivel2 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtOP_N1 As System.Windows.Forms.TextBox
    Friend WithEvents tbToxicos As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Typed as the project's own AquaToolDMA.ConduccionToxicos class rather than a framework
    ''' control, and declared WithEvents so this form can handle its events.
    ''' </summary>
    Friend WithEvents ConduccionToxicos1 As AquaToolDMA.ConduccionToxicos

#Region "Atributos"
    ''' <summary>
    ''' The one Conducciones row this form works with; every field here is Nothing until code
    ''' assigns it.
    ''' </summary>
    Private m_Elemento As AQTDataSet.ConduccionesRow
    ''' <summary>
    ''' Stays False unless code sets it; the explicit initializer matches the Boolean default.
    ''' </summary>
    Private mEsOptiGes As Boolean = False
    ''' <summary>
    ''' Integer with no initializer, so it reads zero until assigned.
    ''' </summary>
    Private mModelaTemp As Integer
    ''' <summary>
    ''' These three fields share the TAuxMensualMedioDataTable type, so one table schema serves all
    ''' three, but each holds its own reference.
    ''' </summary>
    Private m_CaudalMaximo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_CaudalMinimo As AQTDataSet.TAuxMensualMedioDataTable
    Private m_CosteTramo As AQTDataSet.TAuxMensualMedioDataTable
    ''' <summary>
    ''' Each field here holds a whole DataTable of one AQTDataSet type rather than a single row.
    ''' </summary>
    Private m_DatosGenerales As AQTDataSet.MC_DGConduccionesDataTable
    Private m_MCTemp As AQTDataSet.MC_TemperaturaDataTable
    Private m_MCDCOxigeno As AQTDataSet.DatosCalidadDataTable
    Private m_MCOxigeno As AQTDataSet.MC_OxigenoDisueltoDataTable
    Private m_MCContaArbi As AQTDataSet.MC_ContaminantesArbitrariosDataTable
    Private m_MCContaDifusa As AQTDataSet.MC_ContaminacionDifusaDataTable
    Private m_Indicadores As AQTDataSet.IndicAlarmaDataTable
    ''' <summary>
    ''' A single row, like m_Elemento, not a table.
    ''' </summary>
    Private m_Escenario As AQTDataSet.TAuxEscElemRow
    ''' <summary>
    ''' Uses an underscore prefix instead of the m_ prefix used by the other fields.
    ''' </summary>
    Private _Contaminantes As AQTDataSet.MCTX_DatosGeneralesDataTable
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, since the control fields stay Nothing until it creates
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; when disposing is False,
        ' other managed objects must not be touched. components can be Nothing, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
