<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CurvasModulacion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CurvasModulacion))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim AxisX2 As GraphicsServer.GSNet.Charting.AxisX = New GraphicsServer.GSNet.Charting.AxisX
        Dim AxisXPrime2 As GraphicsServer.GSNet.Charting.AxisXPrime = New GraphicsServer.GSNet.Charting.AxisXPrime
        Dim AxisY2 As GraphicsServer.GSNet.Charting.AxisY = New GraphicsServer.GSNet.Charting.AxisY
        Dim AxisYPrime2 As GraphicsServer.GSNet.Charting.AxisYPrime = New GraphicsServer.GSNet.Charting.AxisYPrime
        Dim SeriesDrawing14 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.btnAsignarCurva = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.AQTDataSet = New AquaToolDMA.AQTDataSet
        Me.dwCurva = New System.Windows.Forms.DataGridView
        Me.NomCurva = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OctDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NovDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DicDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FebDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JunDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JulDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AgoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Curva = New GraphicsServer.GSNet.Charting.GSNetWinChart
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwCurva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Curva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.btnNuevo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAsignarCurva, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 2, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'btnNuevo
        '
        Me.btnNuevo.AccessibleDescription = Nothing
        Me.btnNuevo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNuevo, "btnNuevo")
        Me.btnNuevo.BackgroundImage = Nothing
        Me.btnNuevo.Font = Nothing
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.UseVisualStyleBackColor = True
        '
        'btnAsignarCurva
        '
        Me.btnAsignarCurva.AccessibleDescription = Nothing
        Me.btnAsignarCurva.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAsignarCurva, "btnAsignarCurva")
        Me.btnAsignarCurva.BackgroundImage = Nothing
        Me.btnAsignarCurva.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnAsignarCurva.Font = Nothing
        Me.btnAsignarCurva.Name = "btnAsignarCurva"
        Me.btnAsignarCurva.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dwCurva
        '
        Me.dwCurva.AccessibleDescription = Nothing
        Me.dwCurva.AccessibleName = Nothing
        Me.dwCurva.AllowUserToAddRows = False
        Me.dwCurva.AllowUserToResizeColumns = False
        Me.dwCurva.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dwCurva, "dwCurva")
        Me.dwCurva.AutoGenerateColumns = False
        Me.dwCurva.BackgroundImage = Nothing
        Me.dwCurva.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCurva.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomCurva, Me.OctDataGridViewTextBoxColumn, Me.NovDataGridViewTextBoxColumn, Me.DicDataGridViewTextBoxColumn, Me.EneDataGridViewTextBoxColumn, Me.FebDataGridViewTextBoxColumn, Me.MarDataGridViewTextBoxColumn, Me.AbrDataGridViewTextBoxColumn, Me.MayDataGridViewTextBoxColumn, Me.JunDataGridViewTextBoxColumn, Me.JulDataGridViewTextBoxColumn, Me.AgoDataGridViewTextBoxColumn, Me.SepDataGridViewTextBoxColumn})
        Me.dwCurva.DataSource = Me.GridBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.Format = "g5"
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCurva.DefaultCellStyle = DataGridViewCellStyle10
        Me.dwCurva.Font = Nothing
        Me.dwCurva.MultiSelect = False
        Me.dwCurva.Name = "dwCurva"
        '
        'NomCurva
        '
        Me.NomCurva.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NomCurva.DataPropertyName = "NomCurva"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.NomCurva.DefaultCellStyle = DataGridViewCellStyle11
        Me.NomCurva.Frozen = True
        resources.ApplyResources(Me.NomCurva, "NomCurva")
        Me.NomCurva.Name = "NomCurva"
        Me.NomCurva.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OctDataGridViewTextBoxColumn
        '
        Me.OctDataGridViewTextBoxColumn.DataPropertyName = "oct"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "g5"
        Me.OctDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.OctDataGridViewTextBoxColumn, "OctDataGridViewTextBoxColumn")
        Me.OctDataGridViewTextBoxColumn.Name = "OctDataGridViewTextBoxColumn"
        Me.OctDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NovDataGridViewTextBoxColumn
        '
        Me.NovDataGridViewTextBoxColumn.DataPropertyName = "nov"
        resources.ApplyResources(Me.NovDataGridViewTextBoxColumn, "NovDataGridViewTextBoxColumn")
        Me.NovDataGridViewTextBoxColumn.Name = "NovDataGridViewTextBoxColumn"
        Me.NovDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DicDataGridViewTextBoxColumn
        '
        Me.DicDataGridViewTextBoxColumn.DataPropertyName = "dic"
        resources.ApplyResources(Me.DicDataGridViewTextBoxColumn, "DicDataGridViewTextBoxColumn")
        Me.DicDataGridViewTextBoxColumn.Name = "DicDataGridViewTextBoxColumn"
        Me.DicDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EneDataGridViewTextBoxColumn
        '
        Me.EneDataGridViewTextBoxColumn.DataPropertyName = "ene"
        resources.ApplyResources(Me.EneDataGridViewTextBoxColumn, "EneDataGridViewTextBoxColumn")
        Me.EneDataGridViewTextBoxColumn.Name = "EneDataGridViewTextBoxColumn"
        Me.EneDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FebDataGridViewTextBoxColumn
        '
        Me.FebDataGridViewTextBoxColumn.DataPropertyName = "feb"
        resources.ApplyResources(Me.FebDataGridViewTextBoxColumn, "FebDataGridViewTextBoxColumn")
        Me.FebDataGridViewTextBoxColumn.Name = "FebDataGridViewTextBoxColumn"
        Me.FebDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MarDataGridViewTextBoxColumn
        '
        Me.MarDataGridViewTextBoxColumn.DataPropertyName = "mar"
        resources.ApplyResources(Me.MarDataGridViewTextBoxColumn, "MarDataGridViewTextBoxColumn")
        Me.MarDataGridViewTextBoxColumn.Name = "MarDataGridViewTextBoxColumn"
        Me.MarDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AbrDataGridViewTextBoxColumn
        '
        Me.AbrDataGridViewTextBoxColumn.DataPropertyName = "abr"
        resources.ApplyResources(Me.AbrDataGridViewTextBoxColumn, "AbrDataGridViewTextBoxColumn")
        Me.AbrDataGridViewTextBoxColumn.Name = "AbrDataGridViewTextBoxColumn"
        Me.AbrDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MayDataGridViewTextBoxColumn
        '
        Me.MayDataGridViewTextBoxColumn.DataPropertyName = "may"
        resources.ApplyResources(Me.MayDataGridViewTextBoxColumn, "MayDataGridViewTextBoxColumn")
        Me.MayDataGridViewTextBoxColumn.Name = "MayDataGridViewTextBoxColumn"
        Me.MayDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'JunDataGridViewTextBoxColumn
        '
        Me.JunDataGridViewTextBoxColumn.DataPropertyName = "jun"
        resources.ApplyResources(Me.JunDataGridViewTextBoxColumn, "JunDataGridViewTextBoxColumn")
        Me.JunDataGridViewTextBoxColumn.Name = "JunDataGridViewTextBoxColumn"
        Me.JunDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'JulDataGridViewTextBoxColumn
        '
        Me.JulDataGridViewTextBoxColumn.DataPropertyName = "jul"
        resources.ApplyResources(Me.JulDataGridViewTextBoxColumn, "JulDataGridViewTextBoxColumn")
        Me.JulDataGridViewTextBoxColumn.Name = "JulDataGridViewTextBoxColumn"
        Me.JulDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AgoDataGridViewTextBoxColumn
        '
        Me.AgoDataGridViewTextBoxColumn.DataPropertyName = "ago"
        resources.ApplyResources(Me.AgoDataGridViewTextBoxColumn, "AgoDataGridViewTextBoxColumn")
        Me.AgoDataGridViewTextBoxColumn.Name = "AgoDataGridViewTextBoxColumn"
        Me.AgoDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SepDataGridViewTextBoxColumn
        '
        Me.SepDataGridViewTextBoxColumn.DataPropertyName = "sep"
        resources.ApplyResources(Me.SepDataGridViewTextBoxColumn, "SepDataGridViewTextBoxColumn")
        Me.SepDataGridViewTextBoxColumn.Name = "SepDataGridViewTextBoxColumn"
        Me.SepDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "MC_curvasModulacion"
        Me.GridBindingSource.DataSource = Me.AQTDataSet
        '
        'Curva
        '
        Me.Curva.AccessibleDescription = Nothing
        Me.Curva.AccessibleName = Nothing
        Me.Curva.AlternateContextMenu = Nothing
        resources.ApplyResources(Me.Curva, "Curva")
        Me.Curva.BackgroundImage = Nothing
        Me.Curva.Chart.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Curva.Chart.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Curva.Chart.ChartEventsToEnable.EnableChartMouseClickEvent = True
        Me.Curva.Chart.ChartTitle.Anchor = CType((((GraphicsServer.GSNet.Charting.GSAnchorStyles.Top Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Curva.Chart.ChartTitle.Background.Transparency = 100
        Me.Curva.Chart.ChartTitle.IsVisible = False
        Me.Curva.Chart.ChartTitle.Location = New System.Drawing.Point(6, 104)
        Me.Curva.Chart.ChartTitle.Size = New System.Drawing.Size(617, 15)
        Me.Curva.Chart.ChartTitle.Text = ""
        Me.Curva.Chart.ChartTitle.TextFormat.Font = New System.Drawing.Font("Arial", 2.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Curva.Chart.ChartTitle.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Curva.Chart.ChartTitle.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Curva.Chart.Grid.Anchor = CType(((((GraphicsServer.GSNet.Charting.GSAnchorStyles.Top Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Center), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Curva.Chart.Grid.Axis3DX.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsNone
        Me.Curva.Chart.Grid.Axis3DX.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DX.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DX.GridLinesOn = True
        CType(Me.Curva.Chart.Grid.Axis3DX, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickInterval = 1
        Me.Curva.Chart.Grid.Axis3DY.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        Me.Curva.Chart.Grid.Axis3DY.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DY.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DY.GridLinesOn = True
        Me.Curva.Chart.Grid.Axis3DY.LabelFormatMask = "#0."
        CType(Me.Curva.Chart.Grid.Axis3DY, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickCount = 5
        Me.Curva.Chart.Grid.Axis3DZ.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsNone
        Me.Curva.Chart.Grid.Axis3DZ.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DZ.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Axis3DZ.GridLinesOn = True
        Me.Curva.Chart.Grid.AxisAngular.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        Me.Curva.Chart.Grid.AxisAngular.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisAngular.GridLineEndRadius = -1
        Me.Curva.Chart.Grid.AxisAngular.GridLineStartRadius = -1
        Me.Curva.Chart.Grid.AxisAngular.LineWidth = 2
        Me.Curva.Chart.Grid.AxisBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.AxisBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.AxisBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisBackgroundEnabled = True
        Me.Curva.Chart.Grid.AxisFunnel.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisPie.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsNone
        Me.Curva.Chart.Grid.AxisPie.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisRadar.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        Me.Curva.Chart.Grid.AxisRadar.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisRadar.LineWidth = 2
        Me.Curva.Chart.Grid.AxisRadial.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        Me.Curva.Chart.Grid.AxisRadial.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.AxisRadial.LineWidth = 2
        AxisX2.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsNone
        AxisX2.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.gsLeftOrBottom
        AxisX2.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisX2.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisX2.GridLinesOn = True
        AxisX2.LabelFormatMask = ""
        AxisX2.LabelProperties.Font = New System.Drawing.Font("Arial", 8.0!)
        AxisX2.LabelProperties.TextTrimmingMode = System.Drawing.StringTrimming.EllipsisWord
        AxisX2.LineWidth = 2
        CType(AxisX2, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickInterval = 1
        AxisX2.Name = "Mes"
        Me.Curva.Chart.Grid.AxisX = AxisX2
        AxisXPrime2.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsNone
        AxisXPrime2.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisXPrime2.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisXPrime2.LineWidth = 2
        Me.Curva.Chart.Grid.AxisXPrime = AxisXPrime2
        AxisY2.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        AxisY2.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.gsLeftOrBottom
        AxisY2.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisY2.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisY2.GridLinesOn = True
        AxisY2.LabelFormatMask = "#0."
        AxisY2.LineWidth = 2
        CType(AxisY2, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickCount = 5
        Me.Curva.Chart.Grid.AxisY = AxisY2
        AxisYPrime2.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.gsOnZero
        AxisYPrime2.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisYPrime2.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        AxisYPrime2.LineWidth = 2
        Me.Curva.Chart.Grid.AxisYPrime = AxisYPrime2
        Me.Curva.Chart.Grid.Background.Transparency = 100
        Me.Curva.Chart.Grid.Cage.Outline.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallBack.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallBack.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallBack.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallBack.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallBack.IsVisible = True
        Me.Curva.Chart.Grid.Cage.WallBottom.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallBottom.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallBottom.IsVisible = True
        Me.Curva.Chart.Grid.Cage.WallFront.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallFront.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallFront.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallFront.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallFront.IsVisible = False
        Me.Curva.Chart.Grid.Cage.WallLeft.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallLeft.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallLeft.IsVisible = True
        Me.Curva.Chart.Grid.Cage.WallRight.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallRight.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallRight.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallRight.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallRight.IsVisible = False
        Me.Curva.Chart.Grid.Cage.WallThickness = 8
        Me.Curva.Chart.Grid.Cage.WallTop.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallTop.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Grid.Cage.WallTop.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Grid.Cage.WallTop.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Grid.Cage.WallTop.IsVisible = False
        Me.Curva.Chart.Grid.Location = New System.Drawing.Point(4, 3)
        Me.Curva.Chart.Grid.MarginAxisBottom = 27
        Me.Curva.Chart.Grid.MarginAxisRight = 15
        Me.Curva.Chart.Grid.MarginAxisTop = 10
        Me.Curva.Chart.Grid.Size = New System.Drawing.Size(628, 167)
        Me.Curva.Chart.Grid.SurfaceChart.SideWallsFill.Color = System.Drawing.Color.PaleGoldenrod
        Me.Curva.Chart.Legend.Anchor = CType((((GraphicsServer.GSNet.Charting.GSAnchorStyles.Top Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Curva.Chart.Legend.AutoTextColor = False
        Me.Curva.Chart.Legend.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.gsGradient
        Me.Curva.Chart.Legend.Background.GradientEndColor = System.Drawing.Color.White
        Me.Curva.Chart.Legend.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Legend.Border.BorderType = GraphicsServer.GSNet.Charting.BorderType.gsSimpleBorder
        Me.Curva.Chart.Legend.Border.SimpleColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Curva.Chart.Legend.Border.SimpleWidth = 2
        Me.Curva.Chart.Legend.DisplayHorizontal = True
        Me.Curva.Chart.Legend.IsVisible = False
        Me.Curva.Chart.Legend.Location = New System.Drawing.Point(0, 144)
        Me.Curva.Chart.Legend.Size = New System.Drawing.Size(628, 28)
        Me.Curva.Chart.Legend.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Curva.Chart.Legend.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Curva.Chart.RunTimeProperties.DisplaySeriesPage = False
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(157, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(230, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Curva.Chart.SeriesDefaults.MarkerLineThickness = 2.0!
        Me.Curva.Chart.SeriesDefaults.MarkerOutlineEnabled = False
        Me.Curva.Chart.SeriesDefaults.PaletteType = GraphicsServer.GSNet.Charting.PaletteType.PaletteFive
        SeriesDrawing14.LinesOn = True
        SeriesDrawing14.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.gsLinear1
        SeriesDrawing14.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.MarkerLine.Thickness = 2.0!
        SeriesDrawing14.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.gsMarkerLine_Cross
        SeriesDrawing14.SeriesName = "Curva"
        SeriesDrawing14.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesDrawing14.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.gsTriangle
        Me.Curva.Chart.SeriesDrawingList.Add(SeriesDrawing14)
        Me.Curva.Chart.Size = New System.Drawing.Size(628, 174)
        Me.Curva.Font = Nothing
        Me.Curva.Name = "Curva"
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Xinput, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue1, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue2, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue3, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue4, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue5, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue8, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue6, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YinputMultiValue7, Me.Curva.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Curva.Chart.ReconcileDataAndRecalcForCodeGen()
        '
        'CurvasModulacion
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.Curva)
        Me.Controls.Add(Me.dwCurva)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MinimizeBox = False
        Me.Name = "CurvasModulacion"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwCurva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Curva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents AQTDataSet As AquaToolDMA.AQTDataSet
    Friend WithEvents dwCurva As System.Windows.Forms.DataGridView
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents btnAsignarCurva As System.Windows.Forms.Button
    Friend WithEvents Curva As GraphicsServer.GSNet.Charting.GSNetWinChart
    Friend WithEvents NomCurva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OctDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NovDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DicDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FebDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JunDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JulDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
