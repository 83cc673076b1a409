Partial Class Conduccion1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TempBaseLabel As System.Windows.Forms.Label
        Dim CoefIntercCalorLabel As System.Windows.Forms.Label
        Dim DispersionLabel As System.Windows.Forms.Label
        Dim LongitudLabel As System.Windows.Forms.Label
        Dim DifCalculoLabel As System.Windows.Forms.Label
        Dim FormHidraulLabel As System.Windows.Forms.Label
        Dim CoefHidraulLabel As System.Windows.Forms.Label
        Dim AnchoExpHidraulLabel As System.Windows.Forms.Label
        Dim PteSoCoefHidaulLabel As System.Windows.Forms.Label
        Dim PteTrExpHidraulLabel As System.Windows.Forms.Label
        Dim SalinInicioLabel As System.Windows.Forms.Label
        Dim SalinFinalLabel As System.Windows.Forms.Label
        Dim lblM2RadSolar As System.Windows.Forms.Label
        Dim lblM2TempAire As System.Windows.Forms.Label
        Dim lblM2HumRel As System.Windows.Forms.Label
        Dim lblM2Nubosidad As System.Windows.Forms.Label
        Dim lblM2VelViento As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Conduccion1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.SimGes = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbCaudalMinimoMensual = New System.Windows.Forms.RadioButton
        Me.rbCaudalAnualMensual = New System.Windows.Forms.RadioButton
        Me.rbCaudalMensual = New System.Windows.Forms.RadioButton
        Me.rbCaudalAnual = New System.Windows.Forms.RadioButton
        Me.cmbIndicadores = New System.Windows.Forms.ComboBox
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNivelFallo = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtVMaxAnual = New System.Windows.Forms.TextBox
        Me.rbLimitado = New System.Windows.Forms.RadioButton
        Me.rbIlimitado = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbCoste3 = New System.Windows.Forms.RadioButton
        Me.rbCoste2 = New System.Windows.Forms.RadioButton
        Me.rbCoste1 = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtgtCosteFlujo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtgtPriQMin = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dwCaudalMaximo = New System.Windows.Forms.DataGridView
        Me.MaxMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dwCaudalMinimo = New System.Windows.Forms.DataGridView
        Me.MinMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Minimo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbCalidad = New System.Windows.Forms.TabPage
        Me.tbCalidadDG = New System.Windows.Forms.TabControl
        Me.tbDatosGenerales = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbRelPotenciales = New System.Windows.Forms.RadioButton
        Me.rbMetManning = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rbSimu3 = New System.Windows.Forms.RadioButton
        Me.rbSimu2 = New System.Windows.Forms.RadioButton
        Me.rbSimu1 = New System.Windows.Forms.RadioButton
        Me.ResultParcialesCheckBox = New System.Windows.Forms.CheckBox
        Me.MC_DGConduccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AQTDataSet
        Me.DispersionTextBox = New System.Windows.Forms.TextBox
        Me.LongitudTextBox = New System.Windows.Forms.TextBox
        Me.DifCalculoTextBox = New System.Windows.Forms.TextBox
        Me.CoefHidraulTextBox = New System.Windows.Forms.TextBox
        Me.AnchoExpHidraulTextBox = New System.Windows.Forms.TextBox
        Me.PteSoCoefHidaulTextBox = New System.Windows.Forms.TextBox
        Me.PteTrExpHidraulTextBox = New System.Windows.Forms.TextBox
        Me.SalinInicioTextBox = New System.Windows.Forms.TextBox
        Me.SalinFinalTextBox = New System.Windows.Forms.TextBox
        Me.tbTemperatura = New System.Windows.Forms.TabPage
        Me.txtM2VelViento = New System.Windows.Forms.TextBox
        Me.MCTemperaturaEpiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnM2VelViento = New System.Windows.Forms.Button
        Me.cmbM2VelViento = New System.Windows.Forms.ComboBox
        Me.txtM2Nubosidad = New System.Windows.Forms.TextBox
        Me.btnM2Nubosidad = New System.Windows.Forms.Button
        Me.cmbM2Nubosidad = New System.Windows.Forms.ComboBox
        Me.txtM2HumRel = New System.Windows.Forms.TextBox
        Me.btnM2HumRel = New System.Windows.Forms.Button
        Me.cmbM2HumRel = New System.Windows.Forms.ComboBox
        Me.txtM2TempAire = New System.Windows.Forms.TextBox
        Me.btnM2TempAire = New System.Windows.Forms.Button
        Me.cmbM2TempAire = New System.Windows.Forms.ComboBox
        Me.txtM2RadSolar = New System.Windows.Forms.TextBox
        Me.btnM2RadSolar = New System.Windows.Forms.Button
        Me.cmbM2RadSolar = New System.Windows.Forms.ComboBox
        Me.TempBaseTextBox = New System.Windows.Forms.TextBox
        Me.CoefIntercCalorTextBox = New System.Windows.Forms.TextBox
        Me.btnCurvaTempEpi = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbTempEpi = New System.Windows.Forms.ComboBox
        Me.tbOxigeno = New System.Windows.Forms.TabPage
        Me.btnCurvaVMFoto = New System.Windows.Forms.Button
        Me.btnCurvaVMRadiacion = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbVMFoto = New System.Windows.Forms.ComboBox
        Me.MCOxigenoDisueltoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbVMRadiacion = New System.Windows.Forms.ComboBox
        Me.dwOxigeno = New System.Windows.Forms.DataGridView
        Me.OxiParametro = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OxiValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OxiUnidades = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbContaArbitrarios = New System.Windows.Forms.TabPage
        Me.dwContaArbitrarios = New System.Windows.Forms.DataGridView
        Me.PrOrContaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrOrDegradacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrOrVelocidad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbContDifusa = New System.Windows.Forms.TabPage
        Me.chkSimula = New System.Windows.Forms.CheckBox
        Me.dwContDifusa = New System.Windows.Forms.DataGridView
        Me.Contaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Carga = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbToxicos = New System.Windows.Forms.TabPage
        Me.ConduccionToxicos1 = New ConduccionToxicos
        Me.tbOptiGes = New System.Windows.Forms.TabPage
        Me.grpNiveles = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblNivel4 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblNivel3 = New System.Windows.Forms.Label
        Me.txtOP_N3 = New System.Windows.Forms.TextBox
        Me.lblNivel2 = New System.Windows.Forms.Label
        Me.txtOP_N2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtOP_N1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtOptNivelFallo = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.dwCosteTramo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rbCosteUsuario = New System.Windows.Forms.RadioButton
        Me.rbCosteUnidad = New System.Windows.Forms.RadioButton
        Me.rbNoCoste = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtOptPriQMin = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.dwOptCaudalMaximo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dwOptCaudalMinimo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        TempBaseLabel = New System.Windows.Forms.Label
        CoefIntercCalorLabel = New System.Windows.Forms.Label
        DispersionLabel = New System.Windows.Forms.Label
        LongitudLabel = New System.Windows.Forms.Label
        DifCalculoLabel = New System.Windows.Forms.Label
        FormHidraulLabel = New System.Windows.Forms.Label
        CoefHidraulLabel = New System.Windows.Forms.Label
        AnchoExpHidraulLabel = New System.Windows.Forms.Label
        PteSoCoefHidaulLabel = New System.Windows.Forms.Label
        PteTrExpHidraulLabel = New System.Windows.Forms.Label
        SalinInicioLabel = New System.Windows.Forms.Label
        SalinFinalLabel = New System.Windows.Forms.Label
        lblM2RadSolar = New System.Windows.Forms.Label
        lblM2TempAire = New System.Windows.Forms.Label
        lblM2HumRel = New System.Windows.Forms.Label
        lblM2Nubosidad = New System.Windows.Forms.Label
        lblM2VelViento = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.SimGes.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dwCaudalMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwCaudalMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCalidad.SuspendLayout()
        Me.tbCalidadDG.SuspendLayout()
        Me.tbDatosGenerales.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MC_DGConduccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbTemperatura.SuspendLayout()
        CType(Me.MCTemperaturaEpiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbOxigeno.SuspendLayout()
        CType(Me.MCOxigenoDisueltoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwOxigeno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbContaArbitrarios.SuspendLayout()
        CType(Me.dwContaArbitrarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbContDifusa.SuspendLayout()
        CType(Me.dwContDifusa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbToxicos.SuspendLayout()
        Me.tbOptiGes.SuspendLayout()
        Me.grpNiveles.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dwCosteTramo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.dwOptCaudalMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwOptCaudalMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TempBaseLabel
        '
        resources.ApplyResources(TempBaseLabel, "TempBaseLabel")
        TempBaseLabel.Name = "TempBaseLabel"
        '
        'CoefIntercCalorLabel
        '
        resources.ApplyResources(CoefIntercCalorLabel, "CoefIntercCalorLabel")
        CoefIntercCalorLabel.Name = "CoefIntercCalorLabel"
        '
        'DispersionLabel
        '
        resources.ApplyResources(DispersionLabel, "DispersionLabel")
        DispersionLabel.Name = "DispersionLabel"
        '
        'LongitudLabel
        '
        resources.ApplyResources(LongitudLabel, "LongitudLabel")
        LongitudLabel.Name = "LongitudLabel"
        '
        'DifCalculoLabel
        '
        resources.ApplyResources(DifCalculoLabel, "DifCalculoLabel")
        DifCalculoLabel.Name = "DifCalculoLabel"
        '
        'FormHidraulLabel
        '
        resources.ApplyResources(FormHidraulLabel, "FormHidraulLabel")
        FormHidraulLabel.Name = "FormHidraulLabel"
        '
        'CoefHidraulLabel
        '
        resources.ApplyResources(CoefHidraulLabel, "CoefHidraulLabel")
        CoefHidraulLabel.Name = "CoefHidraulLabel"
        '
        'AnchoExpHidraulLabel
        '
        resources.ApplyResources(AnchoExpHidraulLabel, "AnchoExpHidraulLabel")
        AnchoExpHidraulLabel.Name = "AnchoExpHidraulLabel"
        '
        'PteSoCoefHidaulLabel
        '
        resources.ApplyResources(PteSoCoefHidaulLabel, "PteSoCoefHidaulLabel")
        PteSoCoefHidaulLabel.Name = "PteSoCoefHidaulLabel"
        '
        'PteTrExpHidraulLabel
        '
        resources.ApplyResources(PteTrExpHidraulLabel, "PteTrExpHidraulLabel")
        PteTrExpHidraulLabel.Name = "PteTrExpHidraulLabel"
        '
        'SalinInicioLabel
        '
        resources.ApplyResources(SalinInicioLabel, "SalinInicioLabel")
        SalinInicioLabel.Name = "SalinInicioLabel"
        '
        'SalinFinalLabel
        '
        resources.ApplyResources(SalinFinalLabel, "SalinFinalLabel")
        SalinFinalLabel.Name = "SalinFinalLabel"
        '
        'lblM2RadSolar
        '
        resources.ApplyResources(lblM2RadSolar, "lblM2RadSolar")
        lblM2RadSolar.Name = "lblM2RadSolar"
        '
        'lblM2TempAire
        '
        resources.ApplyResources(lblM2TempAire, "lblM2TempAire")
        lblM2TempAire.Name = "lblM2TempAire"
        '
        'lblM2HumRel
        '
        resources.ApplyResources(lblM2HumRel, "lblM2HumRel")
        lblM2HumRel.Name = "lblM2HumRel"
        '
        'lblM2Nubosidad
        '
        resources.ApplyResources(lblM2Nubosidad, "lblM2Nubosidad")
        lblM2Nubosidad.Name = "lblM2Nubosidad"
        '
        'lblM2VelViento
        '
        resources.ApplyResources(lblM2VelViento, "lblM2VelViento")
        lblM2VelViento.Name = "lblM2VelViento"
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtNombre
        '
        resources.ApplyResources(Me.txtNombre, "txtNombre")
        Me.txtNombre.Name = "txtNombre"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SimGes)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Controls.Add(Me.tbOptiGes)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'SimGes
        '
        Me.SimGes.Controls.Add(Me.GroupBox4)
        Me.SimGes.Controls.Add(Me.Label4)
        Me.SimGes.Controls.Add(Me.txtNivelFallo)
        Me.SimGes.Controls.Add(Me.GroupBox3)
        Me.SimGes.Controls.Add(Me.GroupBox2)
        Me.SimGes.Controls.Add(Me.Label3)
        Me.SimGes.Controls.Add(Me.txtgtPriQMin)
        Me.SimGes.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.SimGes, "SimGes")
        Me.SimGes.Name = "SimGes"
        Me.SimGes.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.rbCaudalMinimoMensual)
        Me.GroupBox4.Controls.Add(Me.rbCaudalAnualMensual)
        Me.GroupBox4.Controls.Add(Me.rbCaudalMensual)
        Me.GroupBox4.Controls.Add(Me.rbCaudalAnual)
        Me.GroupBox4.Controls.Add(Me.cmbIndicadores)
        Me.GroupBox4.Controls.Add(Me.btnNuevo)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'rbCaudalMinimoMensual
        '
        resources.ApplyResources(Me.rbCaudalMinimoMensual, "rbCaudalMinimoMensual")
        Me.rbCaudalMinimoMensual.Name = "rbCaudalMinimoMensual"
        Me.rbCaudalMinimoMensual.TabStop = True
        Me.rbCaudalMinimoMensual.UseVisualStyleBackColor = True
        '
        'rbCaudalAnualMensual
        '
        resources.ApplyResources(Me.rbCaudalAnualMensual, "rbCaudalAnualMensual")
        Me.rbCaudalAnualMensual.Name = "rbCaudalAnualMensual"
        Me.rbCaudalAnualMensual.TabStop = True
        Me.rbCaudalAnualMensual.UseVisualStyleBackColor = True
        '
        'rbCaudalMensual
        '
        resources.ApplyResources(Me.rbCaudalMensual, "rbCaudalMensual")
        Me.rbCaudalMensual.Name = "rbCaudalMensual"
        Me.rbCaudalMensual.TabStop = True
        Me.rbCaudalMensual.UseVisualStyleBackColor = True
        '
        'rbCaudalAnual
        '
        resources.ApplyResources(Me.rbCaudalAnual, "rbCaudalAnual")
        Me.rbCaudalAnual.Name = "rbCaudalAnual"
        Me.rbCaudalAnual.TabStop = True
        Me.rbCaudalAnual.UseVisualStyleBackColor = True
        '
        'cmbIndicadores
        '
        Me.cmbIndicadores.DisplayMember = "gtNombre"
        Me.cmbIndicadores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIndicadores.FormattingEnabled = True
        resources.ApplyResources(Me.cmbIndicadores, "cmbIndicadores")
        Me.cmbIndicadores.Name = "cmbIndicadores"
        Me.cmbIndicadores.ValueMember = "CodElemento"
        '
        'btnNuevo
        '
        resources.ApplyResources(Me.btnNuevo, "btnNuevo")
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'txtNivelFallo
        '
        resources.ApplyResources(Me.txtNivelFallo, "txtNivelFallo")
        Me.txtNivelFallo.Name = "txtNivelFallo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtVMaxAnual)
        Me.GroupBox3.Controls.Add(Me.rbLimitado)
        Me.GroupBox3.Controls.Add(Me.rbIlimitado)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'txtVMaxAnual
        '
        resources.ApplyResources(Me.txtVMaxAnual, "txtVMaxAnual")
        Me.txtVMaxAnual.Name = "txtVMaxAnual"
        '
        'rbLimitado
        '
        resources.ApplyResources(Me.rbLimitado, "rbLimitado")
        Me.rbLimitado.Name = "rbLimitado"
        Me.rbLimitado.TabStop = True
        Me.rbLimitado.UseVisualStyleBackColor = True
        '
        'rbIlimitado
        '
        resources.ApplyResources(Me.rbIlimitado, "rbIlimitado")
        Me.rbIlimitado.Name = "rbIlimitado"
        Me.rbIlimitado.TabStop = True
        Me.rbIlimitado.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbCoste3)
        Me.GroupBox2.Controls.Add(Me.rbCoste2)
        Me.GroupBox2.Controls.Add(Me.rbCoste1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtgtCosteFlujo)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'rbCoste3
        '
        resources.ApplyResources(Me.rbCoste3, "rbCoste3")
        Me.rbCoste3.Name = "rbCoste3"
        Me.rbCoste3.TabStop = True
        Me.rbCoste3.UseVisualStyleBackColor = True
        '
        'rbCoste2
        '
        resources.ApplyResources(Me.rbCoste2, "rbCoste2")
        Me.rbCoste2.Name = "rbCoste2"
        Me.rbCoste2.TabStop = True
        Me.rbCoste2.UseVisualStyleBackColor = True
        '
        'rbCoste1
        '
        resources.ApplyResources(Me.rbCoste1, "rbCoste1")
        Me.rbCoste1.Name = "rbCoste1"
        Me.rbCoste1.TabStop = True
        Me.rbCoste1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txtgtCosteFlujo
        '
        resources.ApplyResources(Me.txtgtCosteFlujo, "txtgtCosteFlujo")
        Me.txtgtCosteFlujo.Name = "txtgtCosteFlujo"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txtgtPriQMin
        '
        resources.ApplyResources(Me.txtgtPriQMin, "txtgtPriQMin")
        Me.txtgtPriQMin.Name = "txtgtPriQMin"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dwCaudalMaximo)
        Me.GroupBox1.Controls.Add(Me.dwCaudalMinimo)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'dwCaudalMaximo
        '
        Me.dwCaudalMaximo.AllowUserToAddRows = False
        Me.dwCaudalMaximo.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dwCaudalMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCaudalMaximo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaxMes, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCaudalMaximo.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.dwCaudalMaximo, "dwCaudalMaximo")
        Me.dwCaudalMaximo.Name = "dwCaudalMaximo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dwCaudalMaximo.RowHeadersVisible = False
        '
        'MaxMes
        '
        Me.MaxMes.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.MaxMes, "MaxMes")
        Me.MaxMes.Name = "MaxMes"
        Me.MaxMes.ReadOnly = True
        Me.MaxMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwCaudalMinimo
        '
        Me.dwCaudalMinimo.AllowUserToAddRows = False
        Me.dwCaudalMinimo.AllowUserToDeleteRows = False
        Me.dwCaudalMinimo.AllowUserToResizeColumns = False
        Me.dwCaudalMinimo.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dwCaudalMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCaudalMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MinMes, Me.Minimo})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCaudalMinimo.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.dwCaudalMinimo, "dwCaudalMinimo")
        Me.dwCaudalMinimo.MultiSelect = False
        Me.dwCaudalMinimo.Name = "dwCaudalMinimo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dwCaudalMinimo.RowHeadersVisible = False
        Me.dwCaudalMinimo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'MinMes
        '
        Me.MinMes.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.MinMes, "MinMes")
        Me.MinMes.Name = "MinMes"
        Me.MinMes.ReadOnly = True
        Me.MinMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Minimo
        '
        Me.Minimo.DataPropertyName = "Valor"
        resources.ApplyResources(Me.Minimo, "Minimo")
        Me.Minimo.Name = "Minimo"
        Me.Minimo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbCalidad
        '
        Me.tbCalidad.Controls.Add(Me.tbCalidadDG)
        resources.ApplyResources(Me.tbCalidad, "tbCalidad")
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'tbCalidadDG
        '
        Me.tbCalidadDG.Controls.Add(Me.tbDatosGenerales)
        Me.tbCalidadDG.Controls.Add(Me.tbTemperatura)
        Me.tbCalidadDG.Controls.Add(Me.tbOxigeno)
        Me.tbCalidadDG.Controls.Add(Me.tbContaArbitrarios)
        Me.tbCalidadDG.Controls.Add(Me.tbContDifusa)
        Me.tbCalidadDG.Controls.Add(Me.tbToxicos)
        resources.ApplyResources(Me.tbCalidadDG, "tbCalidadDG")
        Me.tbCalidadDG.Name = "tbCalidadDG"
        Me.tbCalidadDG.SelectedIndex = 0
        '
        'tbDatosGenerales
        '
        resources.ApplyResources(Me.tbDatosGenerales, "tbDatosGenerales")
        Me.tbDatosGenerales.Controls.Add(Me.Panel1)
        Me.tbDatosGenerales.Controls.Add(Me.GroupBox5)
        Me.tbDatosGenerales.Controls.Add(DispersionLabel)
        Me.tbDatosGenerales.Controls.Add(Me.DispersionTextBox)
        Me.tbDatosGenerales.Controls.Add(LongitudLabel)
        Me.tbDatosGenerales.Controls.Add(Me.LongitudTextBox)
        Me.tbDatosGenerales.Controls.Add(DifCalculoLabel)
        Me.tbDatosGenerales.Controls.Add(Me.DifCalculoTextBox)
        Me.tbDatosGenerales.Controls.Add(FormHidraulLabel)
        Me.tbDatosGenerales.Controls.Add(CoefHidraulLabel)
        Me.tbDatosGenerales.Controls.Add(Me.CoefHidraulTextBox)
        Me.tbDatosGenerales.Controls.Add(AnchoExpHidraulLabel)
        Me.tbDatosGenerales.Controls.Add(Me.AnchoExpHidraulTextBox)
        Me.tbDatosGenerales.Controls.Add(PteSoCoefHidaulLabel)
        Me.tbDatosGenerales.Controls.Add(Me.PteSoCoefHidaulTextBox)
        Me.tbDatosGenerales.Controls.Add(PteTrExpHidraulLabel)
        Me.tbDatosGenerales.Controls.Add(Me.PteTrExpHidraulTextBox)
        Me.tbDatosGenerales.Controls.Add(SalinInicioLabel)
        Me.tbDatosGenerales.Controls.Add(Me.SalinInicioTextBox)
        Me.tbDatosGenerales.Controls.Add(SalinFinalLabel)
        Me.tbDatosGenerales.Controls.Add(Me.SalinFinalTextBox)
        Me.tbDatosGenerales.Name = "tbDatosGenerales"
        Me.tbDatosGenerales.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbRelPotenciales)
        Me.Panel1.Controls.Add(Me.rbMetManning)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'rbRelPotenciales
        '
        resources.ApplyResources(Me.rbRelPotenciales, "rbRelPotenciales")
        Me.rbRelPotenciales.Name = "rbRelPotenciales"
        Me.rbRelPotenciales.TabStop = True
        Me.rbRelPotenciales.UseVisualStyleBackColor = True
        '
        'rbMetManning
        '
        resources.ApplyResources(Me.rbMetManning, "rbMetManning")
        Me.rbMetManning.Name = "rbMetManning"
        Me.rbMetManning.TabStop = True
        Me.rbMetManning.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbSimu3)
        Me.GroupBox5.Controls.Add(Me.rbSimu2)
        Me.GroupBox5.Controls.Add(Me.rbSimu1)
        Me.GroupBox5.Controls.Add(Me.ResultParcialesCheckBox)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'rbSimu3
        '
        resources.ApplyResources(Me.rbSimu3, "rbSimu3")
        Me.rbSimu3.Name = "rbSimu3"
        Me.rbSimu3.TabStop = True
        Me.rbSimu3.UseVisualStyleBackColor = True
        '
        'rbSimu2
        '
        resources.ApplyResources(Me.rbSimu2, "rbSimu2")
        Me.rbSimu2.Name = "rbSimu2"
        Me.rbSimu2.TabStop = True
        Me.rbSimu2.UseVisualStyleBackColor = True
        '
        'rbSimu1
        '
        resources.ApplyResources(Me.rbSimu1, "rbSimu1")
        Me.rbSimu1.Name = "rbSimu1"
        Me.rbSimu1.TabStop = True
        Me.rbSimu1.UseVisualStyleBackColor = True
        '
        'ResultParcialesCheckBox
        '
        Me.ResultParcialesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MC_DGConduccionesBindingSource, "resultParciales", True))
        resources.ApplyResources(Me.ResultParcialesCheckBox, "ResultParcialesCheckBox")
        Me.ResultParcialesCheckBox.Name = "ResultParcialesCheckBox"
        '
        'MC_DGConduccionesBindingSource
        '
        Me.MC_DGConduccionesBindingSource.DataMember = "MC_DGConducciones"
        Me.MC_DGConduccionesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DispersionTextBox
        '
        Me.DispersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "dispersion", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.DispersionTextBox, "DispersionTextBox")
        Me.DispersionTextBox.Name = "DispersionTextBox"
        '
        'LongitudTextBox
        '
        Me.LongitudTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "longitud", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.LongitudTextBox, "LongitudTextBox")
        Me.LongitudTextBox.Name = "LongitudTextBox"
        '
        'DifCalculoTextBox
        '
        Me.DifCalculoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "difCalculo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.DifCalculoTextBox, "DifCalculoTextBox")
        Me.DifCalculoTextBox.Name = "DifCalculoTextBox"
        '
        'CoefHidraulTextBox
        '
        Me.CoefHidraulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "coefHidraul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.CoefHidraulTextBox, "CoefHidraulTextBox")
        Me.CoefHidraulTextBox.Name = "CoefHidraulTextBox"
        '
        'AnchoExpHidraulTextBox
        '
        Me.AnchoExpHidraulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "anchoExpHidraul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.AnchoExpHidraulTextBox, "AnchoExpHidraulTextBox")
        Me.AnchoExpHidraulTextBox.Name = "AnchoExpHidraulTextBox"
        '
        'PteSoCoefHidaulTextBox
        '
        Me.PteSoCoefHidaulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "pteSoCoefHidaul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.PteSoCoefHidaulTextBox, "PteSoCoefHidaulTextBox")
        Me.PteSoCoefHidaulTextBox.Name = "PteSoCoefHidaulTextBox"
        '
        'PteTrExpHidraulTextBox
        '
        Me.PteTrExpHidraulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "pteTrExpHidraul", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.PteTrExpHidraulTextBox, "PteTrExpHidraulTextBox")
        Me.PteTrExpHidraulTextBox.Name = "PteTrExpHidraulTextBox"
        '
        'SalinInicioTextBox
        '
        Me.SalinInicioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "salinInicio", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.SalinInicioTextBox, "SalinInicioTextBox")
        Me.SalinInicioTextBox.Name = "SalinInicioTextBox"
        '
        'SalinFinalTextBox
        '
        Me.SalinFinalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGConduccionesBindingSource, "salinFinal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "G5"))
        resources.ApplyResources(Me.SalinFinalTextBox, "SalinFinalTextBox")
        Me.SalinFinalTextBox.Name = "SalinFinalTextBox"
        '
        'tbTemperatura
        '
        resources.ApplyResources(Me.tbTemperatura, "tbTemperatura")
        Me.tbTemperatura.Controls.Add(lblM2VelViento)
        Me.tbTemperatura.Controls.Add(Me.txtM2VelViento)
        Me.tbTemperatura.Controls.Add(Me.btnM2VelViento)
        Me.tbTemperatura.Controls.Add(Me.cmbM2VelViento)
        Me.tbTemperatura.Controls.Add(lblM2Nubosidad)
        Me.tbTemperatura.Controls.Add(Me.txtM2Nubosidad)
        Me.tbTemperatura.Controls.Add(Me.btnM2Nubosidad)
        Me.tbTemperatura.Controls.Add(Me.cmbM2Nubosidad)
        Me.tbTemperatura.Controls.Add(lblM2HumRel)
        Me.tbTemperatura.Controls.Add(Me.txtM2HumRel)
        Me.tbTemperatura.Controls.Add(Me.btnM2HumRel)
        Me.tbTemperatura.Controls.Add(Me.cmbM2HumRel)
        Me.tbTemperatura.Controls.Add(lblM2TempAire)
        Me.tbTemperatura.Controls.Add(Me.txtM2TempAire)
        Me.tbTemperatura.Controls.Add(Me.btnM2TempAire)
        Me.tbTemperatura.Controls.Add(Me.cmbM2TempAire)
        Me.tbTemperatura.Controls.Add(lblM2RadSolar)
        Me.tbTemperatura.Controls.Add(Me.txtM2RadSolar)
        Me.tbTemperatura.Controls.Add(Me.btnM2RadSolar)
        Me.tbTemperatura.Controls.Add(Me.cmbM2RadSolar)
        Me.tbTemperatura.Controls.Add(TempBaseLabel)
        Me.tbTemperatura.Controls.Add(Me.TempBaseTextBox)
        Me.tbTemperatura.Controls.Add(CoefIntercCalorLabel)
        Me.tbTemperatura.Controls.Add(Me.CoefIntercCalorTextBox)
        Me.tbTemperatura.Controls.Add(Me.btnCurvaTempEpi)
        Me.tbTemperatura.Controls.Add(Me.Label13)
        Me.tbTemperatura.Controls.Add(Me.cmbTempEpi)
        Me.tbTemperatura.Name = "tbTemperatura"
        Me.tbTemperatura.UseVisualStyleBackColor = True
        '
        'txtM2VelViento
        '
        Me.txtM2VelViento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "VelViento", True))
        resources.ApplyResources(Me.txtM2VelViento, "txtM2VelViento")
        Me.txtM2VelViento.Name = "txtM2VelViento"
        '
        'MCTemperaturaEpiBindingSource
        '
        Me.MCTemperaturaEpiBindingSource.DataMember = "MC_Temperatura"
        Me.MCTemperaturaEpiBindingSource.DataSource = Me.AQTDataSet
        '
        'btnM2VelViento
        '
        resources.ApplyResources(Me.btnM2VelViento, "btnM2VelViento")
        Me.btnM2VelViento.Name = "btnM2VelViento"
        Me.btnM2VelViento.UseVisualStyleBackColor = True
        '
        'cmbM2VelViento
        '
        Me.cmbM2VelViento.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncVelViento", True))
        Me.cmbM2VelViento.DisplayMember = "NomCurva"
        Me.cmbM2VelViento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2VelViento.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2VelViento, "cmbM2VelViento")
        Me.cmbM2VelViento.Name = "cmbM2VelViento"
        Me.cmbM2VelViento.ValueMember = "id"
        '
        'txtM2Nubosidad
        '
        Me.txtM2Nubosidad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "Nub", True))
        resources.ApplyResources(Me.txtM2Nubosidad, "txtM2Nubosidad")
        Me.txtM2Nubosidad.Name = "txtM2Nubosidad"
        '
        'btnM2Nubosidad
        '
        resources.ApplyResources(Me.btnM2Nubosidad, "btnM2Nubosidad")
        Me.btnM2Nubosidad.Name = "btnM2Nubosidad"
        Me.btnM2Nubosidad.UseVisualStyleBackColor = True
        '
        'cmbM2Nubosidad
        '
        Me.cmbM2Nubosidad.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncNub", True))
        Me.cmbM2Nubosidad.DisplayMember = "NomCurva"
        Me.cmbM2Nubosidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2Nubosidad.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2Nubosidad, "cmbM2Nubosidad")
        Me.cmbM2Nubosidad.Name = "cmbM2Nubosidad"
        Me.cmbM2Nubosidad.ValueMember = "id"
        '
        'txtM2HumRel
        '
        Me.txtM2HumRel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "HumRel", True))
        resources.ApplyResources(Me.txtM2HumRel, "txtM2HumRel")
        Me.txtM2HumRel.Name = "txtM2HumRel"
        '
        'btnM2HumRel
        '
        resources.ApplyResources(Me.btnM2HumRel, "btnM2HumRel")
        Me.btnM2HumRel.Name = "btnM2HumRel"
        Me.btnM2HumRel.UseVisualStyleBackColor = True
        '
        'cmbM2HumRel
        '
        Me.cmbM2HumRel.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncHumRel", True))
        Me.cmbM2HumRel.DisplayMember = "NomCurva"
        Me.cmbM2HumRel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2HumRel.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2HumRel, "cmbM2HumRel")
        Me.cmbM2HumRel.Name = "cmbM2HumRel"
        Me.cmbM2HumRel.ValueMember = "id"
        '
        'txtM2TempAire
        '
        Me.txtM2TempAire.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "Taire", True))
        resources.ApplyResources(Me.txtM2TempAire, "txtM2TempAire")
        Me.txtM2TempAire.Name = "txtM2TempAire"
        '
        'btnM2TempAire
        '
        resources.ApplyResources(Me.btnM2TempAire, "btnM2TempAire")
        Me.btnM2TempAire.Name = "btnM2TempAire"
        Me.btnM2TempAire.UseVisualStyleBackColor = True
        '
        'cmbM2TempAire
        '
        Me.cmbM2TempAire.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncTaire", True))
        Me.cmbM2TempAire.DisplayMember = "NomCurva"
        Me.cmbM2TempAire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2TempAire.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2TempAire, "cmbM2TempAire")
        Me.cmbM2TempAire.Name = "cmbM2TempAire"
        Me.cmbM2TempAire.ValueMember = "id"
        '
        'txtM2RadSolar
        '
        Me.txtM2RadSolar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "HSW", True))
        resources.ApplyResources(Me.txtM2RadSolar, "txtM2RadSolar")
        Me.txtM2RadSolar.Name = "txtM2RadSolar"
        '
        'btnM2RadSolar
        '
        resources.ApplyResources(Me.btnM2RadSolar, "btnM2RadSolar")
        Me.btnM2RadSolar.Name = "btnM2RadSolar"
        Me.btnM2RadSolar.UseVisualStyleBackColor = True
        '
        'cmbM2RadSolar
        '
        Me.cmbM2RadSolar.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncHSW", True))
        Me.cmbM2RadSolar.DisplayMember = "NomCurva"
        Me.cmbM2RadSolar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2RadSolar.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2RadSolar, "cmbM2RadSolar")
        Me.cmbM2RadSolar.Name = "cmbM2RadSolar"
        Me.cmbM2RadSolar.ValueMember = "id"
        '
        'TempBaseTextBox
        '
        Me.TempBaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "tempBase", True))
        resources.ApplyResources(Me.TempBaseTextBox, "TempBaseTextBox")
        Me.TempBaseTextBox.Name = "TempBaseTextBox"
        '
        'CoefIntercCalorTextBox
        '
        Me.CoefIntercCalorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "CoefIntercCalor", True))
        resources.ApplyResources(Me.CoefIntercCalorTextBox, "CoefIntercCalorTextBox")
        Me.CoefIntercCalorTextBox.Name = "CoefIntercCalorTextBox"
        '
        'btnCurvaTempEpi
        '
        resources.ApplyResources(Me.btnCurvaTempEpi, "btnCurvaTempEpi")
        Me.btnCurvaTempEpi.Name = "btnCurvaTempEpi"
        Me.btnCurvaTempEpi.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'cmbTempEpi
        '
        Me.cmbTempEpi.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "numeroCurva", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbTempEpi.DisplayMember = "NomCurva"
        Me.cmbTempEpi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTempEpi.FormattingEnabled = True
        resources.ApplyResources(Me.cmbTempEpi, "cmbTempEpi")
        Me.cmbTempEpi.Name = "cmbTempEpi"
        Me.cmbTempEpi.ValueMember = "id"
        '
        'tbOxigeno
        '
        Me.tbOxigeno.Controls.Add(Me.btnCurvaVMFoto)
        Me.tbOxigeno.Controls.Add(Me.btnCurvaVMRadiacion)
        Me.tbOxigeno.Controls.Add(Me.Label16)
        Me.tbOxigeno.Controls.Add(Me.cmbVMFoto)
        Me.tbOxigeno.Controls.Add(Me.Label15)
        Me.tbOxigeno.Controls.Add(Me.cmbVMRadiacion)
        Me.tbOxigeno.Controls.Add(Me.dwOxigeno)
        resources.ApplyResources(Me.tbOxigeno, "tbOxigeno")
        Me.tbOxigeno.Name = "tbOxigeno"
        Me.tbOxigeno.UseVisualStyleBackColor = True
        '
        'btnCurvaVMFoto
        '
        resources.ApplyResources(Me.btnCurvaVMFoto, "btnCurvaVMFoto")
        Me.btnCurvaVMFoto.Name = "btnCurvaVMFoto"
        Me.btnCurvaVMFoto.UseVisualStyleBackColor = True
        '
        'btnCurvaVMRadiacion
        '
        resources.ApplyResources(Me.btnCurvaVMRadiacion, "btnCurvaVMRadiacion")
        Me.btnCurvaVMRadiacion.Name = "btnCurvaVMRadiacion"
        Me.btnCurvaVMRadiacion.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'cmbVMFoto
        '
        Me.cmbVMFoto.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCOxigenoDisueltoBindingSource, "ncVariacFotop", True))
        Me.cmbVMFoto.DisplayMember = "NomCurva"
        Me.cmbVMFoto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVMFoto.FormattingEnabled = True
        resources.ApplyResources(Me.cmbVMFoto, "cmbVMFoto")
        Me.cmbVMFoto.Name = "cmbVMFoto"
        Me.cmbVMFoto.ValueMember = "id"
        '
        'MCOxigenoDisueltoBindingSource
        '
        Me.MCOxigenoDisueltoBindingSource.DataMember = "MC_OxigenoDisuelto"
        Me.MCOxigenoDisueltoBindingSource.DataSource = Me.AQTDataSet
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'cmbVMRadiacion
        '
        Me.cmbVMRadiacion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCOxigenoDisueltoBindingSource, "ncVariacRadAtm", True))
        Me.cmbVMRadiacion.DisplayMember = "NomCurva"
        Me.cmbVMRadiacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVMRadiacion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbVMRadiacion, "cmbVMRadiacion")
        Me.cmbVMRadiacion.Name = "cmbVMRadiacion"
        Me.cmbVMRadiacion.ValueMember = "id"
        '
        'dwOxigeno
        '
        Me.dwOxigeno.AllowUserToAddRows = False
        Me.dwOxigeno.AllowUserToDeleteRows = False
        Me.dwOxigeno.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwOxigeno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOxigeno.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OxiParametro, Me.OxiValor, Me.OxiUnidades})
        resources.ApplyResources(Me.dwOxigeno, "dwOxigeno")
        Me.dwOxigeno.Name = "dwOxigeno"
        Me.dwOxigeno.RowHeadersVisible = False
        Me.dwOxigeno.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'OxiParametro
        '
        Me.OxiParametro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.OxiParametro.DataPropertyName = "Parámetro"
        resources.ApplyResources(Me.OxiParametro, "OxiParametro")
        Me.OxiParametro.Name = "OxiParametro"
        Me.OxiParametro.ReadOnly = True
        Me.OxiParametro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OxiValor
        '
        Me.OxiValor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OxiValor.DataPropertyName = "Valor"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "g5"
        Me.OxiValor.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.OxiValor, "OxiValor")
        Me.OxiValor.Name = "OxiValor"
        Me.OxiValor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OxiUnidades
        '
        Me.OxiUnidades.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OxiUnidades.DataPropertyName = "Unidades"
        resources.ApplyResources(Me.OxiUnidades, "OxiUnidades")
        Me.OxiUnidades.Name = "OxiUnidades"
        Me.OxiUnidades.ReadOnly = True
        Me.OxiUnidades.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbContaArbitrarios
        '
        Me.tbContaArbitrarios.Controls.Add(Me.dwContaArbitrarios)
        resources.ApplyResources(Me.tbContaArbitrarios, "tbContaArbitrarios")
        Me.tbContaArbitrarios.Name = "tbContaArbitrarios"
        Me.tbContaArbitrarios.UseVisualStyleBackColor = True
        '
        'dwContaArbitrarios
        '
        Me.dwContaArbitrarios.AllowUserToAddRows = False
        Me.dwContaArbitrarios.AllowUserToDeleteRows = False
        Me.dwContaArbitrarios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwContaArbitrarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwContaArbitrarios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrOrContaminante, Me.PrOrDegradacion, Me.PrOrVelocidad})
        resources.ApplyResources(Me.dwContaArbitrarios, "dwContaArbitrarios")
        Me.dwContaArbitrarios.Name = "dwContaArbitrarios"
        Me.dwContaArbitrarios.RowHeadersVisible = False
        Me.dwContaArbitrarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'PrOrContaminante
        '
        Me.PrOrContaminante.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.PrOrContaminante, "PrOrContaminante")
        Me.PrOrContaminante.Name = "PrOrContaminante"
        Me.PrOrContaminante.ReadOnly = True
        Me.PrOrContaminante.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PrOrDegradacion
        '
        Me.PrOrDegradacion.DataPropertyName = "ctteDegradacion"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "g5"
        Me.PrOrDegradacion.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.PrOrDegradacion, "PrOrDegradacion")
        Me.PrOrDegradacion.Name = "PrOrDegradacion"
        Me.PrOrDegradacion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PrOrVelocidad
        '
        Me.PrOrVelocidad.DataPropertyName = "velocSediment"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "g5"
        Me.PrOrVelocidad.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.PrOrVelocidad, "PrOrVelocidad")
        Me.PrOrVelocidad.Name = "PrOrVelocidad"
        Me.PrOrVelocidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbContDifusa
        '
        Me.tbContDifusa.Controls.Add(Me.chkSimula)
        Me.tbContDifusa.Controls.Add(Me.dwContDifusa)
        resources.ApplyResources(Me.tbContDifusa, "tbContDifusa")
        Me.tbContDifusa.Name = "tbContDifusa"
        Me.tbContDifusa.UseVisualStyleBackColor = True
        '
        'chkSimula
        '
        resources.ApplyResources(Me.chkSimula, "chkSimula")
        Me.chkSimula.Name = "chkSimula"
        Me.chkSimula.UseVisualStyleBackColor = True
        '
        'dwContDifusa
        '
        Me.dwContDifusa.AllowUserToAddRows = False
        Me.dwContDifusa.AllowUserToDeleteRows = False
        Me.dwContDifusa.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwContDifusa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwContDifusa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Contaminante, Me.Carga})
        resources.ApplyResources(Me.dwContDifusa, "dwContDifusa")
        Me.dwContDifusa.MultiSelect = False
        Me.dwContDifusa.Name = "dwContDifusa"
        Me.dwContDifusa.RowHeadersVisible = False
        Me.dwContDifusa.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'Contaminante
        '
        Me.Contaminante.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.Contaminante, "Contaminante")
        Me.Contaminante.Name = "Contaminante"
        Me.Contaminante.ReadOnly = True
        Me.Contaminante.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Carga
        '
        Me.Carga.DataPropertyName = "carga"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "G5"
        Me.Carga.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Carga, "Carga")
        Me.Carga.Name = "Carga"
        Me.Carga.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbToxicos
        '
        Me.tbToxicos.Controls.Add(Me.ConduccionToxicos1)
        resources.ApplyResources(Me.tbToxicos, "tbToxicos")
        Me.tbToxicos.Name = "tbToxicos"
        Me.tbToxicos.UseVisualStyleBackColor = True
        '
        'ConduccionToxicos1
        '
        Me.ConduccionToxicos1.Contaminantes = Nothing
        resources.ApplyResources(Me.ConduccionToxicos1, "ConduccionToxicos1")
        Me.ConduccionToxicos1.Name = "ConduccionToxicos1"
        Me.ConduccionToxicos1.Solidos = Nothing
        Me.ConduccionToxicos1.Toxicos = Nothing
        '
        'tbOptiGes
        '
        Me.tbOptiGes.Controls.Add(Me.grpNiveles)
        Me.tbOptiGes.Controls.Add(Me.Label5)
        Me.tbOptiGes.Controls.Add(Me.txtOptNivelFallo)
        Me.tbOptiGes.Controls.Add(Me.GroupBox8)
        Me.tbOptiGes.Controls.Add(Me.Label7)
        Me.tbOptiGes.Controls.Add(Me.txtOptPriQMin)
        Me.tbOptiGes.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.tbOptiGes, "tbOptiGes")
        Me.tbOptiGes.Name = "tbOptiGes"
        Me.tbOptiGes.UseVisualStyleBackColor = True
        '
        'grpNiveles
        '
        Me.grpNiveles.Controls.Add(Me.Label33)
        Me.grpNiveles.Controls.Add(Me.lblNivel4)
        Me.grpNiveles.Controls.Add(Me.Label30)
        Me.grpNiveles.Controls.Add(Me.Label24)
        Me.grpNiveles.Controls.Add(Me.Label23)
        Me.grpNiveles.Controls.Add(Me.lblNivel3)
        Me.grpNiveles.Controls.Add(Me.txtOP_N3)
        Me.grpNiveles.Controls.Add(Me.lblNivel2)
        Me.grpNiveles.Controls.Add(Me.txtOP_N2)
        Me.grpNiveles.Controls.Add(Me.Label20)
        Me.grpNiveles.Controls.Add(Me.txtOP_N1)
        resources.ApplyResources(Me.grpNiveles, "grpNiveles")
        Me.grpNiveles.Name = "grpNiveles"
        Me.grpNiveles.TabStop = False
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'lblNivel4
        '
        resources.ApplyResources(Me.lblNivel4, "lblNivel4")
        Me.lblNivel4.Name = "lblNivel4"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'lblNivel3
        '
        resources.ApplyResources(Me.lblNivel3, "lblNivel3")
        Me.lblNivel3.Name = "lblNivel3"
        '
        'txtOP_N3
        '
        resources.ApplyResources(Me.txtOP_N3, "txtOP_N3")
        Me.txtOP_N3.Name = "txtOP_N3"
        '
        'lblNivel2
        '
        resources.ApplyResources(Me.lblNivel2, "lblNivel2")
        Me.lblNivel2.Name = "lblNivel2"
        '
        'txtOP_N2
        '
        resources.ApplyResources(Me.txtOP_N2, "txtOP_N2")
        Me.txtOP_N2.Name = "txtOP_N2"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'txtOP_N1
        '
        resources.ApplyResources(Me.txtOP_N1, "txtOP_N1")
        Me.txtOP_N1.Name = "txtOP_N1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtOptNivelFallo
        '
        resources.ApplyResources(Me.txtOptNivelFallo, "txtOptNivelFallo")
        Me.txtOptNivelFallo.Name = "txtOptNivelFallo"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dwCosteTramo)
        Me.GroupBox8.Controls.Add(Me.rbCosteUsuario)
        Me.GroupBox8.Controls.Add(Me.rbCosteUnidad)
        Me.GroupBox8.Controls.Add(Me.rbNoCoste)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'dwCosteTramo
        '
        Me.dwCosteTramo.AllowUserToAddRows = False
        Me.dwCosteTramo.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCosteTramo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dwCosteTramo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCosteTramo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCosteTramo.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.dwCosteTramo, "dwCosteTramo")
        Me.dwCosteTramo.Name = "dwCosteTramo"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCosteTramo.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dwCosteTramo.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'rbCosteUsuario
        '
        resources.ApplyResources(Me.rbCosteUsuario, "rbCosteUsuario")
        Me.rbCosteUsuario.Name = "rbCosteUsuario"
        Me.rbCosteUsuario.TabStop = True
        Me.rbCosteUsuario.UseVisualStyleBackColor = True
        '
        'rbCosteUnidad
        '
        resources.ApplyResources(Me.rbCosteUnidad, "rbCosteUnidad")
        Me.rbCosteUnidad.Name = "rbCosteUnidad"
        Me.rbCosteUnidad.TabStop = True
        Me.rbCosteUnidad.UseVisualStyleBackColor = True
        '
        'rbNoCoste
        '
        resources.ApplyResources(Me.rbNoCoste, "rbNoCoste")
        Me.rbNoCoste.Name = "rbNoCoste"
        Me.rbNoCoste.TabStop = True
        Me.rbNoCoste.UseVisualStyleBackColor = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'txtOptPriQMin
        '
        resources.ApplyResources(Me.txtOptPriQMin, "txtOptPriQMin")
        Me.txtOptPriQMin.Name = "txtOptPriQMin"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.dwOptCaudalMaximo)
        Me.GroupBox9.Controls.Add(Me.dwOptCaudalMinimo)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'dwOptCaudalMaximo
        '
        Me.dwOptCaudalMaximo.AllowUserToAddRows = False
        Me.dwOptCaudalMaximo.AllowUserToDeleteRows = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dwOptCaudalMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptCaudalMaximo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptCaudalMaximo.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.dwOptCaudalMaximo, "dwOptCaudalMaximo")
        Me.dwOptCaudalMaximo.Name = "dwOptCaudalMaximo"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dwOptCaudalMaximo.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwOptCaudalMinimo
        '
        Me.dwOptCaudalMinimo.AllowUserToAddRows = False
        Me.dwOptCaudalMinimo.AllowUserToDeleteRows = False
        Me.dwOptCaudalMinimo.AllowUserToResizeColumns = False
        Me.dwOptCaudalMinimo.AllowUserToResizeRows = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dwOptCaudalMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptCaudalMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptCaudalMinimo.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.dwOptCaudalMinimo, "dwOptCaudalMinimo")
        Me.dwOptCaudalMinimo.MultiSelect = False
        Me.dwOptCaudalMinimo.Name = "dwOptCaudalMinimo"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dwOptCaudalMinimo.RowHeadersVisible = False
        Me.dwOptCaudalMinimo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Conduccion1
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Conduccion1"
        Me.ShowInTaskbar = False
        Me.TabControl1.ResumeLayout(False)
        Me.SimGes.ResumeLayout(False)
        Me.SimGes.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dwCaudalMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwCaudalMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbCalidadDG.ResumeLayout(False)
        Me.tbDatosGenerales.ResumeLayout(False)
        Me.tbDatosGenerales.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.MC_DGConduccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbTemperatura.ResumeLayout(False)
        Me.tbTemperatura.PerformLayout()
        CType(Me.MCTemperaturaEpiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbOxigeno.ResumeLayout(False)
        Me.tbOxigeno.PerformLayout()
        CType(Me.MCOxigenoDisueltoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOxigeno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContaArbitrarios.ResumeLayout(False)
        CType(Me.dwContaArbitrarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContDifusa.ResumeLayout(False)
        Me.tbContDifusa.PerformLayout()
        CType(Me.dwContDifusa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbToxicos.ResumeLayout(False)
        Me.tbOptiGes.ResumeLayout(False)
        Me.tbOptiGes.PerformLayout()
        Me.grpNiveles.ResumeLayout(False)
        Me.grpNiveles.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.dwCosteTramo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.dwOptCaudalMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOptCaudalMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
