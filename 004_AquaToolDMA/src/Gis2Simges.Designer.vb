<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gis2Simges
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gis2Simges))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.dGrid = New System.Windows.Forms.DataGridView
        Me.ElemGis = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CodEscenarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Elem = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Coef1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coef2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GistoSimGesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolCapas = New System.Windows.Forms.ToolStripComboBox
        Me.GistoSimGesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GistoSimGesTableAdapter = New AquaToolDMA.AQTDataSetTableAdapters.GistoSimGesTableAdapter
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GistoSimGesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.AccessibleDescription = Nothing
        Me.ToolStripContainer1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1, "ToolStripContainer1")
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.BottomToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.BottomToolStripPanel, "ToolStripContainer1.BottomToolStripPanel")
        Me.ToolStripContainer1.BottomToolStripPanel.Font = Nothing
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.ContentPanel.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.ContentPanel, "ToolStripContainer1.ContentPanel")
        Me.ToolStripContainer1.ContentPanel.BackgroundImage = Nothing
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.dGrid)
        Me.ToolStripContainer1.ContentPanel.Font = Nothing
        Me.ToolStripContainer1.Font = Nothing
        '
        'ToolStripContainer1.LeftToolStripPanel
        '
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.LeftToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.LeftToolStripPanel, "ToolStripContainer1.LeftToolStripPanel")
        Me.ToolStripContainer1.LeftToolStripPanel.Font = Nothing
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        '
        'ToolStripContainer1.RightToolStripPanel
        '
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.RightToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.RightToolStripPanel, "ToolStripContainer1.RightToolStripPanel")
        Me.ToolStripContainer1.RightToolStripPanel.Font = Nothing
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleDescription = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.AccessibleName = Nothing
        Me.ToolStripContainer1.TopToolStripPanel.BackgroundImage = Nothing
        resources.ApplyResources(Me.ToolStripContainer1.TopToolStripPanel, "ToolStripContainer1.TopToolStripPanel")
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        Me.ToolStripContainer1.TopToolStripPanel.Font = Nothing
        '
        'dGrid
        '
        Me.dGrid.AccessibleDescription = Nothing
        Me.dGrid.AccessibleName = Nothing
        Me.dGrid.AllowUserToAddRows = False
        Me.dGrid.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.dGrid, "dGrid")
        Me.dGrid.AutoGenerateColumns = False
        Me.dGrid.BackgroundImage = Nothing
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ElemGis, Me.CodEscenarioDataGridViewTextBoxColumn, Me.CapaDataGridViewTextBoxColumn, Me.Elem, Me.Coef1DataGridViewTextBoxColumn, Me.Coef2DataGridViewTextBoxColumn})
        Me.dGrid.DataSource = Me.GistoSimGesBindingSource
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dGrid.DefaultCellStyle = DataGridViewCellStyle13
        Me.dGrid.Font = Nothing
        Me.dGrid.Name = "dGrid"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dGrid.ShowCellErrors = False
        '
        'ElemGis
        '
        Me.ElemGis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ElemGis.DataPropertyName = "IdGis"
        Me.ElemGis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.ElemGis, "ElemGis")
        Me.ElemGis.Name = "ElemGis"
        Me.ElemGis.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ElemGis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CodEscenarioDataGridViewTextBoxColumn
        '
        Me.CodEscenarioDataGridViewTextBoxColumn.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenarioDataGridViewTextBoxColumn, "CodEscenarioDataGridViewTextBoxColumn")
        Me.CodEscenarioDataGridViewTextBoxColumn.Name = "CodEscenarioDataGridViewTextBoxColumn"
        '
        'CapaDataGridViewTextBoxColumn
        '
        Me.CapaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CapaDataGridViewTextBoxColumn.DataPropertyName = "Capa"
        resources.ApplyResources(Me.CapaDataGridViewTextBoxColumn, "CapaDataGridViewTextBoxColumn")
        Me.CapaDataGridViewTextBoxColumn.Name = "CapaDataGridViewTextBoxColumn"
        '
        'Elem
        '
        Me.Elem.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Elem.DataPropertyName = "CodElem"
        resources.ApplyResources(Me.Elem, "Elem")
        Me.Elem.Name = "Elem"
        Me.Elem.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Elem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Coef1DataGridViewTextBoxColumn
        '
        Me.Coef1DataGridViewTextBoxColumn.DataPropertyName = "Coef1"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Coef1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Coef1DataGridViewTextBoxColumn, "Coef1DataGridViewTextBoxColumn")
        Me.Coef1DataGridViewTextBoxColumn.Name = "Coef1DataGridViewTextBoxColumn"
        '
        'Coef2DataGridViewTextBoxColumn
        '
        Me.Coef2DataGridViewTextBoxColumn.DataPropertyName = "Coef2"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Coef2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Coef2DataGridViewTextBoxColumn, "Coef2DataGridViewTextBoxColumn")
        Me.Coef2DataGridViewTextBoxColumn.Name = "Coef2DataGridViewTextBoxColumn"
        '
        'GistoSimGesBindingSource
        '
        Me.GistoSimGesBindingSource.DataMember = "GistoSimGes"
        Me.GistoSimGesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolCapas, Me.GistoSimGesBindingNavigatorSaveItem})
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
        'ToolCapas
        '
        Me.ToolCapas.AccessibleDescription = Nothing
        Me.ToolCapas.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolCapas, "ToolCapas")
        Me.ToolCapas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolCapas.Name = "ToolCapas"
        '
        'GistoSimGesBindingNavigatorSaveItem
        '
        Me.GistoSimGesBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.GistoSimGesBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GistoSimGesBindingNavigatorSaveItem, "GistoSimGesBindingNavigatorSaveItem")
        Me.GistoSimGesBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.GistoSimGesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GistoSimGesBindingNavigatorSaveItem.Name = "GistoSimGesBindingNavigatorSaveItem"
        '
        'GistoSimGesTableAdapter
        '
        Me.GistoSimGesTableAdapter.ClearBeforeFill = True
        '
        'Gis2Simges
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Gis2Simges"
        Me.Opacity = 0.9
        Me.ShowInTaskbar = False
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        CType(Me.dGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GistoSimGesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolCapas As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents dGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents GistoSimGesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GistoSimGesTableAdapter As AquaToolDMA.AQTDataSetTableAdapters.GistoSimGesTableAdapter
    Friend WithEvents GistoSimGesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ElemGis As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CodEscenarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Elem As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Coef1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coef2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
