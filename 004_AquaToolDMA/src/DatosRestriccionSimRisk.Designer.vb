<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatosRestriccionSimRisk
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatosRestriccionSimRisk))
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.dwGruposIso = New System.Windows.Forms.DataGridView()
        Me.CodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NGrupoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoefRestrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RKIsopBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet()
        Me.RK_IsopTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.RK_IsopTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtcoefCentral = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.dwGruposIso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RKIsopBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleDescription = Nothing
        Me.btnAceptar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.BackgroundImage = Nothing
        Me.btnAceptar.Font = Nothing
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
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
        'dwGruposIso
        '
        Me.dwGruposIso.AccessibleDescription = Nothing
        Me.dwGruposIso.AccessibleName = Nothing
        resources.ApplyResources(Me.dwGruposIso, "dwGruposIso")
        Me.dwGruposIso.AutoGenerateColumns = False
        Me.dwGruposIso.BackgroundImage = Nothing
        Me.dwGruposIso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwGruposIso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEscenario, Me.NGrupoDataGridViewTextBoxColumn, Me.CoefRestrDataGridViewTextBoxColumn})
        Me.dwGruposIso.DataSource = Me.RKIsopBindingSource
        Me.dwGruposIso.Font = Nothing
        Me.dwGruposIso.Name = "dwGruposIso"
        '
        'CodEscenario
        '
        Me.CodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenario, "CodEscenario")
        Me.CodEscenario.Name = "CodEscenario"
        '
        'NGrupoDataGridViewTextBoxColumn
        '
        Me.NGrupoDataGridViewTextBoxColumn.DataPropertyName = "NGrupo"
        resources.ApplyResources(Me.NGrupoDataGridViewTextBoxColumn, "NGrupoDataGridViewTextBoxColumn")
        Me.NGrupoDataGridViewTextBoxColumn.Name = "NGrupoDataGridViewTextBoxColumn"
        '
        'CoefRestrDataGridViewTextBoxColumn
        '
        Me.CoefRestrDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CoefRestrDataGridViewTextBoxColumn.DataPropertyName = "CoefRestr"
        resources.ApplyResources(Me.CoefRestrDataGridViewTextBoxColumn, "CoefRestrDataGridViewTextBoxColumn")
        Me.CoefRestrDataGridViewTextBoxColumn.Name = "CoefRestrDataGridViewTextBoxColumn"
        '
        'RKIsopBindingSource
        '
        Me.RKIsopBindingSource.DataMember = "RK_Isop"
        Me.RKIsopBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RK_IsopTableAdapter
        '
        Me.RK_IsopTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'txtcoefCentral
        '
        Me.txtcoefCentral.AccessibleDescription = Nothing
        Me.txtcoefCentral.AccessibleName = Nothing
        resources.ApplyResources(Me.txtcoefCentral, "txtcoefCentral")
        Me.txtcoefCentral.BackgroundImage = Nothing
        Me.txtcoefCentral.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKIsopBindingSource, "CoefRestr", True))
        Me.txtcoefCentral.Font = Nothing
        Me.txtcoefCentral.Name = "txtcoefCentral"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'DatosRestriccionSimRisk
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcoefCentral)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dwGruposIso)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DatosRestriccionSimRisk"
        Me.ShowInTaskbar = False
        CType(Me.dwGruposIso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RKIsopBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents dwGruposIso As System.Windows.Forms.DataGridView
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents RKIsopBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RK_IsopTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.RK_IsopTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcoefCentral As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NGrupoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoefRestrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
