<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpcionesSimRisk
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
        Dim RKMesInicioSimulacionLabel As System.Windows.Forms.Label
        Dim RKAnioInicioSimulacionLabel As System.Windows.Forms.Label
        Dim RKMesesSimulacionLabel As System.Windows.Forms.Label
        Dim RKNumeroSimulacionesLabel As System.Windows.Forms.Label
        Dim RKProbExcedenciaPunteoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpcionesSimRisk))
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.ArchivosSimulacionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RKMesInicioSimulacionTextBox = New System.Windows.Forms.TextBox
        Me.RKAnioInicioSimulacionTextBox = New System.Windows.Forms.TextBox
        Me.RKMesesSimulacionTextBox = New System.Windows.Forms.TextBox
        Me.RKNumeroSimulacionesTextBox = New System.Windows.Forms.TextBox
        Me.RKProbExcedenciaPunteoTextBox = New System.Windows.Forms.TextBox
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnVerDatosAportacionesPrevias = New System.Windows.Forms.Button
        Me.btnGenerar = New System.Windows.Forms.Button
        Me.btnVerArchivoGeneracion = New System.Windows.Forms.Button
        Me.btnObtenerTodasSeries = New System.Windows.Forms.Button
        Me.btnObtenerSerie = New System.Windows.Forms.Button
        Me.btnVerdatosSeriesGeneradas = New System.Windows.Forms.Button
        Me.btnVolumenesInicialesEmbalses = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        RKMesInicioSimulacionLabel = New System.Windows.Forms.Label
        RKAnioInicioSimulacionLabel = New System.Windows.Forms.Label
        RKMesesSimulacionLabel = New System.Windows.Forms.Label
        RKNumeroSimulacionesLabel = New System.Windows.Forms.Label
        RKProbExcedenciaPunteoLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArchivosSimulacionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RKMesInicioSimulacionLabel
        '
        resources.ApplyResources(RKMesInicioSimulacionLabel, "RKMesInicioSimulacionLabel")
        RKMesInicioSimulacionLabel.Name = "RKMesInicioSimulacionLabel"
        '
        'RKAnioInicioSimulacionLabel
        '
        resources.ApplyResources(RKAnioInicioSimulacionLabel, "RKAnioInicioSimulacionLabel")
        RKAnioInicioSimulacionLabel.Name = "RKAnioInicioSimulacionLabel"
        '
        'RKMesesSimulacionLabel
        '
        resources.ApplyResources(RKMesesSimulacionLabel, "RKMesesSimulacionLabel")
        RKMesesSimulacionLabel.Name = "RKMesesSimulacionLabel"
        '
        'RKNumeroSimulacionesLabel
        '
        resources.ApplyResources(RKNumeroSimulacionesLabel, "RKNumeroSimulacionesLabel")
        RKNumeroSimulacionesLabel.Name = "RKNumeroSimulacionesLabel"
        '
        'RKProbExcedenciaPunteoLabel
        '
        resources.ApplyResources(RKProbExcedenciaPunteoLabel, "RKProbExcedenciaPunteoLabel")
        RKProbExcedenciaPunteoLabel.Name = "RKProbExcedenciaPunteoLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Label4, "Label4")
        Label4.ForeColor = System.Drawing.Color.Silver
        Label4.Name = "Label4"
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArchivosSimulacionBindingSource
        '
        Me.ArchivosSimulacionBindingSource.DataMember = "ArchivosSimulacion"
        Me.ArchivosSimulacionBindingSource.DataSource = Me.AQTDataSet
        '
        'RKMesInicioSimulacionTextBox
        '
        Me.RKMesInicioSimulacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKMesInicioSimulacion", True))
        resources.ApplyResources(Me.RKMesInicioSimulacionTextBox, "RKMesInicioSimulacionTextBox")
        Me.RKMesInicioSimulacionTextBox.Name = "RKMesInicioSimulacionTextBox"
        '
        'RKAnioInicioSimulacionTextBox
        '
        Me.RKAnioInicioSimulacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKAnioInicioSimulacion", True))
        resources.ApplyResources(Me.RKAnioInicioSimulacionTextBox, "RKAnioInicioSimulacionTextBox")
        Me.RKAnioInicioSimulacionTextBox.Name = "RKAnioInicioSimulacionTextBox"
        '
        'RKMesesSimulacionTextBox
        '
        Me.RKMesesSimulacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKMesesSimulacion", True))
        resources.ApplyResources(Me.RKMesesSimulacionTextBox, "RKMesesSimulacionTextBox")
        Me.RKMesesSimulacionTextBox.Name = "RKMesesSimulacionTextBox"
        '
        'RKNumeroSimulacionesTextBox
        '
        Me.RKNumeroSimulacionesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKNumeroSimulaciones", True))
        resources.ApplyResources(Me.RKNumeroSimulacionesTextBox, "RKNumeroSimulacionesTextBox")
        Me.RKNumeroSimulacionesTextBox.Name = "RKNumeroSimulacionesTextBox"
        '
        'RKProbExcedenciaPunteoTextBox
        '
        Me.RKProbExcedenciaPunteoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKProbExcedenciaPunteo", True))
        resources.ApplyResources(Me.RKProbExcedenciaPunteoTextBox, "RKProbExcedenciaPunteoTextBox")
        Me.RKProbExcedenciaPunteoTextBox.Name = "RKProbExcedenciaPunteoTextBox"
        '
        'btnAceptar
        '
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnVerDatosAportacionesPrevias
        '
        resources.ApplyResources(Me.btnVerDatosAportacionesPrevias, "btnVerDatosAportacionesPrevias")
        Me.btnVerDatosAportacionesPrevias.Name = "btnVerDatosAportacionesPrevias"
        Me.btnVerDatosAportacionesPrevias.UseVisualStyleBackColor = True
        '
        'btnGenerar
        '
        resources.ApplyResources(Me.btnGenerar, "btnGenerar")
        Me.btnGenerar.Name = "btnGenerar"
        Me.ToolTip1.SetToolTip(Me.btnGenerar, resources.GetString("btnGenerar.ToolTip"))
        Me.btnGenerar.UseVisualStyleBackColor = True
        '
        'btnVerArchivoGeneracion
        '
        resources.ApplyResources(Me.btnVerArchivoGeneracion, "btnVerArchivoGeneracion")
        Me.btnVerArchivoGeneracion.Name = "btnVerArchivoGeneracion"
        Me.btnVerArchivoGeneracion.UseVisualStyleBackColor = True
        '
        'btnObtenerTodasSeries
        '
        resources.ApplyResources(Me.btnObtenerTodasSeries, "btnObtenerTodasSeries")
        Me.btnObtenerTodasSeries.Name = "btnObtenerTodasSeries"
        Me.btnObtenerTodasSeries.UseVisualStyleBackColor = True
        '
        'btnObtenerSerie
        '
        resources.ApplyResources(Me.btnObtenerSerie, "btnObtenerSerie")
        Me.btnObtenerSerie.Name = "btnObtenerSerie"
        Me.btnObtenerSerie.UseVisualStyleBackColor = True
        '
        'btnVerdatosSeriesGeneradas
        '
        resources.ApplyResources(Me.btnVerdatosSeriesGeneradas, "btnVerdatosSeriesGeneradas")
        Me.btnVerdatosSeriesGeneradas.Name = "btnVerdatosSeriesGeneradas"
        Me.ToolTip1.SetToolTip(Me.btnVerdatosSeriesGeneradas, resources.GetString("btnVerdatosSeriesGeneradas.ToolTip"))
        Me.btnVerdatosSeriesGeneradas.UseVisualStyleBackColor = True
        '
        'btnVolumenesInicialesEmbalses
        '
        resources.ApplyResources(Me.btnVolumenesInicialesEmbalses, "btnVolumenesInicialesEmbalses")
        Me.btnVolumenesInicialesEmbalses.Name = "btnVolumenesInicialesEmbalses"
        Me.ToolTip1.SetToolTip(Me.btnVolumenesInicialesEmbalses, resources.GetString("btnVolumenesInicialesEmbalses.ToolTip"))
        Me.btnVolumenesInicialesEmbalses.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Label2)
        Me.GroupBox4.Controls.Add(Me.RKMesesSimulacionTextBox)
        Me.GroupBox4.Controls.Add(RKMesesSimulacionLabel)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.RKAnioInicioSimulacionTextBox)
        Me.GroupBox4.Controls.Add(Label1)
        Me.GroupBox4.Controls.Add(RKAnioInicioSimulacionLabel)
        Me.GroupBox4.Controls.Add(Label3)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.RKMesInicioSimulacionTextBox)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(RKMesInicioSimulacionLabel)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnVerArchivoGeneracion)
        Me.TabPage1.Controls.Add(RKNumeroSimulacionesLabel)
        Me.TabPage1.Controls.Add(Me.btnVerDatosAportacionesPrevias)
        Me.TabPage1.Controls.Add(Me.RKNumeroSimulacionesTextBox)
        Me.TabPage1.Controls.Add(Me.btnGenerar)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Label4)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.btnObtenerTodasSeries)
        Me.TabPage2.Controls.Add(Me.RKProbExcedenciaPunteoTextBox)
        Me.TabPage2.Controls.Add(Me.btnObtenerSerie)
        Me.TabPage2.Controls.Add(RKProbExcedenciaPunteoLabel)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArchivosSimulacionBindingSource, "RKNumeroSimulaciones", True))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnVolumenesInicialesEmbalses)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TabControl1)
        Me.GroupBox3.Controls.Add(Me.btnVerdatosSeriesGeneradas)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'OpcionesSimRisk
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OpcionesSimRisk"
        Me.ShowInTaskbar = False
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArchivosSimulacionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents ArchivosSimulacionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RKMesInicioSimulacionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKAnioInicioSimulacionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKMesesSimulacionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKNumeroSimulacionesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKProbExcedenciaPunteoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnVerDatosAportacionesPrevias As System.Windows.Forms.Button
    Friend WithEvents btnGenerar As System.Windows.Forms.Button
    Friend WithEvents btnVerArchivoGeneracion As System.Windows.Forms.Button
    Friend WithEvents btnObtenerTodasSeries As System.Windows.Forms.Button
    Friend WithEvents btnObtenerSerie As System.Windows.Forms.Button
    Friend WithEvents btnVerdatosSeriesGeneradas As System.Windows.Forms.Button
    Friend WithEvents btnVolumenesInicialesEmbalses As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
