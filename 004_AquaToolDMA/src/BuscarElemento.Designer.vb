<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuscarElemento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuscarElemento))
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.dwElem = New System.Windows.Forms.DataGridView()
        Me.CodEscenario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodElementoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodTipoElemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TAuxElemTipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet()
        Me.NomElemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NudoOrigenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NudoDestinoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAuxEscElemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBuscar = New System.Windows.Forms.TextBox()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.TAuxEscElemTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.TAuxEscElemTableAdapter()
        Me.TAuxElemTipoTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.TAuxElemTipoTableAdapter()
        Me.cmbTipoElemento = New System.Windows.Forms.ComboBox()
        CType(Me.dwElem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAuxElemTipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAuxEscElemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAceptar
        '
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'dwElem
        '
        Me.dwElem.AllowUserToAddRows = False
        Me.dwElem.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dwElem, "dwElem")
        Me.dwElem.AutoGenerateColumns = False
        Me.dwElem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwElem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodEscenario, Me.CodElementoDataGridViewTextBoxColumn, Me.CodTipoElemDataGridViewTextBoxColumn, Me.NomElemDataGridViewTextBoxColumn, Me.NudoOrigenDataGridViewTextBoxColumn, Me.NudoDestinoDataGridViewTextBoxColumn, Me.NumUser})
        Me.dwElem.DataSource = Me.TAuxEscElemBindingSource
        Me.dwElem.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dwElem.Name = "dwElem"
        '
        'CodEscenario
        '
        Me.CodEscenario.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenario, "CodEscenario")
        Me.CodEscenario.Name = "CodEscenario"
        '
        'CodElementoDataGridViewTextBoxColumn
        '
        Me.CodElementoDataGridViewTextBoxColumn.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.CodElementoDataGridViewTextBoxColumn, "CodElementoDataGridViewTextBoxColumn")
        Me.CodElementoDataGridViewTextBoxColumn.Name = "CodElementoDataGridViewTextBoxColumn"
        '
        'CodTipoElemDataGridViewTextBoxColumn
        '
        Me.CodTipoElemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CodTipoElemDataGridViewTextBoxColumn.DataPropertyName = "CodTipoElem"
        Me.CodTipoElemDataGridViewTextBoxColumn.DataSource = Me.TAuxElemTipoBindingSource
        Me.CodTipoElemDataGridViewTextBoxColumn.DisplayMember = "Nombre"
        resources.ApplyResources(Me.CodTipoElemDataGridViewTextBoxColumn, "CodTipoElemDataGridViewTextBoxColumn")
        Me.CodTipoElemDataGridViewTextBoxColumn.Name = "CodTipoElemDataGridViewTextBoxColumn"
        Me.CodTipoElemDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodTipoElemDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CodTipoElemDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CodTipoElemDataGridViewTextBoxColumn.ValueMember = "CodElem"
        '
        'TAuxElemTipoBindingSource
        '
        Me.TAuxElemTipoBindingSource.DataMember = "TAuxElemTipo"
        Me.TAuxElemTipoBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomElemDataGridViewTextBoxColumn
        '
        Me.NomElemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NomElemDataGridViewTextBoxColumn.DataPropertyName = "NomElem"
        resources.ApplyResources(Me.NomElemDataGridViewTextBoxColumn, "NomElemDataGridViewTextBoxColumn")
        Me.NomElemDataGridViewTextBoxColumn.Name = "NomElemDataGridViewTextBoxColumn"
        Me.NomElemDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NudoOrigenDataGridViewTextBoxColumn
        '
        Me.NudoOrigenDataGridViewTextBoxColumn.DataPropertyName = "NudoOrigen"
        resources.ApplyResources(Me.NudoOrigenDataGridViewTextBoxColumn, "NudoOrigenDataGridViewTextBoxColumn")
        Me.NudoOrigenDataGridViewTextBoxColumn.Name = "NudoOrigenDataGridViewTextBoxColumn"
        '
        'NudoDestinoDataGridViewTextBoxColumn
        '
        Me.NudoDestinoDataGridViewTextBoxColumn.DataPropertyName = "NudoDestino"
        resources.ApplyResources(Me.NudoDestinoDataGridViewTextBoxColumn, "NudoDestinoDataGridViewTextBoxColumn")
        Me.NudoDestinoDataGridViewTextBoxColumn.Name = "NudoDestinoDataGridViewTextBoxColumn"
        '
        'NumUser
        '
        Me.NumUser.DataPropertyName = "NumUser"
        resources.ApplyResources(Me.NumUser, "NumUser")
        Me.NumUser.Name = "NumUser"
        '
        'TAuxEscElemBindingSource
        '
        Me.TAuxEscElemBindingSource.DataMember = "TAuxEscElem"
        Me.TAuxEscElemBindingSource.DataSource = Me.AQTDataSet
        '
        'txtBuscar
        '
        resources.ApplyResources(Me.txtBuscar, "txtBuscar")
        Me.txtBuscar.Name = "txtBuscar"
        '
        'btnBuscar
        '
        resources.ApplyResources(Me.btnBuscar, "btnBuscar")
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'TAuxEscElemTableAdapter
        '
        Me.TAuxEscElemTableAdapter.ClearBeforeFill = True
        '
        'TAuxElemTipoTableAdapter
        '
        Me.TAuxElemTipoTableAdapter.ClearBeforeFill = True
        '
        'cmbTipoElemento
        '
        resources.ApplyResources(Me.cmbTipoElemento, "cmbTipoElemento")
        Me.cmbTipoElemento.DataSource = Me.TAuxElemTipoBindingSource
        Me.cmbTipoElemento.DisplayMember = "Nombre"
        Me.cmbTipoElemento.FormattingEnabled = True
        Me.cmbTipoElemento.Name = "cmbTipoElemento"
        Me.cmbTipoElemento.ValueMember = "CodElem"
        '
        'BuscarElemento
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.cmbTipoElemento)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtBuscar)
        Me.Controls.Add(Me.dwElem)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "BuscarElemento"
        CType(Me.dwElem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAuxElemTipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAuxEscElemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents dwElem As System.Windows.Forms.DataGridView
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents TAuxEscElemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxEscElemTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.TAuxEscElemTableAdapter
    Friend WithEvents TAuxElemTipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxElemTipoTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.TAuxElemTipoTableAdapter
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents cmbTipoElemento As System.Windows.Forms.ComboBox
    Friend WithEvents CodEscenario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodTipoElemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NomElemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NudoOrigenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NudoDestinoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumUser As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
