<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Retorno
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Retorno))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNombre = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbCalidad = New System.Windows.Forms.TabPage
        Me.tabContaminantes = New System.Windows.Forms.TabControl
        Me.tbContArbitrarios = New System.Windows.Forms.TabPage
        Me.lblCalidad = New System.Windows.Forms.Label
        Me.dwMCDepuracion = New System.Windows.Forms.DataGridView
        Me.Contaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbContToxicos = New System.Windows.Forms.TabPage
        Me.dwToxicos = New System.Windows.Forms.DataGridView
        Me.ToxicosNombre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConcSalidaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCDepuracionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.ToxicosValor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodEscenarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodElementoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCTXConcentracionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCTX_ConcentracionesTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.tbCalidad.SuspendLayout()
        Me.tabContaminantes.SuspendLayout()
        Me.tbContArbitrarios.SuspendLayout()
        CType(Me.dwMCDepuracion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbContToxicos.SuspendLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCDepuracionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tbCalidad
        '
        Me.tbCalidad.Controls.Add(Me.tabContaminantes)
        resources.ApplyResources(Me.tbCalidad, "tbCalidad")
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'tabContaminantes
        '
        Me.tabContaminantes.Controls.Add(Me.tbContArbitrarios)
        Me.tabContaminantes.Controls.Add(Me.tbContToxicos)
        resources.ApplyResources(Me.tabContaminantes, "tabContaminantes")
        Me.tabContaminantes.Name = "tabContaminantes"
        Me.tabContaminantes.SelectedIndex = 0
        '
        'tbContArbitrarios
        '
        Me.tbContArbitrarios.Controls.Add(Me.lblCalidad)
        Me.tbContArbitrarios.Controls.Add(Me.dwMCDepuracion)
        resources.ApplyResources(Me.tbContArbitrarios, "tbContArbitrarios")
        Me.tbContArbitrarios.Name = "tbContArbitrarios"
        Me.tbContArbitrarios.UseVisualStyleBackColor = True
        '
        'lblCalidad
        '
        resources.ApplyResources(Me.lblCalidad, "lblCalidad")
        Me.lblCalidad.Name = "lblCalidad"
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
        Me.Contaminante.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.Contaminante, "Contaminante")
        Me.Contaminante.Name = "Contaminante"
        Me.Contaminante.ReadOnly = True
        Me.Contaminante.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        Me.dwToxicos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ToxicosNombre, Me.ToxicosValor, Me.CodEscenarioDataGridViewTextBoxColumn, Me.CodElementoDataGridViewTextBoxColumn, Me.IdContDataGridViewTextBoxColumn})
        Me.dwToxicos.DataSource = Me.MCTXConcentracionesBindingSource
        resources.ApplyResources(Me.dwToxicos, "dwToxicos")
        Me.dwToxicos.MultiSelect = False
        Me.dwToxicos.Name = "dwToxicos"
        Me.dwToxicos.RowHeadersVisible = False
        Me.dwToxicos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'ToxicosNombre
        '
        Me.ToxicosNombre.DataPropertyName = "NombreContaminante"
        resources.ApplyResources(Me.ToxicosNombre, "ToxicosNombre")
        Me.ToxicosNombre.Name = "ToxicosNombre"
        Me.ToxicosNombre.ReadOnly = True
        Me.ToxicosNombre.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ConcSalidaDataGridViewTextBoxColumn
        '
        Me.ConcSalidaDataGridViewTextBoxColumn.DataPropertyName = "concSalida"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "G5"
        Me.ConcSalidaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.ConcSalidaDataGridViewTextBoxColumn, "ConcSalidaDataGridViewTextBoxColumn")
        Me.ConcSalidaDataGridViewTextBoxColumn.Name = "ConcSalidaDataGridViewTextBoxColumn"
        Me.ConcSalidaDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ConcSalidaDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MCDepuracionBindingSource
        '
        Me.MCDepuracionBindingSource.DataMember = "MC_Depuracion"
        Me.MCDepuracionBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToxicosValor
        '
        Me.ToxicosValor.DataPropertyName = "Valor"
        resources.ApplyResources(Me.ToxicosValor, "ToxicosValor")
        Me.ToxicosValor.Name = "ToxicosValor"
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
        'MCTX_ConcentracionesTableAdapter
        '
        Me.MCTX_ConcentracionesTableAdapter.ClearBeforeFill = True
        '
        'Retorno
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
        Me.Name = "Retorno"
        Me.ShowInTaskbar = False
        Me.TabControl1.ResumeLayout(False)
        Me.tbCalidad.ResumeLayout(False)
        Me.tabContaminantes.ResumeLayout(False)
        Me.tbContArbitrarios.ResumeLayout(False)
        Me.tbContArbitrarios.PerformLayout()
        CType(Me.dwMCDepuracion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContToxicos.ResumeLayout(False)
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCDepuracionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbCalidad As System.Windows.Forms.TabPage
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents MCDepuracionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblCalidad As System.Windows.Forms.Label
    Friend WithEvents TipoContam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConcSalidaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbContArbitrarios As System.Windows.Forms.TabPage
    Friend WithEvents tbContToxicos As System.Windows.Forms.TabPage
    Friend WithEvents MCTXConcentracionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCTX_ConcentracionesTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
    Friend WithEvents ToxicosNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToxicosValor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents dwMCDepuracion As System.Windows.Forms.DataGridView
    Private WithEvents tabContaminantes As System.Windows.Forms.TabControl
    Private WithEvents dwToxicos As System.Windows.Forms.DataGridView
End Class
