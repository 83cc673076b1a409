<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Acuifero7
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
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbParamControl = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtgtValUmbPC = New System.Windows.Forms.TextBox
        Me.btnLeerAquival = New System.Windows.Forms.Button
        Me.tbAutovalores = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.dwAutovalores = New System.Windows.Forms.DataGridView
        Me.colAutIndice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAutValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AutovaloresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.dwEstadoInicial = New System.Windows.Forms.DataGridView
        Me.colEstIndice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEstValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EstadoInicialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbMatrices = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.dwMatrizPaso = New System.Windows.Forms.DataGridView
        Me.colMatAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMatIndice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMatValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MatrizPasoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.dwMatrizPasoParam = New System.Windows.Forms.DataGridView
        Me.colParCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colParIndice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colParValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MatrizPasoParamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbAcciones = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.dwAcciones = New System.Windows.Forms.DataGridView
        Me.colAccCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccTipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.dwParamControl = New System.Windows.Forms.DataGridView
        Me.colPCCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPCNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParamControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbCalidad = New System.Windows.Forms.TabPage
        Me.tbContaminantes = New System.Windows.Forms.TabControl
        Me.tbContArbitrarios = New System.Windows.Forms.TabPage
        Me.dwCondIniciales = New System.Windows.Forms.DataGridView
        Me.TipoContam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.carga1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CondInicialesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbContToxicos = New System.Windows.Forms.TabPage
        Me.dwToxicos = New System.Windows.Forms.DataGridView
        Me.NombreContaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCTXConcentracionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbAutovalores.SuspendLayout()
        CType(Me.dwAutovalores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutovaloresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwEstadoInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoInicialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbMatrices.SuspendLayout()
        CType(Me.dwMatrizPaso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatrizPasoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwMatrizPasoParam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatrizPasoParamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAcciones.SuspendLayout()
        CType(Me.dwAcciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwParamControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamControlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCalidad.SuspendLayout()
        Me.tbContaminantes.SuspendLayout()
        Me.tbContArbitrarios.SuspendLayout()
        CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CondInicialesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbContToxicos.SuspendLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(513, 403)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 25)
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(432, 403)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 25)
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(80, 12)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(350, 20)
        Me.txtNombre.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tbAutovalores)
        Me.TabControl1.Controls.Add(Me.tbMatrices)
        Me.TabControl1.Controls.Add(Me.tbAcciones)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Location = New System.Drawing.Point(12, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 350)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnLeerAquival)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(568, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Acuífero"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbParamControl)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtgtValUmbPC)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 84)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetro de control de los bombeos"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Parámetro:"
        '
        'cmbParamControl
        '
        Me.cmbParamControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParamControl.FormattingEnabled = True
        Me.cmbParamControl.Location = New System.Drawing.Point(124, 22)
        Me.cmbParamControl.Name = "cmbParamControl"
        Me.cmbParamControl.Size = New System.Drawing.Size(280, 21)
        Me.cmbParamControl.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Valor umbral:"
        '
        'txtgtValUmbPC
        '
        Me.txtgtValUmbPC.Location = New System.Drawing.Point(124, 51)
        Me.txtgtValUmbPC.Name = "txtgtValUmbPC"
        Me.txtgtValUmbPC.Size = New System.Drawing.Size(100, 20)
        Me.txtgtValUmbPC.TabIndex = 3
        Me.txtgtValUmbPC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLeerAquival
        '
        Me.btnLeerAquival.Location = New System.Drawing.Point(6, 110)
        Me.btnLeerAquival.Name = "btnLeerAquival"
        Me.btnLeerAquival.Size = New System.Drawing.Size(220, 25)
        Me.btnLeerAquival.TabIndex = 1
        Me.btnLeerAquival.Text = "Leer archivo de autovalores..."
        Me.btnLeerAquival.UseVisualStyleBackColor = True
        '
        'tbAutovalores
        '
        Me.tbAutovalores.Controls.Add(Me.Label5)
        Me.tbAutovalores.Controls.Add(Me.dwAutovalores)
        Me.tbAutovalores.Controls.Add(Me.Label6)
        Me.tbAutovalores.Controls.Add(Me.dwEstadoInicial)
        Me.tbAutovalores.Location = New System.Drawing.Point(4, 22)
        Me.tbAutovalores.Name = "tbAutovalores"
        Me.tbAutovalores.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAutovalores.Size = New System.Drawing.Size(568, 324)
        Me.tbAutovalores.TabIndex = 1
        Me.tbAutovalores.Text = "Autovalores"
        Me.tbAutovalores.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Autovalores"
        '
        'dwAutovalores
        '
        Me.dwAutovalores.AutoGenerateColumns = False
        Me.dwAutovalores.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwAutovalores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwAutovalores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAutIndice, Me.colAutValor})
        Me.dwAutovalores.DataSource = Me.AutovaloresBindingSource
        Me.dwAutovalores.Location = New System.Drawing.Point(6, 24)
        Me.dwAutovalores.Name = "dwAutovalores"
        Me.dwAutovalores.Size = New System.Drawing.Size(275, 294)
        Me.dwAutovalores.TabIndex = 1
        '
        'colAutIndice
        '
        Me.colAutIndice.DataPropertyName = "IndiceAutovalor"
        Me.colAutIndice.HeaderText = "Índice"
        Me.colAutIndice.Name = "colAutIndice"
        '
        'colAutValor
        '
        Me.colAutValor.DataPropertyName = "Valor"
        Me.colAutValor.HeaderText = "Autovalor"
        Me.colAutValor.Name = "colAutValor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(287, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Estado inicial"
        '
        'dwEstadoInicial
        '
        Me.dwEstadoInicial.AutoGenerateColumns = False
        Me.dwEstadoInicial.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwEstadoInicial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwEstadoInicial.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEstIndice, Me.colEstValor})
        Me.dwEstadoInicial.DataSource = Me.EstadoInicialBindingSource
        Me.dwEstadoInicial.Location = New System.Drawing.Point(287, 24)
        Me.dwEstadoInicial.Name = "dwEstadoInicial"
        Me.dwEstadoInicial.Size = New System.Drawing.Size(275, 294)
        Me.dwEstadoInicial.TabIndex = 3
        '
        'colEstIndice
        '
        Me.colEstIndice.DataPropertyName = "IndiceAutovalor"
        Me.colEstIndice.HeaderText = "Índice"
        Me.colEstIndice.Name = "colEstIndice"
        '
        'colEstValor
        '
        Me.colEstValor.DataPropertyName = "Valor"
        Me.colEstValor.HeaderText = "Estado inicial"
        Me.colEstValor.Name = "colEstValor"
        '
        'tbMatrices
        '
        Me.tbMatrices.Controls.Add(Me.Label7)
        Me.tbMatrices.Controls.Add(Me.dwMatrizPaso)
        Me.tbMatrices.Controls.Add(Me.Label8)
        Me.tbMatrices.Controls.Add(Me.dwMatrizPasoParam)
        Me.tbMatrices.Location = New System.Drawing.Point(4, 22)
        Me.tbMatrices.Name = "tbMatrices"
        Me.tbMatrices.Padding = New System.Windows.Forms.Padding(3)
        Me.tbMatrices.Size = New System.Drawing.Size(568, 324)
        Me.tbMatrices.TabIndex = 2
        Me.tbMatrices.Text = "Matrices de paso"
        Me.tbMatrices.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Acciones elementales"
        '
        'dwMatrizPaso
        '
        Me.dwMatrizPaso.AutoGenerateColumns = False
        Me.dwMatrizPaso.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwMatrizPaso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwMatrizPaso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMatAccion, Me.colMatIndice, Me.colMatValor})
        Me.dwMatrizPaso.DataSource = Me.MatrizPasoBindingSource
        Me.dwMatrizPaso.Location = New System.Drawing.Point(6, 24)
        Me.dwMatrizPaso.Name = "dwMatrizPaso"
        Me.dwMatrizPaso.Size = New System.Drawing.Size(275, 294)
        Me.dwMatrizPaso.TabIndex = 1
        '
        'colMatAccion
        '
        Me.colMatAccion.DataPropertyName = "CODAcElem"
        Me.colMatAccion.HeaderText = "Acción"
        Me.colMatAccion.Name = "colMatAccion"
        '
        'colMatIndice
        '
        Me.colMatIndice.DataPropertyName = "IndiceAutoValor"
        Me.colMatIndice.HeaderText = "Índice"
        Me.colMatIndice.Name = "colMatIndice"
        '
        'colMatValor
        '
        Me.colMatValor.DataPropertyName = "Valor"
        Me.colMatValor.HeaderText = "Valor"
        Me.colMatValor.Name = "colMatValor"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(287, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Parámetros de control"
        '
        'dwMatrizPasoParam
        '
        Me.dwMatrizPasoParam.AutoGenerateColumns = False
        Me.dwMatrizPasoParam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwMatrizPasoParam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwMatrizPasoParam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colParCodigo, Me.colParIndice, Me.colParValor})
        Me.dwMatrizPasoParam.DataSource = Me.MatrizPasoParamBindingSource
        Me.dwMatrizPasoParam.Location = New System.Drawing.Point(287, 24)
        Me.dwMatrizPasoParam.Name = "dwMatrizPasoParam"
        Me.dwMatrizPasoParam.Size = New System.Drawing.Size(275, 294)
        Me.dwMatrizPasoParam.TabIndex = 3
        '
        'colParCodigo
        '
        Me.colParCodigo.DataPropertyName = "CODAcElem"
        Me.colParCodigo.HeaderText = "Parámetro"
        Me.colParCodigo.Name = "colParCodigo"
        '
        'colParIndice
        '
        Me.colParIndice.DataPropertyName = "IndiceAutoValor"
        Me.colParIndice.HeaderText = "Índice"
        Me.colParIndice.Name = "colParIndice"
        '
        'colParValor
        '
        Me.colParValor.DataPropertyName = "Valor"
        Me.colParValor.HeaderText = "Valor"
        Me.colParValor.Name = "colParValor"
        '
        'tbAcciones
        '
        Me.tbAcciones.Controls.Add(Me.Label10)
        Me.tbAcciones.Controls.Add(Me.dwAcciones)
        Me.tbAcciones.Controls.Add(Me.Label11)
        Me.tbAcciones.Controls.Add(Me.dwParamControl)
        Me.tbAcciones.Location = New System.Drawing.Point(4, 22)
        Me.tbAcciones.Name = "tbAcciones"
        Me.tbAcciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAcciones.Size = New System.Drawing.Size(568, 324)
        Me.tbAcciones.TabIndex = 3
        Me.tbAcciones.Text = "Acciones y parámetros"
        Me.tbAcciones.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Acciones elementales"
        '
        'dwAcciones
        '
        Me.dwAcciones.AutoGenerateColumns = False
        Me.dwAcciones.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwAcciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwAcciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAccCodigo, Me.colAccNombre, Me.colAccTipo})
        Me.dwAcciones.DataSource = Me.AccionesBindingSource
        Me.dwAcciones.Location = New System.Drawing.Point(6, 24)
        Me.dwAcciones.Name = "dwAcciones"
        Me.dwAcciones.Size = New System.Drawing.Size(275, 294)
        Me.dwAcciones.TabIndex = 1
        '
        'colAccCodigo
        '
        Me.colAccCodigo.DataPropertyName = "CODAcElem"
        Me.colAccCodigo.FillWeight = 50.0!
        Me.colAccCodigo.HeaderText = "Código"
        Me.colAccCodigo.Name = "colAccCodigo"
        '
        'colAccNombre
        '
        Me.colAccNombre.DataPropertyName = "NOMBRE"
        Me.colAccNombre.FillWeight = 150.0!
        Me.colAccNombre.HeaderText = "Nombre"
        Me.colAccNombre.Name = "colAccNombre"
        '
        'colAccTipo
        '
        Me.colAccTipo.DataPropertyName = "TipoAE"
        Me.colAccTipo.FillWeight = 50.0!
        Me.colAccTipo.HeaderText = "Tipo"
        Me.colAccTipo.Name = "colAccTipo"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(287, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Parámetros de control"
        '
        'dwParamControl
        '
        Me.dwParamControl.AutoGenerateColumns = False
        Me.dwParamControl.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwParamControl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwParamControl.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPCCodigo, Me.colPCNombre})
        Me.dwParamControl.DataSource = Me.ParamControlBindingSource
        Me.dwParamControl.Location = New System.Drawing.Point(287, 24)
        Me.dwParamControl.Name = "dwParamControl"
        Me.dwParamControl.Size = New System.Drawing.Size(275, 294)
        Me.dwParamControl.TabIndex = 3
        '
        'colPCCodigo
        '
        Me.colPCCodigo.DataPropertyName = "CodParCont"
        Me.colPCCodigo.FillWeight = 50.0!
        Me.colPCCodigo.HeaderText = "Código"
        Me.colPCCodigo.Name = "colPCCodigo"
        '
        'colPCNombre
        '
        Me.colPCNombre.DataPropertyName = "Nombre"
        Me.colPCNombre.FillWeight = 150.0!
        Me.colPCNombre.HeaderText = "Nombre"
        Me.colPCNombre.Name = "colPCNombre"
        '
        'tbCalidad
        '
        Me.tbCalidad.Controls.Add(Me.tbContaminantes)
        Me.tbCalidad.Location = New System.Drawing.Point(4, 22)
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCalidad.Size = New System.Drawing.Size(568, 324)
        Me.tbCalidad.TabIndex = 4
        Me.tbCalidad.Text = "Calidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'tbContaminantes
        '
        Me.tbContaminantes.Controls.Add(Me.tbContArbitrarios)
        Me.tbContaminantes.Controls.Add(Me.tbContToxicos)
        Me.tbContaminantes.Location = New System.Drawing.Point(6, 6)
        Me.tbContaminantes.Name = "tbContaminantes"
        Me.tbContaminantes.SelectedIndex = 0
        Me.tbContaminantes.Size = New System.Drawing.Size(556, 312)
        Me.tbContaminantes.TabIndex = 0
        '
        'tbContArbitrarios
        '
        Me.tbContArbitrarios.Controls.Add(Me.dwCondIniciales)
        Me.tbContArbitrarios.Location = New System.Drawing.Point(4, 22)
        Me.tbContArbitrarios.Name = "tbContArbitrarios"
        Me.tbContArbitrarios.Padding = New System.Windows.Forms.Padding(3)
        Me.tbContArbitrarios.Size = New System.Drawing.Size(548, 286)
        Me.tbContArbitrarios.TabIndex = 0
        Me.tbContArbitrarios.Text = "Condiciones iniciales"
        Me.tbContArbitrarios.UseVisualStyleBackColor = True
        '
        'dwCondIniciales
        '
        Me.dwCondIniciales.AllowUserToAddRows = False
        Me.dwCondIniciales.AllowUserToDeleteRows = False
        Me.dwCondIniciales.AutoGenerateColumns = False
        Me.dwCondIniciales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwCondIniciales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCondIniciales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoContam, Me.carga1})
        Me.dwCondIniciales.DataSource = Me.CondInicialesBindingSource
        Me.dwCondIniciales.Location = New System.Drawing.Point(6, 6)
        Me.dwCondIniciales.Name = "dwCondIniciales"
        Me.dwCondIniciales.Size = New System.Drawing.Size(536, 274)
        Me.dwCondIniciales.TabIndex = 0
        '
        'TipoContam
        '
        Me.TipoContam.DataPropertyName = "Contaminante"
        Me.TipoContam.HeaderText = "Contaminante"
        Me.TipoContam.Name = "TipoContam"
        Me.TipoContam.ReadOnly = True
        '
        'carga1
        '
        Me.carga1.DataPropertyName = "carga1"
        Me.carga1.HeaderText = "Concentración inicial"
        Me.carga1.Name = "carga1"
        '
        'tbContToxicos
        '
        Me.tbContToxicos.Controls.Add(Me.dwToxicos)
        Me.tbContToxicos.Location = New System.Drawing.Point(4, 22)
        Me.tbContToxicos.Name = "tbContToxicos"
        Me.tbContToxicos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbContToxicos.Size = New System.Drawing.Size(548, 286)
        Me.tbContToxicos.TabIndex = 1
        Me.tbContToxicos.Text = "Tóxicos"
        Me.tbContToxicos.UseVisualStyleBackColor = True
        '
        'dwToxicos
        '
        Me.dwToxicos.AllowUserToAddRows = False
        Me.dwToxicos.AllowUserToDeleteRows = False
        Me.dwToxicos.AutoGenerateColumns = False
        Me.dwToxicos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwToxicos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombreContaminante, Me.ValorDataGridViewTextBoxColumn})
        Me.dwToxicos.DataSource = Me.MCTXConcentracionesBindingSource
        Me.dwToxicos.Location = New System.Drawing.Point(6, 6)
        Me.dwToxicos.Name = "dwToxicos"
        Me.dwToxicos.Size = New System.Drawing.Size(536, 274)
        Me.dwToxicos.TabIndex = 0
        '
        'NombreContaminante
        '
        Me.NombreContaminante.DataPropertyName = "NombreContaminante"
        Me.NombreContaminante.HeaderText = "Contaminante"
        Me.NombreContaminante.Name = "NombreContaminante"
        Me.NombreContaminante.ReadOnly = True
        '
        'ValorDataGridViewTextBoxColumn
        '
        Me.ValorDataGridViewTextBoxColumn.DataPropertyName = "Valor"
        Me.ValorDataGridViewTextBoxColumn.HeaderText = "Concentración inicial"
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        '
        'Acuifero7
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(600, 440)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Acuifero7"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acuífero pluricelular"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbAutovalores.ResumeLayout(False)
        Me.tbAutovalores.PerformLayout()
        CType(Me.dwAutovalores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutovaloresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwEstadoInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoInicialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbMatrices.ResumeLayout(False)
        Me.tbMatrices.PerformLayout()
        CType(Me.dwMatrizPaso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatrizPasoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwMatrizPasoParam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatrizPasoParamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAcciones.ResumeLayout(False)
        Me.tbAcciones.PerformLayout()
        CType(Me.dwAcciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwParamControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamControlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbCalidad.PerformLayout()
        Me.tbContaminantes.ResumeLayout(False)
        Me.tbContArbitrarios.ResumeLayout(False)
        Me.tbContArbitrarios.PerformLayout()
        CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CondInicialesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContToxicos.ResumeLayout(False)
        Me.tbContToxicos.PerformLayout()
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
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbParamControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtgtValUmbPC As System.Windows.Forms.TextBox
    Friend WithEvents btnLeerAquival As System.Windows.Forms.Button
    Friend WithEvents tbAutovalores As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dwAutovalores As System.Windows.Forms.DataGridView
    Friend WithEvents colAutIndice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAutValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutovaloresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dwEstadoInicial As System.Windows.Forms.DataGridView
    Friend WithEvents colEstIndice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEstValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoInicialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbMatrices As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dwMatrizPaso As System.Windows.Forms.DataGridView
    Friend WithEvents colMatAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMatIndice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMatValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatrizPasoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dwMatrizPasoParam As System.Windows.Forms.DataGridView
    Friend WithEvents colParCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colParIndice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colParValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatrizPasoParamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbAcciones As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dwAcciones As System.Windows.Forms.DataGridView
    Friend WithEvents colAccCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dwParamControl As System.Windows.Forms.DataGridView
    Friend WithEvents colPCCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPCNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParamControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbCalidad As System.Windows.Forms.TabPage
    Friend WithEvents tbContaminantes As System.Windows.Forms.TabControl
    Friend WithEvents tbContArbitrarios As System.Windows.Forms.TabPage
    Friend WithEvents dwCondIniciales As System.Windows.Forms.DataGridView
    Friend WithEvents TipoContam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents carga1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CondInicialesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbContToxicos As System.Windows.Forms.TabPage
    Friend WithEvents dwToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents NombreContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCTXConcentracionesBindingSource As System.Windows.Forms.BindingSource
End Class
