<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConduccionToxicos
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NombreContaminanteLabel As System.Windows.Forms.Label
        Me.cmbContaminantesToxicos = New System.Windows.Forms.ComboBox
        Me.MCTX_DatosGeneralesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConduccionToxicosSedimentos1 = New AquaToolDMA.ConduccionToxicosSedimentos
        Me.ConduccionToxicosResto1 = New AquaToolDMA.ConduccionToxicosResto
        Me.tbToxicos = New System.Windows.Forms.TabControl
        Me.tbCaracteristicas = New System.Windows.Forms.TabPage
        Me.tbConcentracionInicial = New System.Windows.Forms.TabPage
        Me.dwToxicos = New System.Windows.Forms.DataGridView
        Me.NombreContaminante = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodEscenarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodElementoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCTXConcentracionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.MCTX_ConcentracionesTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
        NombreContaminanteLabel = New System.Windows.Forms.Label
        CType(Me.MCTX_DatosGeneralesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbToxicos.SuspendLayout()
        Me.tbCaracteristicas.SuspendLayout()
        Me.tbConcentracionInicial.SuspendLayout()
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NombreContaminanteLabel
        '
        NombreContaminanteLabel.AutoSize = True
        NombreContaminanteLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        NombreContaminanteLabel.Location = New System.Drawing.Point(6, 13)
        NombreContaminanteLabel.Name = "NombreContaminanteLabel"
        NombreContaminanteLabel.Size = New System.Drawing.Size(75, 13)
        NombreContaminanteLabel.TabIndex = 0
        NombreContaminanteLabel.Text = "Contaminante:"
        '
        'cmbContaminantesToxicos
        '
        Me.cmbContaminantesToxicos.DataSource = Me.MCTX_DatosGeneralesBindingSource
        Me.cmbContaminantesToxicos.DisplayMember = "NombreContaminante"
        Me.cmbContaminantesToxicos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContaminantesToxicos.FormattingEnabled = True
        Me.cmbContaminantesToxicos.Location = New System.Drawing.Point(9, 29)
        Me.cmbContaminantesToxicos.Name = "cmbContaminantesToxicos"
        Me.cmbContaminantesToxicos.Size = New System.Drawing.Size(419, 21)
        Me.cmbContaminantesToxicos.TabIndex = 1
        Me.cmbContaminantesToxicos.ValueMember = "idCont"
        '
        'MCTX_DatosGeneralesBindingSource
        '
        Me.MCTX_DatosGeneralesBindingSource.DataMember = "MCTX_DatosGenerales"
        '
        'ConduccionToxicosSedimentos1
        '
        Me.ConduccionToxicosSedimentos1.Location = New System.Drawing.Point(9, 56)
        Me.ConduccionToxicosSedimentos1.Name = "ConduccionToxicosSedimentos1"
        Me.ConduccionToxicosSedimentos1.Size = New System.Drawing.Size(314, 164)
        Me.ConduccionToxicosSedimentos1.TabIndex = 2
        '
        'ConduccionToxicosResto1
        '
        Me.ConduccionToxicosResto1.Location = New System.Drawing.Point(9, 56)
        Me.ConduccionToxicosResto1.Name = "ConduccionToxicosResto1"
        Me.ConduccionToxicosResto1.Size = New System.Drawing.Size(375, 142)
        Me.ConduccionToxicosResto1.TabIndex = 3
        '
        'tbToxicos
        '
        Me.tbToxicos.Controls.Add(Me.tbCaracteristicas)
        Me.tbToxicos.Controls.Add(Me.tbConcentracionInicial)
        Me.tbToxicos.Location = New System.Drawing.Point(5, 3)
        Me.tbToxicos.Name = "tbToxicos"
        Me.tbToxicos.SelectedIndex = 0
        Me.tbToxicos.Size = New System.Drawing.Size(544, 257)
        Me.tbToxicos.TabIndex = 4
        '
        'tbCaracteristicas
        '
        Me.tbCaracteristicas.Controls.Add(Me.ConduccionToxicosResto1)
        Me.tbCaracteristicas.Controls.Add(Me.ConduccionToxicosSedimentos1)
        Me.tbCaracteristicas.Controls.Add(Me.cmbContaminantesToxicos)
        Me.tbCaracteristicas.Controls.Add(NombreContaminanteLabel)
        Me.tbCaracteristicas.Location = New System.Drawing.Point(4, 22)
        Me.tbCaracteristicas.Name = "tbCaracteristicas"
        Me.tbCaracteristicas.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCaracteristicas.Size = New System.Drawing.Size(536, 231)
        Me.tbCaracteristicas.TabIndex = 0
        Me.tbCaracteristicas.Text = "Cont. Tóxicos"
        Me.tbCaracteristicas.UseVisualStyleBackColor = True
        '
        'tbConcentracionInicial
        '
        Me.tbConcentracionInicial.Controls.Add(Me.dwToxicos)
        Me.tbConcentracionInicial.Location = New System.Drawing.Point(4, 22)
        Me.tbConcentracionInicial.Name = "tbConcentracionInicial"
        Me.tbConcentracionInicial.Padding = New System.Windows.Forms.Padding(3)
        Me.tbConcentracionInicial.Size = New System.Drawing.Size(536, 231)
        Me.tbConcentracionInicial.TabIndex = 1
        Me.tbConcentracionInicial.Text = "Concentr. Inicial"
        Me.tbConcentracionInicial.UseVisualStyleBackColor = True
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
        Me.dwToxicos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dwToxicos.Location = New System.Drawing.Point(3, 3)
        Me.dwToxicos.Name = "dwToxicos"
        Me.dwToxicos.Size = New System.Drawing.Size(530, 225)
        Me.dwToxicos.TabIndex = 2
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
        Me.ValorDataGridViewTextBoxColumn.HeaderText = "Concentración Inicial"
        Me.ValorDataGridViewTextBoxColumn.Name = "ValorDataGridViewTextBoxColumn"
        '
        'CodEscenarioDataGridViewTextBoxColumn
        '
        Me.CodEscenarioDataGridViewTextBoxColumn.DataPropertyName = "CodEscenario"
        Me.CodEscenarioDataGridViewTextBoxColumn.HeaderText = "CodEscenario"
        Me.CodEscenarioDataGridViewTextBoxColumn.Name = "CodEscenarioDataGridViewTextBoxColumn"
        Me.CodEscenarioDataGridViewTextBoxColumn.Visible = False
        '
        'CodElementoDataGridViewTextBoxColumn
        '
        Me.CodElementoDataGridViewTextBoxColumn.DataPropertyName = "CodElemento"
        Me.CodElementoDataGridViewTextBoxColumn.HeaderText = "CodElemento"
        Me.CodElementoDataGridViewTextBoxColumn.Name = "CodElementoDataGridViewTextBoxColumn"
        Me.CodElementoDataGridViewTextBoxColumn.Visible = False
        '
        'IdContDataGridViewTextBoxColumn
        '
        Me.IdContDataGridViewTextBoxColumn.DataPropertyName = "IdCont"
        Me.IdContDataGridViewTextBoxColumn.HeaderText = "IdCont"
        Me.IdContDataGridViewTextBoxColumn.Name = "IdContDataGridViewTextBoxColumn"
        Me.IdContDataGridViewTextBoxColumn.Visible = False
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
        'MCTX_ConcentracionesTableAdapter
        '
        Me.MCTX_ConcentracionesTableAdapter.ClearBeforeFill = True
        '
        'ConduccionToxicos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbToxicos)
        Me.Name = "ConduccionToxicos"
        Me.Size = New System.Drawing.Size(552, 264)
        CType(Me.MCTX_DatosGeneralesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbToxicos.ResumeLayout(False)
        Me.tbCaracteristicas.ResumeLayout(False)
        Me.tbCaracteristicas.PerformLayout()
        Me.tbConcentracionInicial.ResumeLayout(False)
        CType(Me.dwToxicos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCTXConcentracionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbContaminantesToxicos As System.Windows.Forms.ComboBox
    Friend WithEvents MCTX_DatosGeneralesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConduccionToxicosSedimentos1 As AquaToolDMA.ConduccionToxicosSedimentos
    Friend WithEvents ConduccionToxicosResto1 As AquaToolDMA.ConduccionToxicosResto
    Friend WithEvents tbToxicos As System.Windows.Forms.TabControl
    Friend WithEvents tbCaracteristicas As System.Windows.Forms.TabPage
    Friend WithEvents dwToxicos As System.Windows.Forms.DataGridView
    Friend WithEvents MCTXConcentracionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents MCTX_ConcentracionesTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MCTX_ConcentracionesTableAdapter
    Public WithEvents tbConcentracionInicial As System.Windows.Forms.TabPage
    Friend WithEvents NombreContaminante As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
