<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NuevoProyecto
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
        Me.components = New System.ComponentModel.Container
        Dim NomEscenarioLabel As System.Windows.Forms.Label
        Dim Agnio1Label As System.Windows.Forms.Label
        Dim NumAgniosLabel As System.Windows.Forms.Label
        Dim PathEscenarioLabel As System.Windows.Forms.Label
        Dim ArchAportLabel As System.Windows.Forms.Label
        Dim NomModeloLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NuevoProyecto))
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.EscenarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.NomEscenarioTextBox = New System.Windows.Forms.TextBox
        Me.Agnio1TextBox = New System.Windows.Forms.TextBox
        Me.NumAgniosTextBox = New System.Windows.Forms.TextBox
        Me.ArchTopoTextBox = New System.Windows.Forms.TextBox
        Me.PathEscenarioTextBox = New System.Windows.Forms.TextBox
        Me.ArchAportTextBox = New System.Windows.Forms.TextBox
        Me.NomModeloTextBox = New System.Windows.Forms.TextBox
        Me.EscenarioTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.EscenarioTableAdapter
        Me.btnExaminarAport = New System.Windows.Forms.Button
        Me.ArchivoAportaciones = New System.Windows.Forms.OpenFileDialog
        NomEscenarioLabel = New System.Windows.Forms.Label
        Agnio1Label = New System.Windows.Forms.Label
        NumAgniosLabel = New System.Windows.Forms.Label
        PathEscenarioLabel = New System.Windows.Forms.Label
        ArchAportLabel = New System.Windows.Forms.Label
        NomModeloLabel = New System.Windows.Forms.Label
        CType(Me.EscenarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NomEscenarioLabel
        '
        resources.ApplyResources(NomEscenarioLabel, "NomEscenarioLabel")
        NomEscenarioLabel.Name = "NomEscenarioLabel"
        '
        'Agnio1Label
        '
        resources.ApplyResources(Agnio1Label, "Agnio1Label")
        Agnio1Label.Name = "Agnio1Label"
        '
        'NumAgniosLabel
        '
        resources.ApplyResources(NumAgniosLabel, "NumAgniosLabel")
        NumAgniosLabel.Name = "NumAgniosLabel"
        '
        'PathEscenarioLabel
        '
        resources.ApplyResources(PathEscenarioLabel, "PathEscenarioLabel")
        PathEscenarioLabel.Name = "PathEscenarioLabel"
        '
        'ArchAportLabel
        '
        resources.ApplyResources(ArchAportLabel, "ArchAportLabel")
        ArchAportLabel.Name = "ArchAportLabel"
        '
        'NomModeloLabel
        '
        resources.ApplyResources(NomModeloLabel, "NomModeloLabel")
        NomModeloLabel.Name = "NomModeloLabel"
        '
        'btnAceptar
        '
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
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
        'EscenarioBindingSource
        '
        Me.EscenarioBindingSource.DataMember = "Escenario"
        Me.EscenarioBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomEscenarioTextBox
        '
        Me.NomEscenarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "NomEscenario", True))
        resources.ApplyResources(Me.NomEscenarioTextBox, "NomEscenarioTextBox")
        Me.NomEscenarioTextBox.Name = "NomEscenarioTextBox"
        '
        'Agnio1TextBox
        '
        Me.Agnio1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "Agnio1", True))
        resources.ApplyResources(Me.Agnio1TextBox, "Agnio1TextBox")
        Me.Agnio1TextBox.Name = "Agnio1TextBox"
        '
        'NumAgniosTextBox
        '
        Me.NumAgniosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "NumAgnios", True))
        resources.ApplyResources(Me.NumAgniosTextBox, "NumAgniosTextBox")
        Me.NumAgniosTextBox.Name = "NumAgniosTextBox"
        '
        'ArchTopoTextBox
        '
        Me.ArchTopoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "ArchTopo", True))
        resources.ApplyResources(Me.ArchTopoTextBox, "ArchTopoTextBox")
        Me.ArchTopoTextBox.Name = "ArchTopoTextBox"
        '
        'PathEscenarioTextBox
        '
        Me.PathEscenarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "PathEscenario", True))
        resources.ApplyResources(Me.PathEscenarioTextBox, "PathEscenarioTextBox")
        Me.PathEscenarioTextBox.Name = "PathEscenarioTextBox"
        '
        'ArchAportTextBox
        '
        Me.ArchAportTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "ArchAport", True))
        resources.ApplyResources(Me.ArchAportTextBox, "ArchAportTextBox")
        Me.ArchAportTextBox.Name = "ArchAportTextBox"
        '
        'NomModeloTextBox
        '
        Me.NomModeloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EscenarioBindingSource, "NomModelo", True))
        resources.ApplyResources(Me.NomModeloTextBox, "NomModeloTextBox")
        Me.NomModeloTextBox.Name = "NomModeloTextBox"
        '
        'EscenarioTableAdapter
        '
        Me.EscenarioTableAdapter.ClearBeforeFill = True
        '
        'btnExaminarAport
        '
        resources.ApplyResources(Me.btnExaminarAport, "btnExaminarAport")
        Me.btnExaminarAport.Name = "btnExaminarAport"
        Me.btnExaminarAport.UseVisualStyleBackColor = True
        '
        'ArchivoAportaciones
        '
        Me.ArchivoAportaciones.DefaultExt = "apo"
        resources.ApplyResources(Me.ArchivoAportaciones, "ArchivoAportaciones")
        Me.ArchivoAportaciones.RestoreDirectory = True
        '
        'NuevoProyecto
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.btnExaminarAport)
        Me.Controls.Add(NomEscenarioLabel)
        Me.Controls.Add(Me.NomEscenarioTextBox)
        Me.Controls.Add(Agnio1Label)
        Me.Controls.Add(Me.Agnio1TextBox)
        Me.Controls.Add(NumAgniosLabel)
        Me.Controls.Add(Me.NumAgniosTextBox)
        Me.Controls.Add(Me.ArchTopoTextBox)
        Me.Controls.Add(PathEscenarioLabel)
        Me.Controls.Add(Me.PathEscenarioTextBox)
        Me.Controls.Add(ArchAportLabel)
        Me.Controls.Add(Me.ArchAportTextBox)
        Me.Controls.Add(NomModeloLabel)
        Me.Controls.Add(Me.NomModeloTextBox)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NuevoProyecto"
        Me.ShowInTaskbar = False
        CType(Me.EscenarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents EscenarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EscenarioTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.EscenarioTableAdapter
    Friend WithEvents NomEscenarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Agnio1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumAgniosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArchTopoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathEscenarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ArchAportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomModeloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnExaminarAport As System.Windows.Forms.Button
    Friend WithEvents ArchivoAportaciones As System.Windows.Forms.OpenFileDialog

End Class
