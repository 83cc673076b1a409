<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConduccionToxicosSedimentos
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
        Dim TxVlcSedimLabel As System.Windows.Forms.Label
        Dim TxVlcResuspLabel As System.Windows.Forms.Label
        Dim TxVlcCompacLabel As System.Windows.Forms.Label
        Dim TXDensSedimLabel As System.Windows.Forms.Label
        Dim TxPorosSedimLabel As System.Windows.Forms.Label
        Dim TxAltSedimLabel As System.Windows.Forms.Label
        Me.MCTX_SolidosSuspBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.TxVlcSedimTextBox = New System.Windows.Forms.TextBox
        Me.TxVlcResuspTextBox = New System.Windows.Forms.TextBox
        Me.TxVlcCompacTextBox = New System.Windows.Forms.TextBox
        Me.TXDensSedimTextBox = New System.Windows.Forms.TextBox
        Me.TxPorosSedimTextBox = New System.Windows.Forms.TextBox
        Me.TxAltSedimTextBox = New System.Windows.Forms.TextBox
        TxVlcSedimLabel = New System.Windows.Forms.Label
        TxVlcResuspLabel = New System.Windows.Forms.Label
        TxVlcCompacLabel = New System.Windows.Forms.Label
        TXDensSedimLabel = New System.Windows.Forms.Label
        TxPorosSedimLabel = New System.Windows.Forms.Label
        TxAltSedimLabel = New System.Windows.Forms.Label
        CType(Me.MCTX_SolidosSuspBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxVlcSedimLabel
        '
        TxVlcSedimLabel.AutoSize = True
        TxVlcSedimLabel.Location = New System.Drawing.Point(3, 9)
        TxVlcSedimLabel.Name = "TxVlcSedimLabel"
        TxVlcSedimLabel.Size = New System.Drawing.Size(158, 13)
        TxVlcSedimLabel.TabIndex = 5
        TxVlcSedimLabel.Text = "Velocidad Sedimentación [m/d]:"
        '
        'TxVlcResuspLabel
        '
        TxVlcResuspLabel.AutoSize = True
        TxVlcResuspLabel.Location = New System.Drawing.Point(3, 35)
        TxVlcResuspLabel.Name = "TxVlcResuspLabel"
        TxVlcResuspLabel.Size = New System.Drawing.Size(175, 13)
        TxVlcResuspLabel.TabIndex = 7
        TxVlcResuspLabel.Text = "Velocidad Resuspensión [mm/año]:"
        '
        'TxVlcCompacLabel
        '
        TxVlcCompacLabel.AutoSize = True
        TxVlcCompacLabel.Location = New System.Drawing.Point(3, 61)
        TxVlcCompacLabel.Name = "TxVlcCompacLabel"
        TxVlcCompacLabel.Size = New System.Drawing.Size(191, 13)
        TxVlcCompacLabel.TabIndex = 9
        TxVlcCompacLabel.Text = "Velocidad de Compactación [mm/año]:"
        '
        'TXDensSedimLabel
        '
        TXDensSedimLabel.AutoSize = True
        TXDensSedimLabel.Location = New System.Drawing.Point(3, 87)
        TXDensSedimLabel.Name = "TXDensSedimLabel"
        TXDensSedimLabel.Size = New System.Drawing.Size(160, 13)
        TXDensSedimLabel.TabIndex = 11
        TXDensSedimLabel.Text = "Densidad del sedimento [kg/m³]:"
        '
        'TxPorosSedimLabel
        '
        TxPorosSedimLabel.AutoSize = True
        TxPorosSedimLabel.Location = New System.Drawing.Point(3, 113)
        TxPorosSedimLabel.Name = "TxPorosSedimLabel"
        TxPorosSedimLabel.Size = New System.Drawing.Size(136, 13)
        TxPorosSedimLabel.TabIndex = 13
        TxPorosSedimLabel.Text = "Porosidad del Sedimento []:"
        '
        'TxAltSedimLabel
        '
        TxAltSedimLabel.AutoSize = True
        TxAltSedimLabel.Location = New System.Drawing.Point(3, 139)
        TxAltSedimLabel.Name = "TxAltSedimLabel"
        TxAltSedimLabel.Size = New System.Drawing.Size(154, 13)
        TxAltSedimLabel.TabIndex = 15
        TxAltSedimLabel.Text = "Altura del sedimento activo [m]:"
        '
        'MCTX_SolidosSuspBindingSource
        '
        Me.MCTX_SolidosSuspBindingSource.AllowNew = False
        Me.MCTX_SolidosSuspBindingSource.DataMember = "MCTX_SolidosSusp"
        Me.MCTX_SolidosSuspBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxVlcSedimTextBox
        '
        Me.TxVlcSedimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TxVlcSedim", True))
        Me.TxVlcSedimTextBox.Location = New System.Drawing.Point(200, 6)
        Me.TxVlcSedimTextBox.Name = "TxVlcSedimTextBox"
        Me.TxVlcSedimTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TxVlcSedimTextBox.TabIndex = 6
        '
        'TxVlcResuspTextBox
        '
        Me.TxVlcResuspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TxVlcResusp", True))
        Me.TxVlcResuspTextBox.Location = New System.Drawing.Point(200, 32)
        Me.TxVlcResuspTextBox.Name = "TxVlcResuspTextBox"
        Me.TxVlcResuspTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TxVlcResuspTextBox.TabIndex = 8
        '
        'TxVlcCompacTextBox
        '
        Me.TxVlcCompacTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TxVlcCompac", True))
        Me.TxVlcCompacTextBox.Location = New System.Drawing.Point(200, 58)
        Me.TxVlcCompacTextBox.Name = "TxVlcCompacTextBox"
        Me.TxVlcCompacTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TxVlcCompacTextBox.TabIndex = 10
        '
        'TXDensSedimTextBox
        '
        Me.TXDensSedimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TXDensSedim", True))
        Me.TXDensSedimTextBox.Location = New System.Drawing.Point(200, 84)
        Me.TXDensSedimTextBox.Name = "TXDensSedimTextBox"
        Me.TXDensSedimTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TXDensSedimTextBox.TabIndex = 12
        '
        'TxPorosSedimTextBox
        '
        Me.TxPorosSedimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TxPorosSedim", True))
        Me.TxPorosSedimTextBox.Location = New System.Drawing.Point(200, 110)
        Me.TxPorosSedimTextBox.Name = "TxPorosSedimTextBox"
        Me.TxPorosSedimTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TxPorosSedimTextBox.TabIndex = 14
        '
        'TxAltSedimTextBox
        '
        Me.TxAltSedimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_SolidosSuspBindingSource, "TxAltSedim", True))
        Me.TxAltSedimTextBox.Location = New System.Drawing.Point(200, 136)
        Me.TxAltSedimTextBox.Name = "TxAltSedimTextBox"
        Me.TxAltSedimTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TxAltSedimTextBox.TabIndex = 16
        '
        'ConduccionToxicosSedimentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(TxVlcSedimLabel)
        Me.Controls.Add(Me.TxVlcSedimTextBox)
        Me.Controls.Add(TxVlcResuspLabel)
        Me.Controls.Add(Me.TxVlcResuspTextBox)
        Me.Controls.Add(TxVlcCompacLabel)
        Me.Controls.Add(Me.TxVlcCompacTextBox)
        Me.Controls.Add(TXDensSedimLabel)
        Me.Controls.Add(Me.TXDensSedimTextBox)
        Me.Controls.Add(TxPorosSedimLabel)
        Me.Controls.Add(Me.TxPorosSedimTextBox)
        Me.Controls.Add(TxAltSedimLabel)
        Me.Controls.Add(Me.TxAltSedimTextBox)
        Me.Name = "ConduccionToxicosSedimentos"
        Me.Size = New System.Drawing.Size(311, 164)
        CType(Me.MCTX_SolidosSuspBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MCTX_SolidosSuspBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TxVlcSedimTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxVlcResuspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxVlcCompacTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TXDensSedimTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxPorosSedimTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxAltSedimTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
End Class
