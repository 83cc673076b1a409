<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimRiskVolInicialesEmbalses
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SimRiskVolInicialesEmbalses))
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.TAuxMensualHistorDataGridView = New System.Windows.Forms.DataGridView
        Me.NombreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VolIniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SimRiskVolIniEmbalsesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.btnCancelar = New System.Windows.Forms.Button
        CType(Me.TAuxMensualHistorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimRiskVolIniEmbalsesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCerrar
        '
        Me.btnCerrar.AccessibleDescription = Nothing
        Me.btnCerrar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCerrar, "btnCerrar")
        Me.btnCerrar.BackgroundImage = Nothing
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnCerrar.Font = Nothing
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'TAuxMensualHistorDataGridView
        '
        Me.TAuxMensualHistorDataGridView.AccessibleDescription = Nothing
        Me.TAuxMensualHistorDataGridView.AccessibleName = Nothing
        Me.TAuxMensualHistorDataGridView.AllowUserToAddRows = False
        Me.TAuxMensualHistorDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.TAuxMensualHistorDataGridView, "TAuxMensualHistorDataGridView")
        Me.TAuxMensualHistorDataGridView.AutoGenerateColumns = False
        Me.TAuxMensualHistorDataGridView.BackgroundImage = Nothing
        Me.TAuxMensualHistorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NombreDataGridViewTextBoxColumn, Me.VolIniDataGridViewTextBoxColumn})
        Me.TAuxMensualHistorDataGridView.DataSource = Me.SimRiskVolIniEmbalsesBindingSource
        Me.TAuxMensualHistorDataGridView.Font = Nothing
        Me.TAuxMensualHistorDataGridView.Name = "TAuxMensualHistorDataGridView"
        '
        'NombreDataGridViewTextBoxColumn
        '
        Me.NombreDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NombreDataGridViewTextBoxColumn.DataPropertyName = "Nombre"
        resources.ApplyResources(Me.NombreDataGridViewTextBoxColumn, "NombreDataGridViewTextBoxColumn")
        Me.NombreDataGridViewTextBoxColumn.Name = "NombreDataGridViewTextBoxColumn"
        Me.NombreDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VolIniDataGridViewTextBoxColumn
        '
        Me.VolIniDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VolIniDataGridViewTextBoxColumn.DataPropertyName = "VolIni"
        resources.ApplyResources(Me.VolIniDataGridViewTextBoxColumn, "VolIniDataGridViewTextBoxColumn")
        Me.VolIniDataGridViewTextBoxColumn.Name = "VolIniDataGridViewTextBoxColumn"
        '
        'SimRiskVolIniEmbalsesBindingSource
        '
        Me.SimRiskVolIniEmbalsesBindingSource.DataMember = "SimRiskVolIniEmbalses"
        Me.SimRiskVolIniEmbalsesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleDescription = Nothing
        Me.btnCancelar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.BackgroundImage = Nothing
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Font = Nothing
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'SimRiskVolInicialesEmbalses
        '
        Me.AcceptButton = Me.btnCerrar
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancelar
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.TAuxMensualHistorDataGridView)
        Me.Controls.Add(Me.btnCerrar)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.Name = "SimRiskVolInicialesEmbalses"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.TAuxMensualHistorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimRiskVolIniEmbalsesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents TAuxMensualHistorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SimRiskVolIniEmbalsesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolIniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
