<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toma
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Toma))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbSimGes = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCotaToma = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNumPrioridad = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCoefConsumo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbRetornos = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbCaudalMensual = New System.Windows.Forms.RadioButton
        Me.rbCaudalAnual = New System.Windows.Forms.RadioButton
        Me.cmbIndicadores = New System.Windows.Forms.ComboBox
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCoefRetorno = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDotacion = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dwCaudalMinimo = New System.Windows.Forms.DataGridView
        Me.MinMes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Minimo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbCalidad = New System.Windows.Forms.TabPage
        Me.dwToxicos = New System.Windows.Forms.DataGridView
        Me.MCTXConcentracionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.dwMCDepuracion = New System.Windows.Forms.DataGridView
        Me.Contaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConcSalidaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCDepuracionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbSimRisk = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtRKCoefRestr = New System.Windows.Forms.TextBox
        Me.tbOptiGes = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtOptNivelFallo = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.dwCosteTramo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rbCosteUsuario = New System.Windows.Forms.RadioButton
        Me.rbCosteUnidad = New System.Windows.Forms.RadioButton
        Me.rbNoCoste = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtOptPriQMin = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.dwOptCaudalMaximo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dwOptCaudalMinimo = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCTX_ConcentracionesTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
        Me.NombreContaminanteToxico = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodEscenarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodElementoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.tbSimGes.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dwCaudalMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCalidad.SuspendLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwMCDepuracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCDepuracionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSimRisk.SuspendLayout()
        Me.tbOptiGes.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dwCosteTramo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.dwOptCaudalMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwOptCaudalMinimo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.tbSimGes)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Controls.Add(Me.tbSimRisk)
        Me.TabControl1.Controls.Add(Me.tbOptiGes)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tbSimGes
        '
        Me.tbSimGes.Controls.Add(Me.Label7)
        Me.tbSimGes.Controls.Add(Me.txtCotaToma)
        Me.tbSimGes.Controls.Add(Me.Label6)
        Me.tbSimGes.Controls.Add(Me.txtNumPrioridad)
        Me.tbSimGes.Controls.Add(Me.Label5)
        Me.tbSimGes.Controls.Add(Me.txtCoefConsumo)
        Me.tbSimGes.Controls.Add(Me.Label2)
        Me.tbSimGes.Controls.Add(Me.cmbRetornos)
        Me.tbSimGes.Controls.Add(Me.GroupBox4)
        Me.tbSimGes.Controls.Add(Me.Label4)
        Me.tbSimGes.Controls.Add(Me.txtCoefRetorno)
        Me.tbSimGes.Controls.Add(Me.Label3)
        Me.tbSimGes.Controls.Add(Me.txtDotacion)
        Me.tbSimGes.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.tbSimGes, "tbSimGes")
        Me.tbSimGes.Name = "tbSimGes"
        Me.tbSimGes.UseVisualStyleBackColor = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'txtCotaToma
        '
        resources.ApplyResources(Me.txtCotaToma, "txtCotaToma")
        Me.txtCotaToma.Name = "txtCotaToma"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'txtNumPrioridad
        '
        resources.ApplyResources(Me.txtNumPrioridad, "txtNumPrioridad")
        Me.txtNumPrioridad.Name = "txtNumPrioridad"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtCoefConsumo
        '
        resources.ApplyResources(Me.txtCoefConsumo, "txtCoefConsumo")
        Me.txtCoefConsumo.Name = "txtCoefConsumo"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'cmbRetornos
        '
        Me.cmbRetornos.DisplayMember = "NomElem"
        Me.cmbRetornos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRetornos.FormattingEnabled = True
        resources.ApplyResources(Me.cmbRetornos, "cmbRetornos")
        Me.cmbRetornos.Name = "cmbRetornos"
        Me.cmbRetornos.ValueMember = "CodElemento"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.rbCaudalMensual)
        Me.GroupBox4.Controls.Add(Me.rbCaudalAnual)
        Me.GroupBox4.Controls.Add(Me.cmbIndicadores)
        Me.GroupBox4.Controls.Add(Me.btnNuevo)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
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
        'txtCoefRetorno
        '
        resources.ApplyResources(Me.txtCoefRetorno, "txtCoefRetorno")
        Me.txtCoefRetorno.Name = "txtCoefRetorno"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txtDotacion
        '
        resources.ApplyResources(Me.txtDotacion, "txtDotacion")
        Me.txtDotacion.Name = "txtDotacion"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dwCaudalMinimo)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'dwCaudalMinimo
        '
        Me.dwCaudalMinimo.AllowUserToAddRows = False
        Me.dwCaudalMinimo.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dwCaudalMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCaudalMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MinMes, Me.Minimo})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCaudalMinimo.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.dwCaudalMinimo, "dwCaudalMinimo")
        Me.dwCaudalMinimo.Name = "dwCaudalMinimo"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCaudalMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dwCaudalMinimo.RowHeadersVisible = False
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
        Me.tbCalidad.Controls.Add(Me.dwToxicos)
        Me.tbCalidad.Controls.Add(Me.Label12)
        Me.tbCalidad.Controls.Add(Me.Label11)
        Me.tbCalidad.Controls.Add(Me.dwMCDepuracion)
        resources.ApplyResources(Me.tbCalidad, "tbCalidad")
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'dwToxicos
        '
        Me.dwToxicos.AllowUserToAddRows = False
        Me.dwToxicos.AllowUserToDeleteRows = False
        Me.dwToxicos.AutoGenerateColumns = False
        Me.dwToxicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombreContaminanteToxico, Me.ValorDataGridViewTextBoxColumn, Me.CodEscenarioDataGridViewTextBoxColumn, Me.CodElementoDataGridViewTextBoxColumn, Me.IdContDataGridViewTextBoxColumn})
        Me.dwToxicos.DataSource = Me.MCTXConcentracionesBindingSource
        resources.ApplyResources(Me.dwToxicos, "dwToxicos")
        Me.dwToxicos.Name = "dwToxicos"
        '
        'MCTXConcentracionesBindingSource
        '
        Me.MCTXConcentracionesBindingSource.DataMember = "MCTX_Concentraciones"
        Me.MCTXConcentracionesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'dwMCDepuracion
        '
        Me.dwMCDepuracion.AllowUserToAddRows = False
        Me.dwMCDepuracion.AllowUserToDeleteRows = False
        Me.dwMCDepuracion.AutoGenerateColumns = False
        Me.dwMCDepuracion.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwMCDepuracion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwMCDepuracion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Contaminante, Me.ConcSalidaDataGridViewTextBoxColumn})
        Me.dwMCDepuracion.DataSource = Me.MCDepuracionBindingSource
        resources.ApplyResources(Me.dwMCDepuracion, "dwMCDepuracion")
        Me.dwMCDepuracion.MultiSelect = False
        Me.dwMCDepuracion.Name = "dwMCDepuracion"
        Me.dwMCDepuracion.RowHeadersVisible = False
        Me.dwMCDepuracion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'Contaminante
        '
        Me.Contaminante.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Contaminante.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.Contaminante, "Contaminante")
        Me.Contaminante.Name = "Contaminante"
        Me.Contaminante.ReadOnly = True
        Me.Contaminante.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'ConcSalidaDataGridViewTextBoxColumn
        '
        Me.ConcSalidaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ConcSalidaDataGridViewTextBoxColumn.DataPropertyName = "concSalida"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "g5"
        Me.ConcSalidaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.ConcSalidaDataGridViewTextBoxColumn, "ConcSalidaDataGridViewTextBoxColumn")
        Me.ConcSalidaDataGridViewTextBoxColumn.Name = "ConcSalidaDataGridViewTextBoxColumn"
        Me.ConcSalidaDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MCDepuracionBindingSource
        '
        Me.MCDepuracionBindingSource.DataMember = "MC_Depuracion"
        Me.MCDepuracionBindingSource.DataSource = Me.AQTDataSet
        '
        'tbSimRisk
        '
        Me.tbSimRisk.Controls.Add(Me.Label8)
        Me.tbSimRisk.Controls.Add(Me.txtRKCoefRestr)
        resources.ApplyResources(Me.tbSimRisk, "tbSimRisk")
        Me.tbSimRisk.Name = "tbSimRisk"
        Me.tbSimRisk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtRKCoefRestr
        '
        resources.ApplyResources(Me.txtRKCoefRestr, "txtRKCoefRestr")
        Me.txtRKCoefRestr.Name = "txtRKCoefRestr"
        '
        'tbOptiGes
        '
        Me.tbOptiGes.Controls.Add(Me.Label9)
        Me.tbOptiGes.Controls.Add(Me.txtOptNivelFallo)
        Me.tbOptiGes.Controls.Add(Me.GroupBox8)
        Me.tbOptiGes.Controls.Add(Me.Label10)
        Me.tbOptiGes.Controls.Add(Me.txtOptPriQMin)
        Me.tbOptiGes.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.tbOptiGes, "tbOptiGes")
        Me.tbOptiGes.Name = "tbOptiGes"
        Me.tbOptiGes.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCosteTramo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dwCosteTramo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCosteTramo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCosteTramo.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.dwCosteTramo, "dwCosteTramo")
        Me.dwCosteTramo.Name = "dwCosteTramo"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCosteTramo.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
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
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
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
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dwOptCaudalMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptCaudalMaximo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptCaudalMaximo.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.dwOptCaudalMaximo, "dwOptCaudalMaximo")
        Me.dwOptCaudalMaximo.Name = "dwOptCaudalMaximo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dwOptCaudalMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptCaudalMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptCaudalMinimo.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.dwOptCaudalMinimo, "dwOptCaudalMinimo")
        Me.dwOptCaudalMinimo.MultiSelect = False
        Me.dwOptCaudalMinimo.Name = "dwOptCaudalMinimo"
        Me.dwOptCaudalMinimo.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptCaudalMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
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
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MCTX_ConcentracionesTableAdapter
        '
        Me.MCTX_ConcentracionesTableAdapter.ClearBeforeFill = True
        '
        'NombreContaminanteToxico
        '
        Me.NombreContaminanteToxico.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NombreContaminanteToxico.DataPropertyName = "NombreContaminante"
        resources.ApplyResources(Me.NombreContaminanteToxico, "NombreContaminanteToxico")
        Me.NombreContaminanteToxico.Name = "NombreContaminanteToxico"
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "Valor"
        resources.ApplyResources(Me.ValorDataGridViewTextBoxColumn, "ValorDataGridViewTextBoxColumn")
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        '
        'CodEscenarioDataGridViewTextBoxColumn
        '
        Me.CodEscenarioDataGridViewTextBoxColumn.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenarioDataGridViewTextBoxColumn, "CodEscenarioDataGridViewTextBoxColumn")
        Me.CodEscenarioDataGridViewTextBoxColumn.Name = "CodEscenarioDataGridViewTextBoxColumn"
        '
        'CodElementoDataGridViewTextBoxColumn
        '
        Me.CodElementoDataGridViewTextBoxColumn.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.CodElementoDataGridViewTextBoxColumn, "CodElementoDataGridViewTextBoxColumn")
        Me.CodElementoDataGridViewTextBoxColumn.Name = "CodElementoDataGridViewTextBoxColumn"
        '
        'IdContDataGridViewTextBoxColumn
        '
        Me.IdContDataGridViewTextBoxColumn.DataPropertyName = "IdCont"
        resources.ApplyResources(Me.IdContDataGridViewTextBoxColumn, "IdContDataGridViewTextBoxColumn")
        Me.IdContDataGridViewTextBoxColumn.Name = "IdContDataGridViewTextBoxColumn"
        '
        'Toma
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
        Me.Name = "Toma"
        Me.ShowInTaskbar = False
        Me.TabControl1.ResumeLayout(False)
        Me.tbSimGes.ResumeLayout(False)
        Me.tbSimGes.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dwCaudalMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbCalidad.PerformLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwMCDepuracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCDepuracionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSimRisk.ResumeLayout(False)
        Me.tbSimRisk.PerformLayout()
        Me.tbOptiGes.ResumeLayout(False)
        Me.tbOptiGes.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.dwCosteTramo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.dwOptCaudalMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOptCaudalMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbSimGes As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dwCaudalMinimo As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDotacion As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCoefRetorno As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCaudalMensual As System.Windows.Forms.RadioButton
    Friend WithEvents rbCaudalAnual As System.Windows.Forms.RadioButton
    Friend WithEvents cmbIndicadores As System.Windows.Forms.ComboBox
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbRetornos As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNumPrioridad As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCoefConsumo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCotaToma As System.Windows.Forms.TextBox
    Friend WithEvents tbCalidad As System.Windows.Forms.TabPage
    Friend WithEvents dwMCDepuracion As System.Windows.Forms.DataGridView
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents MCDepuracionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoContam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbSimRisk As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtRKCoefRestr As System.Windows.Forms.TextBox
    Friend WithEvents MinMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Minimo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbOptiGes As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOptNivelFallo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents dwCosteTramo As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rbCosteUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents rbCosteUnidad As System.Windows.Forms.RadioButton
    Friend WithEvents rbNoCoste As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtOptPriQMin As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents dwOptCaudalMaximo As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dwOptCaudalMinimo As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dwToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MCTXConcentracionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCTX_ConcentracionesTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
    Friend WithEvents Contaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConcSalidaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreContaminanteToxico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
