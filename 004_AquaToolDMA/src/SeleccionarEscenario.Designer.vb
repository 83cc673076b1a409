<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeleccionarEscenario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SeleccionarEscenario))
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.EscenarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EscenarioTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.EscenarioTableAdapter
        Me.dgEscenario = New System.Windows.Forms.DataGridView
        Me.BuscarTopo = New System.Windows.Forms.OpenFileDialog
        Me.btnEliminar = New System.Windows.Forms.Button
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PathEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArchTopo = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EscenarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEscenario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAceptar
        '
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EscenarioBindingSource
        '
        Me.EscenarioBindingSource.DataMember = "Escenario"
        Me.EscenarioBindingSource.DataSource = Me.AQTDataSet
        '
        'EscenarioTableAdapter
        '
        Me.EscenarioTableAdapter.ClearBeforeFill = True
        '
        'dgEscenario
        '
        Me.dgEscenario.AllowUserToAddRows = False
        Me.dgEscenario.AllowUserToDeleteRows = False
        Me.dgEscenario.AllowUserToOrderColumns = True
        Me.dgEscenario.AutoGenerateColumns = False
        Me.dgEscenario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.PathEscenario, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.ArchTopo})
        Me.dgEscenario.DataSource = Me.EscenarioBindingSource
        resources.ApplyResources(Me.dgEscenario, "dgEscenario")
        Me.dgEscenario.MultiSelect = False
        Me.dgEscenario.Name = "dgEscenario"
        Me.dgEscenario.ReadOnly = True
        '
        'BuscarTopo
        '
        resources.ApplyResources(Me.BuscarTopo, "BuscarTopo")
        Me.BuscarTopo.RestoreDirectory = True
        '
        'btnEliminar
        '
        Me.btnEliminar.DialogResult = System.Windows.Forms.DialogResult.Yes
        resources.ApplyResources(Me.btnEliminar, "btnEliminar")
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NomEscenario"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PathEscenario
        '
        Me.PathEscenario.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PathEscenario.DataPropertyName = "PathEscenario"
        resources.ApplyResources(Me.PathEscenario, "PathEscenario")
        Me.PathEscenario.Name = "PathEscenario"
        Me.PathEscenario.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Agnio1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TipoModelo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NumAgnios"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CodNudoFinal"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ArchTopo
        '
        Me.ArchTopo.DataPropertyName = "ArchTopo"
        resources.ApplyResources(Me.ArchTopo, "ArchTopo")
        Me.ArchTopo.Name = "ArchTopo"
        Me.ArchTopo.ReadOnly = True
        '
        'SeleccionarEscenario
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAceptar
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.dgEscenario)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SeleccionarEscenario"
        Me.ShowInTaskbar = False
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EscenarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEscenario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents EscenarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EscenarioTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.EscenarioTableAdapter
    Friend WithEvents dgEscenario As System.Windows.Forms.DataGridView
    Friend WithEvents BuscarTopo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PathEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArchTopo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
