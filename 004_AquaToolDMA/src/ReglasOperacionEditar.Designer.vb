<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReglasOperacionEditar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReglasOperacionEditar))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TAuxIAEmbalsesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQTDataSet = New AQTDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.dgElementos = New System.Windows.Forms.DataGridView()
        Me.GtCodEmbalse = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TAuxEscElemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodElementoE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEscenarioE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rbElemento2 = New System.Windows.Forms.RadioButton()
        Me.rbElemento1 = New System.Windows.Forms.RadioButton()
        Me.lblMesesAcumulados = New System.Windows.Forms.Label()
        Me.txtMesesAportacion = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.listMeses = New System.Windows.Forms.CheckedListBox()
        Me.Panel1 = New System.Windows.Forms.GroupBox()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.TAuxIAVolCoefBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.dgCurva = New System.Windows.Forms.DataGridView()
        Me.gtVolumen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gtCoeficiente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodElementoC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodEscenarioC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gtMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbTipo2 = New System.Windows.Forms.RadioButton()
        Me.rbTipo1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbCriterio4 = New System.Windows.Forms.RadioButton()
        Me.rbCriterio5 = New System.Windows.Forms.RadioButton()
        Me.rbCriterio3 = New System.Windows.Forms.RadioButton()
        Me.rbCriterio2 = New System.Windows.Forms.RadioButton()
        Me.rbCriterio1 = New System.Windows.Forms.RadioButton()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.TAuxIAEmbalsesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgElementos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAuxEscElemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.TAuxIAVolCoefBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCurva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.BindingNavigator1)
        Me.TabPage1.Controls.Add(Me.dgElementos)
        Me.TabPage1.Controls.Add(Me.rbElemento2)
        Me.TabPage1.Controls.Add(Me.rbElemento1)
        Me.TabPage1.Controls.Add(Me.lblMesesAcumulados)
        Me.TabPage1.Controls.Add(Me.txtMesesAportacion)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AccessibleDescription = Nothing
        Me.BindingNavigator1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.BackgroundImage = Nothing
        Me.BindingNavigator1.BindingSource = Me.TAuxIAEmbalsesBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.Font = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.AccessibleDescription = Nothing
        Me.BindingNavigatorAddNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.BackgroundImage = Nothing
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'TAuxIAEmbalsesBindingSource
        '
        Me.TAuxIAEmbalsesBindingSource.DataMember = "TAuxIAEmbalses"
        Me.TAuxIAEmbalsesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.AccessibleDescription = Nothing
        Me.BindingNavigatorCountItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.BackgroundImage = Nothing
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AccessibleDescription = Nothing
        Me.BindingNavigatorDeleteItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.BackgroundImage = Nothing
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveFirstItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMovePreviousItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.BackgroundImage = Nothing
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleDescription = Nothing
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveNextItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveLastItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'dgElementos
        '
        Me.dgElementos.AccessibleDescription = Nothing
        Me.dgElementos.AccessibleName = Nothing
        resources.ApplyResources(Me.dgElementos, "dgElementos")
        Me.dgElementos.AutoGenerateColumns = False
        Me.dgElementos.BackgroundImage = Nothing
        Me.dgElementos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgElementos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GtCodEmbalse, Me.CodElementoE, Me.CodEscenarioE})
        Me.dgElementos.DataSource = Me.TAuxIAEmbalsesBindingSource
        Me.dgElementos.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgElementos.Font = Nothing
        Me.dgElementos.Name = "dgElementos"
        '
        'GtCodEmbalse
        '
        Me.GtCodEmbalse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GtCodEmbalse.DataPropertyName = "gtCodEmbalse"
        Me.GtCodEmbalse.DataSource = Me.TAuxEscElemBindingSource
        Me.GtCodEmbalse.DisplayMember = "NomElem"
        resources.ApplyResources(Me.GtCodEmbalse, "GtCodEmbalse")
        Me.GtCodEmbalse.Name = "GtCodEmbalse"
        Me.GtCodEmbalse.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GtCodEmbalse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GtCodEmbalse.ValueMember = "CodElemento"
        '
        'TAuxEscElemBindingSource
        '
        Me.TAuxEscElemBindingSource.DataMember = "TAuxEscElem"
        Me.TAuxEscElemBindingSource.DataSource = Me.AQTDataSet
        '
        'CodElementoE
        '
        Me.CodElementoE.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.CodElementoE, "CodElementoE")
        Me.CodElementoE.Name = "CodElementoE"
        '
        'CodEscenarioE
        '
        Me.CodEscenarioE.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenarioE, "CodEscenarioE")
        Me.CodEscenarioE.Name = "CodEscenarioE"
        '
        'rbElemento2
        '
        Me.rbElemento2.AccessibleDescription = Nothing
        Me.rbElemento2.AccessibleName = Nothing
        resources.ApplyResources(Me.rbElemento2, "rbElemento2")
        Me.rbElemento2.BackgroundImage = Nothing
        Me.rbElemento2.Font = Nothing
        Me.rbElemento2.Name = "rbElemento2"
        Me.rbElemento2.TabStop = True
        Me.rbElemento2.UseVisualStyleBackColor = True
        '
        'rbElemento1
        '
        Me.rbElemento1.AccessibleDescription = Nothing
        Me.rbElemento1.AccessibleName = Nothing
        resources.ApplyResources(Me.rbElemento1, "rbElemento1")
        Me.rbElemento1.BackgroundImage = Nothing
        Me.rbElemento1.Font = Nothing
        Me.rbElemento1.Name = "rbElemento1"
        Me.rbElemento1.TabStop = True
        Me.rbElemento1.UseVisualStyleBackColor = True
        '
        'lblMesesAcumulados
        '
        Me.lblMesesAcumulados.AccessibleDescription = Nothing
        Me.lblMesesAcumulados.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMesesAcumulados, "lblMesesAcumulados")
        Me.lblMesesAcumulados.Font = Nothing
        Me.lblMesesAcumulados.Name = "lblMesesAcumulados"
        '
        'txtMesesAportacion
        '
        Me.txtMesesAportacion.AccessibleDescription = Nothing
        Me.txtMesesAportacion.AccessibleName = Nothing
        resources.ApplyResources(Me.txtMesesAportacion, "txtMesesAportacion")
        Me.txtMesesAportacion.BackgroundImage = Nothing
        Me.txtMesesAportacion.Font = Nothing
        Me.txtMesesAportacion.Name = "txtMesesAportacion"
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AccessibleDescription = Nothing
        Me.FlowLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackgroundImage = Nothing
        Me.FlowLayoutPanel1.Controls.Add(Me.listMeses)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel1.Font = Nothing
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'listMeses
        '
        Me.listMeses.AccessibleDescription = Nothing
        Me.listMeses.AccessibleName = Nothing
        resources.ApplyResources(Me.listMeses, "listMeses")
        Me.listMeses.BackgroundImage = Nothing
        Me.listMeses.Font = Nothing
        Me.listMeses.FormattingEnabled = True
        Me.listMeses.Items.AddRange(New Object() {resources.GetString("listMeses.Items"), resources.GetString("listMeses.Items1"), resources.GetString("listMeses.Items2"), resources.GetString("listMeses.Items3"), resources.GetString("listMeses.Items4"), resources.GetString("listMeses.Items5"), resources.GetString("listMeses.Items6"), resources.GetString("listMeses.Items7"), resources.GetString("listMeses.Items8"), resources.GetString("listMeses.Items9"), resources.GetString("listMeses.Items10"), resources.GetString("listMeses.Items11")})
        Me.listMeses.Name = "listMeses"
        Me.listMeses.ThreeDCheckBoxes = True
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.BindingNavigator2)
        Me.Panel1.Controls.Add(Me.dgCurva)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabStop = False
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AccessibleDescription = Nothing
        Me.BindingNavigator2.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigator2, "BindingNavigator2")
        Me.BindingNavigator2.BackgroundImage = Nothing
        Me.BindingNavigator2.BindingSource = Me.TAuxIAVolCoefBindingSource
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.Font = Nothing
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorAddNewItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorAddNewItem1, "BindingNavigatorAddNewItem1")
        Me.BindingNavigatorAddNewItem1.BackgroundImage = Nothing
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        '
        'TAuxIAVolCoefBindingSource
        '
        Me.TAuxIAVolCoefBindingSource.DataMember = "TAuxIAVolCoef"
        Me.TAuxIAVolCoefBindingSource.DataSource = Me.AQTDataSet
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorCountItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        Me.BindingNavigatorCountItem1.BackgroundImage = Nothing
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorDeleteItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorDeleteItem1, "BindingNavigatorDeleteItem1")
        Me.BindingNavigatorDeleteItem1.BackgroundImage = Nothing
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveFirstItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.BackgroundImage = Nothing
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorMovePreviousItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.BackgroundImage = Nothing
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleDescription = Nothing
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveNextItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.BackgroundImage = Nothing
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveLastItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.BackgroundImage = Nothing
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        '
        'dgCurva
        '
        Me.dgCurva.AccessibleDescription = Nothing
        Me.dgCurva.AccessibleName = Nothing
        resources.ApplyResources(Me.dgCurva, "dgCurva")
        Me.dgCurva.AutoGenerateColumns = False
        Me.dgCurva.BackgroundImage = Nothing
        Me.dgCurva.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCurva.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gtVolumen, Me.gtCoeficiente, Me.CodElementoC, Me.CodEscenarioC, Me.gtMes, Me.orden})
        Me.dgCurva.DataSource = Me.TAuxIAVolCoefBindingSource
        Me.dgCurva.Font = Nothing
        Me.dgCurva.Name = "dgCurva"
        '
        'gtVolumen
        '
        Me.gtVolumen.DataPropertyName = "gtVolumen"
        resources.ApplyResources(Me.gtVolumen, "gtVolumen")
        Me.gtVolumen.Name = "gtVolumen"
        '
        'gtCoeficiente
        '
        Me.gtCoeficiente.DataPropertyName = "gtCoeficiente"
        resources.ApplyResources(Me.gtCoeficiente, "gtCoeficiente")
        Me.gtCoeficiente.Name = "gtCoeficiente"
        '
        'CodElementoC
        '
        Me.CodElementoC.DataPropertyName = "CodElemento"
        resources.ApplyResources(Me.CodElementoC, "CodElementoC")
        Me.CodElementoC.Name = "CodElementoC"
        '
        'CodEscenarioC
        '
        Me.CodEscenarioC.DataPropertyName = "CodEscenario"
        resources.ApplyResources(Me.CodEscenarioC, "CodEscenarioC")
        Me.CodEscenarioC.Name = "CodEscenarioC"
        '
        'gtMes
        '
        Me.gtMes.DataPropertyName = "gtMes"
        resources.ApplyResources(Me.gtMes, "gtMes")
        Me.gtMes.Name = "gtMes"
        '
        'orden
        '
        Me.orden.DataPropertyName = "orden"
        resources.ApplyResources(Me.orden, "orden")
        Me.orden.Name = "orden"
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.rbTipo2)
        Me.GroupBox2.Controls.Add(Me.rbTipo1)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'rbTipo2
        '
        Me.rbTipo2.AccessibleDescription = Nothing
        Me.rbTipo2.AccessibleName = Nothing
        resources.ApplyResources(Me.rbTipo2, "rbTipo2")
        Me.rbTipo2.BackgroundImage = Nothing
        Me.rbTipo2.Font = Nothing
        Me.rbTipo2.Name = "rbTipo2"
        Me.rbTipo2.TabStop = True
        Me.rbTipo2.Tag = "2"
        Me.rbTipo2.UseVisualStyleBackColor = True
        '
        'rbTipo1
        '
        Me.rbTipo1.AccessibleDescription = Nothing
        Me.rbTipo1.AccessibleName = Nothing
        resources.ApplyResources(Me.rbTipo1, "rbTipo1")
        Me.rbTipo1.BackgroundImage = Nothing
        Me.rbTipo1.Font = Nothing
        Me.rbTipo1.Name = "rbTipo1"
        Me.rbTipo1.TabStop = True
        Me.rbTipo1.Tag = "1"
        Me.rbTipo1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.rbCriterio4)
        Me.GroupBox1.Controls.Add(Me.rbCriterio5)
        Me.GroupBox1.Controls.Add(Me.rbCriterio3)
        Me.GroupBox1.Controls.Add(Me.rbCriterio2)
        Me.GroupBox1.Controls.Add(Me.rbCriterio1)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'rbCriterio4
        '
        Me.rbCriterio4.AccessibleDescription = Nothing
        Me.rbCriterio4.AccessibleName = Nothing
        resources.ApplyResources(Me.rbCriterio4, "rbCriterio4")
        Me.rbCriterio4.BackgroundImage = Nothing
        Me.rbCriterio4.Font = Nothing
        Me.rbCriterio4.Name = "rbCriterio4"
        Me.rbCriterio4.Tag = "4"
        Me.rbCriterio4.UseVisualStyleBackColor = True
        '
        'rbCriterio5
        '
        Me.rbCriterio5.AccessibleDescription = Nothing
        Me.rbCriterio5.AccessibleName = Nothing
        resources.ApplyResources(Me.rbCriterio5, "rbCriterio5")
        Me.rbCriterio5.BackgroundImage = Nothing
        Me.rbCriterio5.Font = Nothing
        Me.rbCriterio5.Name = "rbCriterio5"
        Me.rbCriterio5.Tag = "5"
        Me.rbCriterio5.UseVisualStyleBackColor = True
        '
        'rbCriterio3
        '
        Me.rbCriterio3.AccessibleDescription = Nothing
        Me.rbCriterio3.AccessibleName = Nothing
        resources.ApplyResources(Me.rbCriterio3, "rbCriterio3")
        Me.rbCriterio3.BackgroundImage = Nothing
        Me.rbCriterio3.Font = Nothing
        Me.rbCriterio3.Name = "rbCriterio3"
        Me.rbCriterio3.Tag = "3"
        Me.rbCriterio3.UseVisualStyleBackColor = True
        '
        'rbCriterio2
        '
        Me.rbCriterio2.AccessibleDescription = Nothing
        Me.rbCriterio2.AccessibleName = Nothing
        resources.ApplyResources(Me.rbCriterio2, "rbCriterio2")
        Me.rbCriterio2.BackgroundImage = Nothing
        Me.rbCriterio2.Font = Nothing
        Me.rbCriterio2.Name = "rbCriterio2"
        Me.rbCriterio2.Tag = "2"
        Me.rbCriterio2.UseVisualStyleBackColor = True
        '
        'rbCriterio1
        '
        Me.rbCriterio1.AccessibleDescription = Nothing
        Me.rbCriterio1.AccessibleName = Nothing
        resources.ApplyResources(Me.rbCriterio1, "rbCriterio1")
        Me.rbCriterio1.BackgroundImage = Nothing
        Me.rbCriterio1.Font = Nothing
        Me.rbCriterio1.Name = "rbCriterio1"
        Me.rbCriterio1.Tag = "1"
        Me.rbCriterio1.UseVisualStyleBackColor = True
        '
        'lblNombre
        '
        Me.lblNombre.AccessibleDescription = Nothing
        Me.lblNombre.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNombre, "lblNombre")
        Me.lblNombre.Font = Nothing
        Me.lblNombre.Name = "lblNombre"
        '
        'txtNombre
        '
        Me.txtNombre.AccessibleDescription = Nothing
        Me.txtNombre.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNombre, "txtNombre")
        Me.txtNombre.BackgroundImage = Nothing
        Me.txtNombre.Font = Nothing
        Me.txtNombre.Name = "txtNombre"
        '
        'ReglasOperacionEditar
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReglasOperacionEditar"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.TAuxIAEmbalsesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgElementos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAuxEscElemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.TAuxIAVolCoefBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCurva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents rbElemento2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbElemento1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMesesAcumulados As System.Windows.Forms.Label
    Friend WithEvents txtMesesAportacion As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents listMeses As System.Windows.Forms.CheckedListBox
    Friend WithEvents Panel1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbTipo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTipo1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCriterio4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbCriterio5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbCriterio3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbCriterio2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbCriterio1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents TAuxIAEmbalsesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AQTDataSet As AQTDataSet
    Friend WithEvents TAuxEscElemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAuxIAVolCoefBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dgElementos As System.Windows.Forms.DataGridView
    Friend WithEvents dgCurva As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GtCodEmbalse As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CodElementoE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gtVolumen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gtCoeficiente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodElementoC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodEscenarioC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gtMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents orden As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
