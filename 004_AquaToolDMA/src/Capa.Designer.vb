<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Capa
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
        Dim CapaLabel As System.Windows.Forms.Label
        Dim CampoIDLabel As System.Windows.Forms.Label
        Dim CampoEtiquetaLabel As System.Windows.Forms.Label
        Dim GrupoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Capa))
        Me.GisCapasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.CapaTextBox = New System.Windows.Forms.TextBox
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.CampoID = New System.Windows.Forms.ComboBox
        Me.GisCapasTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.GisCapasTableAdapter
        Me.btnVerDatos = New System.Windows.Forms.Button
        Me.CampoEtiqueta = New System.Windows.Forms.ComboBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ShapefileTextBox = New System.Windows.Forms.ToolStripLabel
        Me.TipoMasaAgua = New System.Windows.Forms.ComboBox
        Me.TAuxTiposMasasAguaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TAuxTiposMasasAguaTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.TAuxTiposMasasAguaTableAdapter
        Me.cmbGrupo = New System.Windows.Forms.ComboBox
        CapaLabel = New System.Windows.Forms.Label
        CampoIDLabel = New System.Windows.Forms.Label
        CampoEtiquetaLabel = New System.Windows.Forms.Label
        GrupoLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.GisCapasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TAuxTiposMasasAguaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CapaLabel
        '
        CapaLabel.AccessibleDescription = Nothing
        CapaLabel.AccessibleName = Nothing
        resources.ApplyResources(CapaLabel, "CapaLabel")
        CapaLabel.Font = Nothing
        CapaLabel.Name = "CapaLabel"
        '
        'CampoIDLabel
        '
        CampoIDLabel.AccessibleDescription = Nothing
        CampoIDLabel.AccessibleName = Nothing
        resources.ApplyResources(CampoIDLabel, "CampoIDLabel")
        CampoIDLabel.Font = Nothing
        CampoIDLabel.Name = "CampoIDLabel"
        '
        'CampoEtiquetaLabel
        '
        CampoEtiquetaLabel.AccessibleDescription = Nothing
        CampoEtiquetaLabel.AccessibleName = Nothing
        resources.ApplyResources(CampoEtiquetaLabel, "CampoEtiquetaLabel")
        CampoEtiquetaLabel.Font = Nothing
        CampoEtiquetaLabel.Name = "CampoEtiquetaLabel"
        '
        'GrupoLabel
        '
        GrupoLabel.AccessibleDescription = Nothing
        GrupoLabel.AccessibleName = Nothing
        resources.ApplyResources(GrupoLabel, "GrupoLabel")
        GrupoLabel.Font = Nothing
        GrupoLabel.Name = "GrupoLabel"
        '
        'Label1
        '
        Label1.AccessibleDescription = Nothing
        Label1.AccessibleName = Nothing
        resources.ApplyResources(Label1, "Label1")
        Label1.Font = Nothing
        Label1.Name = "Label1"
        '
        'GisCapasBindingSource
        '
        Me.GisCapasBindingSource.DataMember = "GisCapas"
        Me.GisCapasBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CapaTextBox
        '
        Me.CapaTextBox.AccessibleDescription = Nothing
        Me.CapaTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.CapaTextBox, "CapaTextBox")
        Me.CapaTextBox.BackgroundImage = Nothing
        Me.CapaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GisCapasBindingSource, "Capa", True))
        Me.CapaTextBox.Font = Nothing
        Me.CapaTextBox.Name = "CapaTextBox"
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleDescription = Nothing
        Me.btnAceptar.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.BackgroundImage = Nothing
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Font = Nothing
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'CampoID
        '
        Me.CampoID.AccessibleDescription = Nothing
        Me.CampoID.AccessibleName = Nothing
        resources.ApplyResources(Me.CampoID, "CampoID")
        Me.CampoID.BackgroundImage = Nothing
        Me.CampoID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GisCapasBindingSource, "CampoID", True))
        Me.CampoID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CampoID.Font = Nothing
        Me.CampoID.FormattingEnabled = True
        Me.CampoID.Name = "CampoID"
        '
        'GisCapasTableAdapter
        '
        Me.GisCapasTableAdapter.ClearBeforeFill = True
        '
        'btnVerDatos
        '
        Me.btnVerDatos.AccessibleDescription = Nothing
        Me.btnVerDatos.AccessibleName = Nothing
        resources.ApplyResources(Me.btnVerDatos, "btnVerDatos")
        Me.btnVerDatos.BackgroundImage = Nothing
        Me.btnVerDatos.Font = Nothing
        Me.btnVerDatos.Name = "btnVerDatos"
        Me.btnVerDatos.UseVisualStyleBackColor = True
        '
        'CampoEtiqueta
        '
        Me.CampoEtiqueta.AccessibleDescription = Nothing
        Me.CampoEtiqueta.AccessibleName = Nothing
        resources.ApplyResources(Me.CampoEtiqueta, "CampoEtiqueta")
        Me.CampoEtiqueta.BackgroundImage = Nothing
        Me.CampoEtiqueta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GisCapasBindingSource, "CampoEtiqueta", True))
        Me.CampoEtiqueta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CampoEtiqueta.Font = Nothing
        Me.CampoEtiqueta.FormattingEnabled = True
        Me.CampoEtiqueta.Name = "CampoEtiqueta"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ShapefileTextBox})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AccessibleDescription = Nothing
        Me.ToolStripLabel1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.BackgroundImage = Nothing
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ShapefileTextBox
        '
        Me.ShapefileTextBox.AccessibleDescription = Nothing
        Me.ShapefileTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ShapefileTextBox, "ShapefileTextBox")
        Me.ShapefileTextBox.BackgroundImage = Nothing
        Me.ShapefileTextBox.Name = "ShapefileTextBox"
        '
        'TipoMasaAgua
        '
        Me.TipoMasaAgua.AccessibleDescription = Nothing
        Me.TipoMasaAgua.AccessibleName = Nothing
        resources.ApplyResources(Me.TipoMasaAgua, "TipoMasaAgua")
        Me.TipoMasaAgua.BackgroundImage = Nothing
        Me.TipoMasaAgua.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GisCapasBindingSource, "CodTipoMasa", True))
        Me.TipoMasaAgua.DataSource = Me.TAuxTiposMasasAguaBindingSource
        Me.TipoMasaAgua.DisplayMember = "TipoMasa"
        Me.TipoMasaAgua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoMasaAgua.Font = Nothing
        Me.TipoMasaAgua.FormattingEnabled = True
        Me.TipoMasaAgua.Name = "TipoMasaAgua"
        Me.TipoMasaAgua.ValueMember = "CodTipoMasa"
        '
        'TAuxTiposMasasAguaBindingSource
        '
        Me.TAuxTiposMasasAguaBindingSource.DataMember = "TAuxTiposMasasAgua"
        Me.TAuxTiposMasasAguaBindingSource.DataSource = Me.AQTDataSet
        '
        'TAuxTiposMasasAguaTableAdapter
        '
        Me.TAuxTiposMasasAguaTableAdapter.ClearBeforeFill = True
        '
        'cmbGrupo
        '
        Me.cmbGrupo.AccessibleDescription = Nothing
        Me.cmbGrupo.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbGrupo, "cmbGrupo")
        Me.cmbGrupo.BackgroundImage = Nothing
        Me.cmbGrupo.CausesValidation = False
        Me.cmbGrupo.Font = Nothing
        Me.cmbGrupo.FormattingEnabled = True
        Me.cmbGrupo.Name = "cmbGrupo"
        '
        'Capa
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbGrupo)
        Me.Controls.Add(Me.TipoMasaAgua)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CampoEtiqueta)
        Me.Controls.Add(Me.btnVerDatos)
        Me.Controls.Add(Me.CampoID)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(CapaLabel)
        Me.Controls.Add(Me.CapaTextBox)
        Me.Controls.Add(CampoIDLabel)
        Me.Controls.Add(CampoEtiquetaLabel)
        Me.Controls.Add(GrupoLabel)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Capa"
        CType(Me.GisCapasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TAuxTiposMasasAguaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents GisCapasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GisCapasTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.GisCapasTableAdapter
    Friend WithEvents CapaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents CampoID As System.Windows.Forms.ComboBox
    Friend WithEvents btnVerDatos As System.Windows.Forms.Button
    Friend WithEvents CampoEtiqueta As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShapefileTextBox As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TipoMasaAgua As System.Windows.Forms.ComboBox
    Friend WithEvents TAuxTiposMasasAguaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxTiposMasasAguaTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.TAuxTiposMasasAguaTableAdapter
    Friend WithEvents cmbGrupo As System.Windows.Forms.ComboBox
End Class
