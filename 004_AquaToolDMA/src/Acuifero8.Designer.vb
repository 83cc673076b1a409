<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Acuifero8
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTx_rect = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTy_rect = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtcS_rect = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLx_rect = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtLy_rect = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtAlfaRio = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbParamControl = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtgtValUmbPC = New System.Windows.Forms.TextBox
        Me.tbEstado = New System.Windows.Forms.TabPage
        Me.dwEstadoInicial = New System.Windows.Forms.DataGridView
        Me.colEstIndice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEstValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EstadoInicialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbAcciones = New System.Windows.Forms.TabPage
        Me.dwAcciones = New System.Windows.Forms.DataGridView
        Me.colAccCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccTipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccXG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccYG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccLx = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAccLy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbPozos = New System.Windows.Forms.TabPage
        Me.dwPozos = New System.Windows.Forms.DataGridView
        Me.colPozAccion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPozX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPozY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPozValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AEPozosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.tbEstado.SuspendLayout()
        CType(Me.dwEstadoInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoInicialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAcciones.SuspendLayout()
        CType(Me.dwAcciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPozos.SuspendLayout()
        CType(Me.dwPozos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AEPozosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(47, 13)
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
        Me.TabControl1.Controls.Add(Me.tbEstado)
        Me.TabControl1.Controls.Add(Me.tbAcciones)
        Me.TabControl1.Controls.Add(Me.tbPozos)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Location = New System.Drawing.Point(12, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 350)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtTx_rect)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtTy_rect)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtcS_rect)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtLx_rect)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtLy_rect)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtAlfaRio)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(568, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Acuífero"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Transmisividad en X:"
        '
        'txtTx_rect
        '
        Me.txtTx_rect.Location = New System.Drawing.Point(200, 12)
        Me.txtTx_rect.Name = "txtTx_rect"
        Me.txtTx_rect.Size = New System.Drawing.Size(100, 20)
        Me.txtTx_rect.TabIndex = 1
        Me.txtTx_rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Transmisividad en Y:"
        '
        'txtTy_rect
        '
        Me.txtTy_rect.Location = New System.Drawing.Point(200, 38)
        Me.txtTy_rect.Name = "txtTy_rect"
        Me.txtTy_rect.Size = New System.Drawing.Size(100, 20)
        Me.txtTy_rect.TabIndex = 3
        Me.txtTy_rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(165, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Coeficiente de almacenamiento:"
        '
        'txtcS_rect
        '
        Me.txtcS_rect.Location = New System.Drawing.Point(200, 64)
        Me.txtcS_rect.Name = "txtcS_rect"
        Me.txtcS_rect.Size = New System.Drawing.Size(100, 20)
        Me.txtcS_rect.TabIndex = 5
        Me.txtcS_rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Longitud en X:"
        '
        'txtLx_rect
        '
        Me.txtLx_rect.Location = New System.Drawing.Point(200, 90)
        Me.txtLx_rect.Name = "txtLx_rect"
        Me.txtLx_rect.Size = New System.Drawing.Size(100, 20)
        Me.txtLx_rect.TabIndex = 7
        Me.txtLx_rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Longitud en Y:"
        '
        'txtLy_rect
        '
        Me.txtLy_rect.Location = New System.Drawing.Point(200, 116)
        Me.txtLy_rect.Name = "txtLy_rect"
        Me.txtLy_rect.Size = New System.Drawing.Size(100, 20)
        Me.txtLy_rect.TabIndex = 9
        Me.txtLy_rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Coeficiente alfa del río:"
        '
        'txtAlfaRio
        '
        Me.txtAlfaRio.Location = New System.Drawing.Point(200, 142)
        Me.txtAlfaRio.Name = "txtAlfaRio"
        Me.txtAlfaRio.Size = New System.Drawing.Size(100, 20)
        Me.txtAlfaRio.TabIndex = 11
        Me.txtAlfaRio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbParamControl)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtgtValUmbPC)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 84)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetro de control de los bombeos"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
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
        Me.Label4.Size = New System.Drawing.Size(70, 13)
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
        'tbEstado
        '
        Me.tbEstado.Controls.Add(Me.dwEstadoInicial)
        Me.tbEstado.Location = New System.Drawing.Point(4, 22)
        Me.tbEstado.Name = "tbEstado"
        Me.tbEstado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbEstado.Size = New System.Drawing.Size(568, 324)
        Me.tbEstado.TabIndex = 1
        Me.tbEstado.Text = "Estado inicial"
        Me.tbEstado.UseVisualStyleBackColor = True
        '
        'dwEstadoInicial
        '
        Me.dwEstadoInicial.AllowUserToAddRows = False
        Me.dwEstadoInicial.AllowUserToDeleteRows = False
        Me.dwEstadoInicial.AutoGenerateColumns = False
        Me.dwEstadoInicial.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwEstadoInicial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwEstadoInicial.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEstIndice, Me.colEstValor})
        Me.dwEstadoInicial.DataSource = Me.EstadoInicialBindingSource
        Me.dwEstadoInicial.Location = New System.Drawing.Point(6, 6)
        Me.dwEstadoInicial.Name = "dwEstadoInicial"
        Me.dwEstadoInicial.Size = New System.Drawing.Size(300, 312)
        Me.dwEstadoInicial.TabIndex = 0
        '
        'colEstIndice
        '
        Me.colEstIndice.DataPropertyName = "IndiceAutovalor"
        Me.colEstIndice.HeaderText = "Bloque"
        Me.colEstIndice.Name = "colEstIndice"
        Me.colEstIndice.ReadOnly = True
        '
        'colEstValor
        '
        Me.colEstValor.DataPropertyName = "Valor"
        Me.colEstValor.HeaderText = "Valor inicial"
        Me.colEstValor.Name = "colEstValor"
        '
        'tbAcciones
        '
        Me.tbAcciones.Controls.Add(Me.dwAcciones)
        Me.tbAcciones.Location = New System.Drawing.Point(4, 22)
        Me.tbAcciones.Name = "tbAcciones"
        Me.tbAcciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAcciones.Size = New System.Drawing.Size(568, 324)
        Me.tbAcciones.TabIndex = 2
        Me.tbAcciones.Text = "Acciones elementales"
        Me.tbAcciones.UseVisualStyleBackColor = True
        '
        'dwAcciones
        '
        Me.dwAcciones.AutoGenerateColumns = False
        Me.dwAcciones.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwAcciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwAcciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colAccCodigo, Me.colAccNombre, Me.colAccTipo, Me.colAccXG, Me.colAccYG, Me.colAccLx, Me.colAccLy})
        Me.dwAcciones.DataSource = Me.AccionesBindingSource
        Me.dwAcciones.Location = New System.Drawing.Point(6, 6)
        Me.dwAcciones.Name = "dwAcciones"
        Me.dwAcciones.Size = New System.Drawing.Size(556, 312)
        Me.dwAcciones.TabIndex = 0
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
        Me.colAccNombre.FillWeight = 200.0!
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
        'colAccXG
        '
        Me.colAccXG.DataPropertyName = "XG"
        Me.colAccXG.FillWeight = 50.0!
        Me.colAccXG.HeaderText = "XG"
        Me.colAccXG.Name = "colAccXG"
        '
        'colAccYG
        '
        Me.colAccYG.DataPropertyName = "YG"
        Me.colAccYG.FillWeight = 50.0!
        Me.colAccYG.HeaderText = "YG"
        Me.colAccYG.Name = "colAccYG"
        '
        'colAccLx
        '
        Me.colAccLx.DataPropertyName = "Lx"
        Me.colAccLx.FillWeight = 50.0!
        Me.colAccLx.HeaderText = "Lx"
        Me.colAccLx.Name = "colAccLx"
        '
        'colAccLy
        '
        Me.colAccLy.DataPropertyName = "Ly"
        Me.colAccLy.FillWeight = 50.0!
        Me.colAccLy.HeaderText = "Ly"
        Me.colAccLy.Name = "colAccLy"
        '
        'tbPozos
        '
        Me.tbPozos.Controls.Add(Me.dwPozos)
        Me.tbPozos.Location = New System.Drawing.Point(4, 22)
        Me.tbPozos.Name = "tbPozos"
        Me.tbPozos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPozos.Size = New System.Drawing.Size(568, 324)
        Me.tbPozos.TabIndex = 3
        Me.tbPozos.Text = "Pozos"
        Me.tbPozos.UseVisualStyleBackColor = True
        '
        'dwPozos
        '
        Me.dwPozos.AutoGenerateColumns = False
        Me.dwPozos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dwPozos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwPozos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPozAccion, Me.colPozX, Me.colPozY, Me.colPozValor})
        Me.dwPozos.DataSource = Me.AEPozosBindingSource
        Me.dwPozos.Location = New System.Drawing.Point(6, 6)
        Me.dwPozos.Name = "dwPozos"
        Me.dwPozos.Size = New System.Drawing.Size(420, 312)
        Me.dwPozos.TabIndex = 0
        '
        'colPozAccion
        '
        Me.colPozAccion.DataPropertyName = "CODAcElem"
        Me.colPozAccion.HeaderText = "Acción"
        Me.colPozAccion.Name = "colPozAccion"
        '
        'colPozX
        '
        Me.colPozX.DataPropertyName = "x"
        Me.colPozX.HeaderText = "X"
        Me.colPozX.Name = "colPozX"
        '
        'colPozY
        '
        Me.colPozY.DataPropertyName = "y"
        Me.colPozY.HeaderText = "Y"
        Me.colPozY.Name = "colPozY"
        '
        'colPozValor
        '
        Me.colPozValor.DataPropertyName = "valor"
        Me.colPozValor.HeaderText = "Valor"
        Me.colPozValor.Name = "colPozValor"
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
        'Acuifero8
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(600, 440)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Acuifero8"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Acuífero rectangular"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbEstado.ResumeLayout(False)
        CType(Me.dwEstadoInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoInicialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAcciones.ResumeLayout(False)
        CType(Me.dwAcciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPozos.ResumeLayout(False)
        CType(Me.dwPozos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AEPozosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbContaminantes.ResumeLayout(False)
        Me.tbContArbitrarios.ResumeLayout(False)
        CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CondInicialesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTx_rect As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTy_rect As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtcS_rect As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLx_rect As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLy_rect As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAlfaRio As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbParamControl As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtgtValUmbPC As System.Windows.Forms.TextBox
    Friend WithEvents tbEstado As System.Windows.Forms.TabPage
    Friend WithEvents dwEstadoInicial As System.Windows.Forms.DataGridView
    Friend WithEvents colEstIndice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEstValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EstadoInicialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbAcciones As System.Windows.Forms.TabPage
    Friend WithEvents dwAcciones As System.Windows.Forms.DataGridView
    Friend WithEvents colAccCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccTipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccXG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccYG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccLx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAccLy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbPozos As System.Windows.Forms.TabPage
    Friend WithEvents dwPozos As System.Windows.Forms.DataGridView
    Friend WithEvents colPozAccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPozX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPozY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPozValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AEPozosBindingSource As System.Windows.Forms.BindingSource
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
