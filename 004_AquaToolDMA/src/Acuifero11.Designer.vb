<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Acuifero11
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
		Me.components = New System.ComponentModel.Container()
		Dim VolA_3nLabel As System.Windows.Forms.Label
		Dim VolB_3nLabel As System.Windows.Forms.Label
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Acuifero11))
		Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me.btnCancelar = New System.Windows.Forms.Button()
		Me.btnAceptar = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.txtNombre = New System.Windows.Forms.TextBox()
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.tbSimges = New System.Windows.Forms.TabPage()
		Me.TabControl2 = New System.Windows.Forms.TabControl()
		Me.tbDatos = New System.Windows.Forms.TabPage()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.AcuiferosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.AQTDataSet = New AquaToolDMA.AQTDataSet()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.PAlfaTextBox = New System.Windows.Forms.TextBox()
		Me.AVInicialTextBox = New System.Windows.Forms.TextBox()
		Me.VolA_3nTextBox = New System.Windows.Forms.TextBox()
		Me.VolB_3nTextBox = New System.Windows.Forms.TextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.lblpAlfa = New System.Windows.Forms.Label()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.GtValUmbPCTextBox = New System.Windows.Forms.TextBox()
		Me.cmbParamControl = New System.Windows.Forms.ComboBox()
		Me.TAuxParContBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.Label2 = New System.Windows.Forms.Label()
		Me.tbAlfa = New System.Windows.Forms.TabPage()
		Me.dwAlfa = New System.Windows.Forms.DataGridView()
		Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.tbRecarga = New System.Windows.Forms.TabPage()
		Me.dwRecarga = New System.Windows.Forms.DataGridView()
		Me.MaxMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ColumnaValor = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.tbCalidad = New System.Windows.Forms.TabPage()
		Me.tbContaminantes = New System.Windows.Forms.TabControl()
		Me.tbContArbitrarios = New System.Windows.Forms.TabPage()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.dwCondIniciales = New System.Windows.Forms.DataGridView()
		Me.CodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.codOrigen = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.TipoContam = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.carga1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.cargaHipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.tbContToxicos = New System.Windows.Forms.TabPage()
		Me.dwToxicos = New System.Windows.Forms.DataGridView()
		Me.NombreContaminante = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.CodEscenarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.CodElementoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.IdContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.MCTXConcentracionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.AcuiferosTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.AcuiferosTableAdapter()
		Me.TAuxParContTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.TAuxParContTableAdapter()
		Me.MCTX_ConcentracionesTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter()
		VolA_3nLabel = New System.Windows.Forms.Label()
		VolB_3nLabel = New System.Windows.Forms.Label()
		Me.TabControl1.SuspendLayout()
		Me.tbSimges.SuspendLayout()
		Me.TabControl2.SuspendLayout()
		Me.tbDatos.SuspendLayout()
		CType(Me.AcuiferosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		CType(Me.TAuxParContBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbAlfa.SuspendLayout()
		CType(Me.dwAlfa, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbRecarga.SuspendLayout()
		CType(Me.dwRecarga, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbCalidad.SuspendLayout()
		Me.tbContaminantes.SuspendLayout()
		Me.tbContArbitrarios.SuspendLayout()
		CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tbContToxicos.SuspendLayout()
		CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'VolA_3nLabel
		'
		resources.ApplyResources(VolA_3nLabel, "VolA_3nLabel")
		VolA_3nLabel.Name = "VolA_3nLabel"
		'
		'VolB_3nLabel
		'
		resources.ApplyResources(VolB_3nLabel, "VolB_3nLabel")
		VolB_3nLabel.Name = "VolB_3nLabel"
		'
		'btnCancelar
		'
		resources.ApplyResources(Me.btnCancelar, "btnCancelar")
		Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCancelar.Name = "btnCancelar"
		Me.btnCancelar.UseVisualStyleBackColor = True
		'
		'btnAceptar
		'
		resources.ApplyResources(Me.btnAceptar, "btnAceptar")
		Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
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
		resources.ApplyResources(Me.TabControl1, "TabControl1")
		Me.TabControl1.Controls.Add(Me.tbSimges)
		Me.TabControl1.Controls.Add(Me.tbCalidad)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		'
		'tbSimges
		'
		Me.tbSimges.Controls.Add(Me.TabControl2)
		resources.ApplyResources(Me.tbSimges, "tbSimges")
		Me.tbSimges.Name = "tbSimges"
		Me.tbSimges.UseVisualStyleBackColor = True
		'
		'TabControl2
		'
		Me.TabControl2.Controls.Add(Me.tbDatos)
		Me.TabControl2.Controls.Add(Me.tbAlfa)
		Me.TabControl2.Controls.Add(Me.tbRecarga)
		resources.ApplyResources(Me.TabControl2, "TabControl2")
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		'
		'tbDatos
		'
		resources.ApplyResources(Me.tbDatos, "tbDatos")
		Me.tbDatos.Controls.Add(Me.TextBox1)
		Me.tbDatos.Controls.Add(Me.Label5)
		Me.tbDatos.Controls.Add(Me.PAlfaTextBox)
		Me.tbDatos.Controls.Add(Me.AVInicialTextBox)
		Me.tbDatos.Controls.Add(VolA_3nLabel)
		Me.tbDatos.Controls.Add(Me.VolA_3nTextBox)
		Me.tbDatos.Controls.Add(VolB_3nLabel)
		Me.tbDatos.Controls.Add(Me.VolB_3nTextBox)
		Me.tbDatos.Controls.Add(Me.Label6)
		Me.tbDatos.Controls.Add(Me.lblpAlfa)
		Me.tbDatos.Controls.Add(Me.GroupBox1)
		Me.tbDatos.Name = "tbDatos"
		Me.tbDatos.UseVisualStyleBackColor = True
		'
		'TextBox1
		'
		Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "AlfaRio", True))
		resources.ApplyResources(Me.TextBox1, "TextBox1")
		Me.TextBox1.Name = "TextBox1"
		'
		'AcuiferosBindingSource
		'
		Me.AcuiferosBindingSource.DataMember = "Acuiferos"
		Me.AcuiferosBindingSource.DataSource = Me.AQTDataSet
		'
		'AQTDataSet
		'
		Me.AQTDataSet.DataSetName = "AQTDataSet"
		Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'Label5
		'
		resources.ApplyResources(Me.Label5, "Label5")
		Me.Label5.Name = "Label5"
		'
		'PAlfaTextBox
		'
		Me.PAlfaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "pAlfa", True))
		resources.ApplyResources(Me.PAlfaTextBox, "PAlfaTextBox")
		Me.PAlfaTextBox.Name = "PAlfaTextBox"
		'
		'AVInicialTextBox
		'
		Me.AVInicialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "aVInicial", True))
		resources.ApplyResources(Me.AVInicialTextBox, "AVInicialTextBox")
		Me.AVInicialTextBox.Name = "AVInicialTextBox"
		'
		'VolA_3nTextBox
		'
		Me.VolA_3nTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "VolA_3n", True))
		resources.ApplyResources(Me.VolA_3nTextBox, "VolA_3nTextBox")
		Me.VolA_3nTextBox.Name = "VolA_3nTextBox"
		'
		'VolB_3nTextBox
		'
		Me.VolB_3nTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "VolB_3n", True))
		resources.ApplyResources(Me.VolB_3nTextBox, "VolB_3nTextBox")
		Me.VolB_3nTextBox.Name = "VolB_3nTextBox"
		'
		'Label6
		'
		resources.ApplyResources(Me.Label6, "Label6")
		Me.Label6.Name = "Label6"
		'
		'lblpAlfa
		'
		resources.ApplyResources(Me.lblpAlfa, "lblpAlfa")
		Me.lblpAlfa.Name = "lblpAlfa"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.GtValUmbPCTextBox)
		Me.GroupBox1.Controls.Add(Me.cmbParamControl)
		Me.GroupBox1.Controls.Add(Me.Label2)
		resources.ApplyResources(Me.GroupBox1, "GroupBox1")
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.TabStop = False
		'
		'Label4
		'
		resources.ApplyResources(Me.Label4, "Label4")
		Me.Label4.Name = "Label4"
		'
		'GtValUmbPCTextBox
		'
		Me.GtValUmbPCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcuiferosBindingSource, "gtValUmbPC", True))
		resources.ApplyResources(Me.GtValUmbPCTextBox, "GtValUmbPCTextBox")
		Me.GtValUmbPCTextBox.Name = "GtValUmbPCTextBox"
		'
		'cmbParamControl
		'
		Me.cmbParamControl.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AcuiferosBindingSource, "gtContBombeos", True))
		Me.cmbParamControl.DataSource = Me.TAuxParContBindingSource
		Me.cmbParamControl.DisplayMember = "Nombre"
		Me.cmbParamControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbParamControl.FormattingEnabled = True
		resources.ApplyResources(Me.cmbParamControl, "cmbParamControl")
		Me.cmbParamControl.Name = "cmbParamControl"
		Me.cmbParamControl.ValueMember = "CodParCont"
		'
		'TAuxParContBindingSource
		'
		Me.TAuxParContBindingSource.DataMember = "TAuxParCont"
		Me.TAuxParContBindingSource.DataSource = Me.AQTDataSet
		'
		'Label2
		'
		resources.ApplyResources(Me.Label2, "Label2")
		Me.Label2.Name = "Label2"
		'
		'tbAlfa
		'
		Me.tbAlfa.Controls.Add(Me.dwAlfa)
		resources.ApplyResources(Me.tbAlfa, "tbAlfa")
		Me.tbAlfa.Name = "tbAlfa"
		Me.tbAlfa.UseVisualStyleBackColor = True
		'
		'dwAlfa
		'
		Me.dwAlfa.AllowUserToAddRows = False
		Me.dwAlfa.AllowUserToDeleteRows = False
		Me.dwAlfa.AllowUserToResizeRows = False
		DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dwAlfa.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
		Me.dwAlfa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dwAlfa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
		DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.dwAlfa.DefaultCellStyle = DataGridViewCellStyle2
		resources.ApplyResources(Me.dwAlfa, "dwAlfa")
		Me.dwAlfa.Name = "dwAlfa"
		DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dwAlfa.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
		Me.dwAlfa.RowHeadersVisible = False
		Me.dwAlfa.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		'
		'DataGridViewTextBoxColumn1
		'
		Me.DataGridViewTextBoxColumn1.DataPropertyName = "NombreMes"
		resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
		Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
		Me.DataGridViewTextBoxColumn1.ReadOnly = True
		Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'DataGridViewTextBoxColumn2
		'
		Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valor"
		resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
		Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
		Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'tbRecarga
		'
		Me.tbRecarga.Controls.Add(Me.dwRecarga)
		resources.ApplyResources(Me.tbRecarga, "tbRecarga")
		Me.tbRecarga.Name = "tbRecarga"
		Me.tbRecarga.UseVisualStyleBackColor = True
		'
		'dwRecarga
		'
		Me.dwRecarga.AllowUserToAddRows = False
		Me.dwRecarga.AllowUserToDeleteRows = False
		Me.dwRecarga.AllowUserToResizeRows = False
		DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dwRecarga.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
		Me.dwRecarga.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dwRecarga.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaxMes, Me.ColumnaValor})
		DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.dwRecarga.DefaultCellStyle = DataGridViewCellStyle5
		resources.ApplyResources(Me.dwRecarga, "dwRecarga")
		Me.dwRecarga.Name = "dwRecarga"
		DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.dwRecarga.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
		Me.dwRecarga.RowHeadersVisible = False
		Me.dwRecarga.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		'
		'MaxMes
		'
		Me.MaxMes.DataPropertyName = "NombreMes"
		resources.ApplyResources(Me.MaxMes, "MaxMes")
		Me.MaxMes.Name = "MaxMes"
		Me.MaxMes.ReadOnly = True
		Me.MaxMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'ColumnaValor
		'
		Me.ColumnaValor.DataPropertyName = "Valor"
		resources.ApplyResources(Me.ColumnaValor, "ColumnaValor")
		Me.ColumnaValor.Name = "ColumnaValor"
		Me.ColumnaValor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'tbCalidad
		'
		Me.tbCalidad.Controls.Add(Me.tbContaminantes)
		resources.ApplyResources(Me.tbCalidad, "tbCalidad")
		Me.tbCalidad.Name = "tbCalidad"
		Me.tbCalidad.UseVisualStyleBackColor = True
		'
		'tbContaminantes
		'
		Me.tbContaminantes.Controls.Add(Me.tbContArbitrarios)
		Me.tbContaminantes.Controls.Add(Me.tbContToxicos)
		resources.ApplyResources(Me.tbContaminantes, "tbContaminantes")
		Me.tbContaminantes.Name = "tbContaminantes"
		Me.tbContaminantes.SelectedIndex = 0
		'
		'tbContArbitrarios
		'
		Me.tbContArbitrarios.Controls.Add(Me.Label3)
		Me.tbContArbitrarios.Controls.Add(Me.dwCondIniciales)
		resources.ApplyResources(Me.tbContArbitrarios, "tbContArbitrarios")
		Me.tbContArbitrarios.Name = "tbContArbitrarios"
		Me.tbContArbitrarios.UseVisualStyleBackColor = True
		'
		'Label3
		'
		resources.ApplyResources(Me.Label3, "Label3")
		Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Label3.Name = "Label3"
		'
		'dwCondIniciales
		'
		resources.ApplyResources(Me.dwCondIniciales, "dwCondIniciales")
		Me.dwCondIniciales.AllowUserToAddRows = False
		Me.dwCondIniciales.AllowUserToDeleteRows = False
		Me.dwCondIniciales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.dwCondIniciales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dwCondIniciales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEscenario, Me.codOrigen, Me.TipoContam, Me.carga1, Me.cargaHipo})
		Me.dwCondIniciales.MultiSelect = False
		Me.dwCondIniciales.Name = "dwCondIniciales"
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
		DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
		DataGridViewCellStyle7.Format = "G5"
		DataGridViewCellStyle7.NullValue = Nothing
		Me.carga1.DefaultCellStyle = DataGridViewCellStyle7
		resources.ApplyResources(Me.carga1, "carga1")
		Me.carga1.Name = "carga1"
		Me.carga1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
		Me.carga1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'cargaHipo
		'
		Me.cargaHipo.DataPropertyName = "cargaHipo"
		resources.ApplyResources(Me.cargaHipo, "cargaHipo")
		Me.cargaHipo.Name = "cargaHipo"
		Me.cargaHipo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
		Me.cargaHipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'tbContToxicos
		'
		Me.tbContToxicos.Controls.Add(Me.dwToxicos)
		resources.ApplyResources(Me.tbContToxicos, "tbContToxicos")
		Me.tbContToxicos.Name = "tbContToxicos"
		Me.tbContToxicos.UseVisualStyleBackColor = True
		'
		'dwToxicos
		'
		Me.dwToxicos.AllowUserToAddRows = False
		Me.dwToxicos.AllowUserToDeleteRows = False
		Me.dwToxicos.AutoGenerateColumns = False
		Me.dwToxicos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.dwToxicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dwToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombreContaminante, Me.ValorDataGridViewTextBoxColumn, Me.CodEscenarioDataGridViewTextBoxColumn, Me.CodElementoDataGridViewTextBoxColumn, Me.IdContDataGridViewTextBoxColumn})
		Me.dwToxicos.DataSource = Me.MCTXConcentracionesBindingSource
		resources.ApplyResources(Me.dwToxicos, "dwToxicos")
		Me.dwToxicos.Name = "dwToxicos"
		'
		'NombreContaminante
		'
		Me.NombreContaminante.DataPropertyName = "NombreContaminante"
		resources.ApplyResources(Me.NombreContaminante, "NombreContaminante")
		Me.NombreContaminante.Name = "NombreContaminante"
		'
		'ValorDataGridViewTextBoxColumn
		'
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
		'MCTXConcentracionesBindingSource
		'
		Me.MCTXConcentracionesBindingSource.DataMember = "MCTX_Concentraciones"
		Me.MCTXConcentracionesBindingSource.DataSource = Me.AQTDataSet
		'
		'AcuiferosTableAdapter
		'
		Me.AcuiferosTableAdapter.ClearBeforeFill = True
		'
		'TAuxParContTableAdapter
		'
		Me.TAuxParContTableAdapter.ClearBeforeFill = True
		'
		'MCTX_ConcentracionesTableAdapter
		'
		Me.MCTX_ConcentracionesTableAdapter.ClearBeforeFill = True
		'
		'Acuifero11
		'
		Me.AcceptButton = Me.btnAceptar
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.btnCancelar)
		Me.Controls.Add(Me.btnAceptar)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtNombre)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Acuifero11"
		Me.ShowInTaskbar = False
		Me.TabControl1.ResumeLayout(False)
		Me.tbSimges.ResumeLayout(False)
		Me.TabControl2.ResumeLayout(False)
		Me.tbDatos.ResumeLayout(False)
		Me.tbDatos.PerformLayout()
		CType(Me.AcuiferosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.TAuxParContBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tbAlfa.ResumeLayout(False)
		CType(Me.dwAlfa, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tbRecarga.ResumeLayout(False)
		CType(Me.dwRecarga, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tbCalidad.ResumeLayout(False)
		Me.tbContaminantes.ResumeLayout(False)
		Me.tbContArbitrarios.ResumeLayout(False)
		CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tbContToxicos.ResumeLayout(False)
		CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbSimges As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblpAlfa As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbParamControl As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbCalidad As System.Windows.Forms.TabPage
    Friend WithEvents dwCondIniciales As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dwRecarga As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents tbAlfa As System.Windows.Forms.TabPage
    Friend WithEvents tbRecarga As System.Windows.Forms.TabPage
    Friend WithEvents tbDatos As System.Windows.Forms.TabPage
    Friend WithEvents dwAlfa As System.Windows.Forms.DataGridView
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents AcuiferosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcuiferosTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.AcuiferosTableAdapter
    Friend WithEvents PAlfaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GtValUmbPCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AVInicialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolA_3nTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VolB_3nTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAuxParContBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxParContTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.TAuxParContTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnaValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codOrigen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoContam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents carga1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cargaHipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbContaminantes As System.Windows.Forms.TabControl
    Friend WithEvents tbContArbitrarios As System.Windows.Forms.TabPage
    Friend WithEvents tbContToxicos As System.Windows.Forms.TabPage
    Friend WithEvents dwToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents MCTXConcentracionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCTX_ConcentracionesTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
    Friend WithEvents NombreContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
