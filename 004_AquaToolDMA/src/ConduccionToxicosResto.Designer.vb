<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConduccionToxicosResto
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim CttDegrColAguaLabel As System.Windows.Forms.Label
        Dim VlcVolatilizacionLabel As System.Windows.Forms.Label
        Dim VlcDifusionLabel As System.Windows.Forms.Label
        Dim CttDegrSedimentoLabel As System.Windows.Forms.Label
        Dim ConcInicSedimentoLabel As System.Windows.Forms.Label
        Me.CttDegrColAguaTextBox = New System.Windows.Forms.TextBox
        Me.MCTX_ToxicosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.VlcVolatilizacionTextBox = New System.Windows.Forms.TextBox
        Me.VlcDifusionTextBox = New System.Windows.Forms.TextBox
        Me.CttDegrSedimentoTextBox = New System.Windows.Forms.TextBox
        Me.ConcInicSedimentoTextBox = New System.Windows.Forms.TextBox
        Me.MCTX_ToxicosTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.MCTX_ToxicosTableAdapter
        CttDegrColAguaLabel = New System.Windows.Forms.Label
        VlcVolatilizacionLabel = New System.Windows.Forms.Label
        VlcDifusionLabel = New System.Windows.Forms.Label
        CttDegrSedimentoLabel = New System.Windows.Forms.Label
        ConcInicSedimentoLabel = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.MCTX_ToxicosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CttDegrColAguaLabel
        '
        CttDegrColAguaLabel.AutoSize = True
        CttDegrColAguaLabel.Location = New System.Drawing.Point(3, 9)
        CttDegrColAguaLabel.Name = "CttDegrColAguaLabel"
        CttDegrColAguaLabel.Size = New System.Drawing.Size(264, 13)
        CttDegrColAguaLabel.TabIndex = 7
        CttDegrColAguaLabel.Text = "Constante de Degradación en columna de agua [d    ]:"
        '
        'VlcVolatilizacionLabel
        '
        VlcVolatilizacionLabel.AutoSize = True
        VlcVolatilizacionLabel.Location = New System.Drawing.Point(3, 35)
        VlcVolatilizacionLabel.Name = "VlcVolatilizacionLabel"
        VlcVolatilizacionLabel.Size = New System.Drawing.Size(163, 13)
        VlcVolatilizacionLabel.TabIndex = 9
        VlcVolatilizacionLabel.Text = "Velocidad de volatilización [m/d]:"
        '
        'VlcDifusionLabel
        '
        VlcDifusionLabel.AutoSize = True
        VlcDifusionLabel.Location = New System.Drawing.Point(3, 61)
        VlcDifusionLabel.Name = "VlcDifusionLabel"
        VlcDifusionLabel.Size = New System.Drawing.Size(139, 13)
        VlcDifusionLabel.TabIndex = 11
        VlcDifusionLabel.Text = "Velocidad de difusión [m/d]:"
        '
        'CttDegrSedimentoLabel
        '
        CttDegrSedimentoLabel.AutoSize = True
        CttDegrSedimentoLabel.Location = New System.Drawing.Point(3, 87)
        CttDegrSedimentoLabel.Name = "CttDegrSedimentoLabel"
        CttDegrSedimentoLabel.Size = New System.Drawing.Size(213, 13)
        CttDegrSedimentoLabel.TabIndex = 13
        CttDegrSedimentoLabel.Text = "Constante degradación en sedimento [d    ]:"
        '
        'ConcInicSedimentoLabel
        '
        ConcInicSedimentoLabel.AutoSize = True
        ConcInicSedimentoLabel.Location = New System.Drawing.Point(3, 113)
        ConcInicSedimentoLabel.Name = "ConcInicSedimentoLabel"
        ConcInicSedimentoLabel.Size = New System.Drawing.Size(209, 13)
        ConcInicSedimentoLabel.TabIndex = 15
        ConcInicSedimentoLabel.Text = "Concentración Inicial en sedimento [gr/m³]:"
        '
        'CttDegrColAguaTextBox
        '
        Me.CttDegrColAguaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_ToxicosBindingSource, "CttDegrColAgua", True))
        Me.CttDegrColAguaTextBox.Location = New System.Drawing.Point(270, 6)
        Me.CttDegrColAguaTextBox.Name = "CttDegrColAguaTextBox"
        Me.CttDegrColAguaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CttDegrColAguaTextBox.TabIndex = 8
        '
        'MCTX_ToxicosBindingSource
        '
        Me.MCTX_ToxicosBindingSource.DataMember = "MCTX_Toxicos"
        Me.MCTX_ToxicosBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VlcVolatilizacionTextBox
        '
        Me.VlcVolatilizacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_ToxicosBindingSource, "VlcVolatilizacion", True))
        Me.VlcVolatilizacionTextBox.Location = New System.Drawing.Point(270, 32)
        Me.VlcVolatilizacionTextBox.Name = "VlcVolatilizacionTextBox"
        Me.VlcVolatilizacionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VlcVolatilizacionTextBox.TabIndex = 10
        '
        'VlcDifusionTextBox
        '
        Me.VlcDifusionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_ToxicosBindingSource, "VlcDifusion", True))
        Me.VlcDifusionTextBox.Location = New System.Drawing.Point(270, 58)
        Me.VlcDifusionTextBox.Name = "VlcDifusionTextBox"
        Me.VlcDifusionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VlcDifusionTextBox.TabIndex = 12
        '
        'CttDegrSedimentoTextBox
        '
        Me.CttDegrSedimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_ToxicosBindingSource, "CttDegrSedimento", True))
        Me.CttDegrSedimentoTextBox.Location = New System.Drawing.Point(270, 84)
        Me.CttDegrSedimentoTextBox.Name = "CttDegrSedimentoTextBox"
        Me.CttDegrSedimentoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CttDegrSedimentoTextBox.TabIndex = 14
        '
        'ConcInicSedimentoTextBox
        '
        Me.ConcInicSedimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTX_ToxicosBindingSource, "ConcInicSedimento", True))
        Me.ConcInicSedimentoTextBox.Location = New System.Drawing.Point(270, 110)
        Me.ConcInicSedimentoTextBox.Name = "ConcInicSedimentoTextBox"
        Me.ConcInicSedimentoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ConcInicSedimentoTextBox.TabIndex = 16
        '
        'MCTX_ToxicosTableAdapter
        '
        Me.MCTX_ToxicosTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(194, 85)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(12, 9)
        Label1.TabIndex = 17
        Label1.Text = "-1"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(246, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(12, 9)
        Label2.TabIndex = 18
        Label2.Text = "-1"
        '
        'ConduccionToxicosResto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(CttDegrColAguaLabel)
        Me.Controls.Add(Me.CttDegrColAguaTextBox)
        Me.Controls.Add(VlcVolatilizacionLabel)
        Me.Controls.Add(Me.VlcVolatilizacionTextBox)
        Me.Controls.Add(VlcDifusionLabel)
        Me.Controls.Add(Me.VlcDifusionTextBox)
        Me.Controls.Add(CttDegrSedimentoLabel)
        Me.Controls.Add(Me.CttDegrSedimentoTextBox)
        Me.Controls.Add(ConcInicSedimentoLabel)
        Me.Controls.Add(Me.ConcInicSedimentoTextBox)
        Me.Name = "ConduccionToxicosResto"
        Me.Size = New System.Drawing.Size(383, 144)
        CType(Me.MCTX_ToxicosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CttDegrColAguaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VlcVolatilizacionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VlcDifusionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CttDegrSedimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConcInicSedimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents MCTX_ToxicosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCTX_ToxicosTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.MCTX_ToxicosTableAdapter

End Class
