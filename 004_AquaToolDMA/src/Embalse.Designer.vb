Partial Class Embalse
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart3()
        'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento.
        'Se puede modificar usando el Diseñador de Windows Forms.  
        'No lo modifique con el editor de código.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Embalse))
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim x = New GraphicsServer.GSNet.Charting.AxisX()
        Dim XPrime = New GraphicsServer.GSNet.Charting.AxisXPrime()
        Dim Y = New GraphicsServer.GSNet.Charting.AxisY()
        Dim YPrime = New GraphicsServer.GSNet.Charting.AxisYPrime()
        Dim seriesDrawing0 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing1 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing2 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing3 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing4 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing5 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing6 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        Dim seriesDrawing7 = New GraphicsServer.GSNet.Charting.SeriesDrawing()
        tbHipolinion.Controls.Add(Me.TempBaseTextBox)
        tbHipolinion.Controls.Add(Me.btnCurvaTempHipo)
        tbHipolinion.Controls.Add(Me.Label14)
        tbHipolinion.Controls.Add(Me.cmbTempHipo)
        resources.ApplyResources(Me.tbHipolinion, "tbHipolinion")
        Me.tbHipolinion.Name = "tbHipolinion"
        Me.tbHipolinion.UseVisualStyleBackColor = True
        '
        'TempBaseTextBox
        '
        Me.TempBaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaHipoBindingSource, "tempBase", True))
        resources.ApplyResources(Me.TempBaseTextBox, "TempBaseTextBox")
        Me.TempBaseTextBox.Name = "TempBaseTextBox"
        '
        'btnCurvaTempHipo
        '
        resources.ApplyResources(Me.btnCurvaTempHipo, "btnCurvaTempHipo")
        Me.btnCurvaTempHipo.Name = "btnCurvaTempHipo"
        Me.btnCurvaTempHipo.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'cmbTempHipo
        '
        Me.cmbTempHipo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaHipoBindingSource, "numeroCurva", True))
        Me.cmbTempHipo.DisplayMember = "NomCurva"
        Me.cmbTempHipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTempHipo.FormattingEnabled = True
        resources.ApplyResources(Me.cmbTempHipo, "cmbTempHipo")
        Me.cmbTempHipo.Name = "cmbTempHipo"
        Me.cmbTempHipo.ValueMember = "id"
        '
        'tbOxigeno
        '
        Me.tbOxigeno.Controls.Add(Me.btnCurvaVMViento)
        Me.tbOxigeno.Controls.Add(Me.btnCurvaVMFoto)
        Me.tbOxigeno.Controls.Add(Me.btnCurvaVMRadiacion)
        Me.tbOxigeno.Controls.Add(Me.Label17)
        Me.tbOxigeno.Controls.Add(Me.cmbVMViento)
        Me.tbOxigeno.Controls.Add(Me.Label16)
        Me.tbOxigeno.Controls.Add(Me.cmbVMFoto)
        Me.tbOxigeno.Controls.Add(Me.Label15)
        Me.tbOxigeno.Controls.Add(Me.cmbVMRadiacion)
        Me.tbOxigeno.Controls.Add(Me.dwOxigeno)
        resources.ApplyResources(Me.tbOxigeno, "tbOxigeno")
        Me.tbOxigeno.Name = "tbOxigeno"
        Me.tbOxigeno.UseVisualStyleBackColor = True
        '
        'btnCurvaVMViento
        '
        resources.ApplyResources(Me.btnCurvaVMViento, "btnCurvaVMViento")
        Me.btnCurvaVMViento.Name = "btnCurvaVMViento"
        Me.btnCurvaVMViento.UseVisualStyleBackColor = True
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
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'cmbVMViento
        '
        Me.cmbVMViento.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCOxigenoDisueltoBindingSource, "ncVariacVelocVto", True))
        Me.cmbVMViento.DisplayMember = "NomCurva"
        Me.cmbVMViento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVMViento.FormattingEnabled = True
        resources.ApplyResources(Me.cmbVMViento, "cmbVMViento")
        Me.cmbVMViento.Name = "cmbVMViento"
        Me.cmbVMViento.ValueMember = "id"
        '
        'MCOxigenoDisueltoBindingSource
        '
        Me.MCOxigenoDisueltoBindingSource.DataMember = "MC_OxigenoDisuelto"
        Me.MCOxigenoDisueltoBindingSource.DataSource = Me.AQTDataSet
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
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle81.Format = "g5"
        Me.OxiValor.DefaultCellStyle = DataGridViewCellStyle81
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
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle82.Format = "g5"
        Me.PrOrDegradacion.DefaultCellStyle = DataGridViewCellStyle82
        resources.ApplyResources(Me.PrOrDegradacion, "PrOrDegradacion")
        Me.PrOrDegradacion.Name = "PrOrDegradacion"
        Me.PrOrDegradacion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PrOrVelocidad
        '
        Me.PrOrVelocidad.DataPropertyName = "velocSediment"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle83.Format = "g5"
        Me.PrOrVelocidad.DefaultCellStyle = DataGridViewCellStyle83
        resources.ApplyResources(Me.PrOrVelocidad, "PrOrVelocidad")
        Me.PrOrVelocidad.Name = "PrOrVelocidad"
        Me.PrOrVelocidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbCondIniciales
        '
        Me.tbCondIniciales.Controls.Add(Me.dwCondIniciales)
        resources.ApplyResources(Me.tbCondIniciales, "tbCondIniciales")
        Me.tbCondIniciales.Name = "tbCondIniciales"
        Me.tbCondIniciales.UseVisualStyleBackColor = True
        '
        'dwCondIniciales
        '
        Me.dwCondIniciales.AllowUserToAddRows = False
        Me.dwCondIniciales.AllowUserToDeleteRows = False
        Me.dwCondIniciales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwCondIniciales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCondIniciales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.CodEscenario, Me.codOrigen, Me.TipoContam, Me.carga1, Me.cargaHipo})
        resources.ApplyResources(Me.dwCondIniciales, "dwCondIniciales")
        Me.dwCondIniciales.MultiSelect = False
        Me.dwCondIniciales.Name = "dwCondIniciales"
        Me.dwCondIniciales.RowHeadersVisible = False
        Me.dwCondIniciales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        resources.ApplyResources(Me.id, "id")
        Me.id.Name = "id"
        Me.id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CodEscenario
        '
        Me.CodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenario, "CodEscenario")
        Me.CodEscenario.Name = "CodEscenario"
        Me.CodEscenario.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'codOrigen
        '
        Me.codOrigen.DataPropertyName = "codOrigen"
        resources.ApplyResources(Me.codOrigen, "codOrigen")
        Me.codOrigen.Name = "codOrigen"
        Me.codOrigen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoContam
        '
        Me.TipoContam.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.TipoContam, "TipoContam")
        Me.TipoContam.Name = "TipoContam"
        Me.TipoContam.ReadOnly = True
        Me.TipoContam.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TipoContam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'carga1
        '
        Me.carga1.DataPropertyName = "carga1"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle84.Format = "G5"
        Me.carga1.DefaultCellStyle = DataGridViewCellStyle84
        resources.ApplyResources(Me.carga1, "carga1")
        Me.carga1.Name = "carga1"
        Me.carga1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.carga1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cargaHipo
        '
        Me.cargaHipo.DataPropertyName = "cargaHipo"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle85.Format = "G5"
        Me.cargaHipo.DefaultCellStyle = DataGridViewCellStyle85
        resources.ApplyResources(Me.cargaHipo, "cargaHipo")
        Me.cargaHipo.Name = "cargaHipo"
        Me.cargaHipo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cargaHipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbFlujo
        '
        Me.tbFlujo.Controls.Add(Me.chkSimulaFlujo)
        Me.tbFlujo.Controls.Add(Me.dwFlujo)
        resources.ApplyResources(Me.tbFlujo, "tbFlujo")
        Me.tbFlujo.Name = "tbFlujo"
        Me.tbFlujo.UseVisualStyleBackColor = True
        '
        'chkSimulaFlujo
        '
        resources.ApplyResources(Me.chkSimulaFlujo, "chkSimulaFlujo")
        Me.chkSimulaFlujo.Name = "chkSimulaFlujo"
        Me.chkSimulaFlujo.UseVisualStyleBackColor = True
        '
        'dwFlujo
        '
        Me.dwFlujo.AllowUserToAddRows = False
        Me.dwFlujo.AllowUserToDeleteRows = False
        Me.dwFlujo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwFlujo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwFlujo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8})
        resources.ApplyResources(Me.dwFlujo, "dwFlujo")
        Me.dwFlujo.MultiSelect = False
        Me.dwFlujo.Name = "dwFlujo"
        Me.dwFlujo.RowHeadersVisible = False
        Me.dwFlujo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "carga"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle86.Format = "G5"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle86
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbSimRisk
        '
        Me.tbSimRisk.Controls.Add(Me.GroupBox8)
        Me.tbSimRisk.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.tbSimRisk, "tbSimRisk")
        Me.tbSimRisk.Name = "tbSimRisk"
        Me.tbSimRisk.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dwCalcProb)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'dwCalcProb
        '
        Me.dwCalcProb.AutoGenerateColumns = False
        Me.dwCalcProb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCalcProb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colProbCodEscenario, Me.colProbCodElemento, Me.colProbTipoDato, Me.ValorDataGridViewTextBoxColumn1})
        Me.dwCalcProb.DataSource = Me.RKEstadisticasBindingSource
        resources.ApplyResources(Me.dwCalcProb, "dwCalcProb")
        Me.dwCalcProb.Name = "dwCalcProb"
        '
        'colProbCodEscenario
        '
        Me.colProbCodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.colProbCodEscenario, "colProbCodEscenario")
        Me.colProbCodEscenario.Name = "colProbCodEscenario"
        '
        'colProbCodElemento
        '
        Me.colProbCodElemento.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.colProbCodElemento, "colProbCodElemento")
        Me.colProbCodElemento.Name = "colProbCodElemento"
        '
        'colProbTipoDato
        '
        Me.colProbTipoDato.DataPropertyName = "TipoDato"
        resources.ApplyResources(Me.colProbTipoDato, "colProbTipoDato")
        Me.colProbTipoDato.Name = "colProbTipoDato"
        '
        'ValorDataGridViewTextBoxColumn1
        '
        Me.ValorDataGridViewTextBoxColumn1.DataPropertyName = "Valor"
        resources.ApplyResources(Me.ValorDataGridViewTextBoxColumn1, "ValorDataGridViewTextBoxColumn1")
        Me.ValorDataGridViewTextBoxColumn1.Name = "ValorDataGridViewTextBoxColumn1"
        '
        'RKEstadisticasBindingSource
        '
        Me.RKEstadisticasBindingSource.DataMember = "RK_Estadisticas"
        Me.RKEstadisticasBindingSource.DataSource = Me.AQTDataSet
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dwRiesgoEmbalse)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'dwRiesgoEmbalse
        '
        Me.dwRiesgoEmbalse.AutoGenerateColumns = False
        Me.dwRiesgoEmbalse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwRiesgoEmbalse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRiesgoCodEscenario, Me.colRiesgoCodElemento, Me.colRiesgoTipoDato, Me.ValorDataGridViewTextBoxColumn})
        Me.dwRiesgoEmbalse.DataSource = Me.RKEstadisticasBindingSource
        resources.ApplyResources(Me.dwRiesgoEmbalse, "dwRiesgoEmbalse")
        Me.dwRiesgoEmbalse.Name = "dwRiesgoEmbalse"
        '
        'colRiesgoCodEscenario
        '
        Me.colRiesgoCodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.colRiesgoCodEscenario, "colRiesgoCodEscenario")
        Me.colRiesgoCodEscenario.Name = "colRiesgoCodEscenario"
        '
        'colRiesgoCodElemento
        '
        Me.colRiesgoCodElemento.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.colRiesgoCodElemento, "colRiesgoCodElemento")
        Me.colRiesgoCodElemento.Name = "colRiesgoCodElemento"
        '
        'colRiesgoTipoDato
        '
        Me.colRiesgoTipoDato.DataPropertyName = "TipoDato"
        resources.ApplyResources(Me.colRiesgoTipoDato, "colRiesgoTipoDato")
        Me.colRiesgoTipoDato.Name = "colRiesgoTipoDato"
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "Valor"
        resources.ApplyResources(Me.ValorDataGridViewTextBoxColumn, "ValorDataGridViewTextBoxColumn")
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        '
        'tbOptiGes
        '
        Me.tbOptiGes.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.tbOptiGes, "tbOptiGes")
        Me.tbOptiGes.Name = "tbOptiGes"
        Me.tbOptiGes.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label57)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Controls.Add(Me.TextBox24)
        Me.TabPage6.Controls.Add(Me.TextBox25)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "gtNPrioridad", True))
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "aVInicial", True))
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Chart2)
        Me.TabPage8.Controls.Add(Me.dwOptVolumenMinimo)
        Me.TabPage8.Controls.Add(Me.dwOptVolumenMaximo)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Chart2
        '
        Me.Chart2.AlternateContextMenu = Nothing
        Me.Chart2.Chart.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Chart2.Chart.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Chart2.Chart.ChartEventsToEnable.EnableChartMouseClickEvent = True
        Me.Chart2.Chart.ChartTitle.Anchor = CType(((GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
            Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart2.Chart.ChartTitle.Background.Transparency = 100
        Me.Chart2.Chart.ChartTitle.IsVisible = False
        Me.Chart2.Chart.ChartTitle.Location = New System.Drawing.Point(6, 229)
        Me.Chart2.Chart.ChartTitle.Size = New System.Drawing.Size(342, 15)
        Me.Chart2.Chart.ChartTitle.Text = "Chart Title"
        Me.Chart2.Chart.ChartTitle.TextFormat.Font = New System.Drawing.Font("Arial", 2.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Chart2.Chart.ChartTitle.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart2.Chart.ChartTitle.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart2.Chart.Grid.Anchor = CType((((GraphicsServer.GSNet.Charting.GSAnchorStyles.Top Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom) _
            Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
            Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart2.Chart.Grid.Axis3DX.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.ScaleToLimits
        Me.Chart2.Chart.Grid.Axis3DX.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DX.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DX.GridLinesOn = True
        Me.Chart2.Chart.Grid.Axis3DX.MajorTickInterval = 1
        Me.Chart2.Chart.Grid.Axis3DY.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        Me.Chart2.Chart.Grid.Axis3DY.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DY.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DY.GridLinesOn = True
        Me.Chart2.Chart.Grid.Axis3DY.LabelFormatMask = "#0."
        Me.Chart2.Chart.Grid.Axis3DY.MajorTickCount = 5
        Me.Chart2.Chart.Grid.Axis3DZ.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.ScaleToLimits
        Me.Chart2.Chart.Grid.Axis3DZ.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DZ.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Axis3DZ.GridLinesOn = True
        Me.Chart2.Chart.Grid.AxisAngular.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        Me.Chart2.Chart.Grid.AxisAngular.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisAngular.GridLineEndRadius = -1.0R
        Me.Chart2.Chart.Grid.AxisAngular.GridLineStartRadius = -1.0R
        Me.Chart2.Chart.Grid.AxisAngular.LineWidth = 2
        Me.Chart2.Chart.Grid.AxisBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.AxisBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.AxisBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisBackgroundEnabled = True
        Me.Chart2.Chart.Grid.AxisFunnel.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisPie.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.ScaleToLimits
        Me.Chart2.Chart.Grid.AxisPie.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisRadar.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        Me.Chart2.Chart.Grid.AxisRadar.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisRadar.LineWidth = 2
        Me.Chart2.Chart.Grid.AxisRadial.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        Me.Chart2.Chart.Grid.AxisRadial.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.AxisRadial.LineWidth = 2
        x.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.ScaleToLimits
        x.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.Minimum
        x.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        x.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        x.GridLinesOn = True
        x.LabelFormatMask = ""
        x.LabelProperties.Font = New System.Drawing.Font("Arial", 8.0!)
        x.LabelProperties.RotateAngle = 90.0!
        x.LabelProperties.TextTrimmingMode = System.Drawing.StringTrimming.EllipsisWord
        x.LineWidth = 2
        x.MajorTickInterval = 1
        x.Name = "Mes"
        Me.Chart2.Chart.Grid.AxisX = x
        XPrime.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.ScaleToLimits
        XPrime.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        XPrime.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        XPrime.LineWidth = 2
        Me.Chart2.Chart.Grid.AxisXPrime = XPrime
        Y.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        Y.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.Minimum
        Y.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Y.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Y.GridLinesOn = True
        Y.LabelFormatMask = "#0."
        Y.LineWidth = 2
        Y.MajorTickCount = 5
        Me.Chart2.Chart.Grid.AxisY = Y
        YPrime.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.YValueBased
        YPrime.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        YPrime.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        YPrime.LineWidth = 2
        Me.Chart2.Chart.Grid.AxisYPrime = YPrime
        Me.Chart2.Chart.Grid.Background.Transparency = 100
        Me.Chart2.Chart.Grid.Cage.Outline.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallBack.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallBack.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallBack.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallBack.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallBack.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallBack.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallBack.IsVisible = True
        Me.Chart2.Chart.Grid.Cage.WallBottom.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallBottom.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallBottom.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallBottom.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallBottom.IsVisible = True
        Me.Chart2.Chart.Grid.Cage.WallFront.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallFront.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallFront.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallFront.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallFront.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallFront.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallFront.IsVisible = False
        Me.Chart2.Chart.Grid.Cage.WallLeft.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallLeft.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallLeft.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallLeft.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallLeft.IsVisible = True
        Me.Chart2.Chart.Grid.Cage.WallRight.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallRight.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallRight.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallRight.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallRight.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallRight.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallRight.IsVisible = False
        Me.Chart2.Chart.Grid.Cage.WallThickness = 8
        Me.Chart2.Chart.Grid.Cage.WallTop.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallTop.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart2.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallTop.ExteriorBackground.Transparency = 65
        Me.Chart2.Chart.Grid.Cage.WallTop.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Grid.Cage.WallTop.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Grid.Cage.WallTop.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Grid.Cage.WallTop.IsVisible = False
        Me.Chart2.Chart.Grid.Location = New System.Drawing.Point(3, 4)
        Me.Chart2.Chart.Grid.MarginAxisBottom = 65
        Me.Chart2.Chart.Grid.MarginAxisRight = 15
        Me.Chart2.Chart.Grid.MarginAxisTop = 10
        Me.Chart2.Chart.Grid.Size = New System.Drawing.Size(353, 266)
        Me.Chart2.Chart.Grid.SurfaceChart.SideWallsFill.Color = System.Drawing.Color.PaleGoldenrod
        Me.Chart2.Chart.Legend.Anchor = CType(((GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
            Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart2.Chart.Legend.AutoTextColor = False
        Me.Chart2.Chart.Legend.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart2.Chart.Legend.Background.GradientEndColor = System.Drawing.Color.White
        Me.Chart2.Chart.Legend.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Legend.Border.BorderType = GraphicsServer.GSNet.Charting.BorderType.SimpleColor
        Me.Chart2.Chart.Legend.Border.SimpleColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart2.Chart.Legend.Border.SimpleWidth = 2
        Me.Chart2.Chart.Legend.DisplayHorizontal = True
        Me.Chart2.Chart.Legend.Location = New System.Drawing.Point(0, 269)
        Me.Chart2.Chart.Legend.Size = New System.Drawing.Size(353, 28)
        Me.Chart2.Chart.Legend.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart2.Chart.Legend.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart2.Chart.RunTimeProperties.DisplaySeriesPage = False
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(157, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(230, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Chart2.Chart.SeriesDefaults.MarkerLineThickness = 2.0!
        Me.Chart2.Chart.SeriesDefaults.MarkerOutlineEnabled = False
        Me.Chart2.Chart.SeriesDefaults.PaletteType = GraphicsServer.GSNet.Charting.PaletteType.CuteRed
        seriesDrawing0.LinesOn = True
        seriesDrawing0.MarkerFill.Color = System.Drawing.Color.Crimson
        seriesDrawing0.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing0.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing0.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing0.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing0.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing0.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        seriesDrawing0.MarkerOutlineEnabled = True
        seriesDrawing0.SeriesName = "Series 1"
        seriesDrawing0.Symbol.Background.Color = System.Drawing.Color.Crimson
        seriesDrawing0.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing0.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing0.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing0.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing0.Symbol.PatternColor = System.Drawing.Color.Crimson
        seriesDrawing0.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.DiamondCut
        seriesDrawing1.LinesOn = True
        seriesDrawing1.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing1.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing1.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing1.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing1.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing1.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing1.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing1.MarkerOutlineEnabled = True
        seriesDrawing1.SeriesName = "Series 2"
        seriesDrawing1.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing1.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing1.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing1.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing1.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing1.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        seriesDrawing1.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.TriangleUp
        seriesDrawing2.LinesOn = True
        seriesDrawing2.MarkerFill.Color = System.Drawing.Color.Crimson
        seriesDrawing2.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing2.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing2.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing2.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing2.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing2.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        seriesDrawing2.MarkerOutlineEnabled = True
        seriesDrawing2.SeriesName = "Series 1"
        seriesDrawing2.Symbol.Background.Color = System.Drawing.Color.Crimson
        seriesDrawing2.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing2.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing2.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing2.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing2.Symbol.PatternColor = System.Drawing.Color.Crimson
        seriesDrawing2.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.DiamondCut
        seriesDrawing3.LinesOn = True
        seriesDrawing3.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing3.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing3.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing3.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing3.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing3.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing3.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing3.MarkerOutlineEnabled = True
        seriesDrawing3.SeriesName = "Series 2"
        seriesDrawing3.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing3.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing3.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing3.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing3.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing3.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        seriesDrawing3.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.TriangleUp
        seriesDrawing4.LinesOn = True
        seriesDrawing4.MarkerFill.Color = System.Drawing.Color.Crimson
        seriesDrawing4.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing4.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing4.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing4.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing4.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing4.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        seriesDrawing4.MarkerOutlineEnabled = True
        seriesDrawing4.SeriesName = "Series 1"
        seriesDrawing4.Symbol.Background.Color = System.Drawing.Color.Crimson
        seriesDrawing4.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        seriesDrawing4.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        seriesDrawing4.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        seriesDrawing4.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        seriesDrawing4.Symbol.PatternColor = System.Drawing.Color.Crimson
        seriesDrawing4.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.DiamondCut
        seriesDrawing5.LinesOn = True
        seriesDrawing5.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing5.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing5.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing5.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing5.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing5.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing5.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing5.MarkerOutlineEnabled = True
        seriesDrawing5.SeriesName = "Series 2"
        seriesDrawing5.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        seriesDrawing5.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing5.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        seriesDrawing5.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        seriesDrawing5.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        seriesDrawing5.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        seriesDrawing5.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.TriangleUp
        seriesDrawing6.LinesOn = True
        seriesDrawing6.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing6.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(36, Byte), Integer))
        seriesDrawing6.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.MarkerLine.Thickness = 2.0!
        seriesDrawing6.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Bounds
        seriesDrawing6.SeriesName = "Máximo"
        seriesDrawing6.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(36, Byte), Integer))
        seriesDrawing6.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        seriesDrawing6.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.DiamondCut
        seriesDrawing7.LinesOn = True
        seriesDrawing7.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.Glass
        seriesDrawing7.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.MarkerLine.Thickness = 2.0!
        seriesDrawing7.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Bounds
        seriesDrawing7.SeriesName = "Mínimo"
        seriesDrawing7.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        seriesDrawing7.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.TriangleDown
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing0)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing1)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing2)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing3)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing4)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing5)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing6)
        Me.Chart2.Chart.SeriesDrawingList.Add(seriesDrawing7)
        Me.Chart2.Chart.Size = New System.Drawing.Size(353, 299)
        resources.ApplyResources(Me.Chart2, "Chart2")
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.LineDataY, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.LineDataX, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Z, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Max, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Min, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Open, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Close, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.RegErrorRangeY1, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.RegErrorRangeY2, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.LineDataY, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.LineDataX, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Z, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Max, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Min, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Open, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Close, Me.Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")

    End Sub

End Class
