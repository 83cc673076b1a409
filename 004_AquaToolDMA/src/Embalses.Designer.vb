Partial Class Embalse
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Embalse))
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(0, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(1, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(2, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(3, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(4, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(5, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(8, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(6, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries().BindComponent(CType(7, GraphicsServer.GSNet.SeriesData.SeriesComponent), Chart2.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Chart2.Chart.ReconcileDataAndRecalcForCodeGen()
        '
        'dwOptVolumenMinimo
        '
        Me.dwOptVolumenMinimo.AllowUserToAddRows = False
        Me.dwOptVolumenMinimo.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumenMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dwOptVolumenMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptVolumenMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptVolumenMinimo.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.dwOptVolumenMinimo, "dwOptVolumenMinimo")
        Me.dwOptVolumenMinimo.Name = "dwOptVolumenMinimo"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumenMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dwOptVolumenMinimo.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwOptVolumenMaximo
        '
        Me.dwOptVolumenMaximo.AllowUserToAddRows = False
        Me.dwOptVolumenMaximo.AllowUserToDeleteRows = False
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumenMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.dwOptVolumenMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptVolumenMaximo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptVolumenMaximo.DefaultCellStyle = DataGridViewCellStyle30
        Me.dwOptVolumenMaximo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        resources.ApplyResources(Me.dwOptVolumenMaximo, "dwOptVolumenMaximo")
        Me.dwOptVolumenMaximo.Name = "dwOptVolumenMaximo"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumenMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dwOptVolumenMaximo.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.dwOptVolumen)
        Me.TabPage9.Controls.Add(Me.dwOptSuperficie)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'dwOptVolumen
        '
        Me.dwOptVolumen.AllowUserToAddRows = False
        Me.dwOptVolumen.AllowUserToDeleteRows = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.dwOptVolumen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptVolumen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptVolumen.DefaultCellStyle = DataGridViewCellStyle33
        resources.ApplyResources(Me.dwOptVolumen, "dwOptVolumen")
        Me.dwOptVolumen.Name = "dwOptVolumen"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptVolumen.RowHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.dwOptVolumen.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "pVolumen"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwOptSuperficie
        '
        Me.dwOptSuperficie.AllowUserToAddRows = False
        Me.dwOptSuperficie.AllowUserToDeleteRows = False
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptSuperficie.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.dwOptSuperficie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptSuperficie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptSuperficie.DefaultCellStyle = DataGridViewCellStyle36
        resources.ApplyResources(Me.dwOptSuperficie, "dwOptSuperficie")
        Me.dwOptSuperficie.Name = "dwOptSuperficie"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptSuperficie.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.dwOptSuperficie.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "pSuperficie"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.dwOptTasaEvaporacion)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'dwOptTasaEvaporacion
        '
        Me.dwOptTasaEvaporacion.AllowUserToAddRows = False
        Me.dwOptTasaEvaporacion.AllowUserToDeleteRows = False
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptTasaEvaporacion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.dwOptTasaEvaporacion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwOptTasaEvaporacion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwOptTasaEvaporacion.DefaultCellStyle = DataGridViewCellStyle39
        resources.ApplyResources(Me.dwOptTasaEvaporacion, "dwOptTasaEvaporacion")
        Me.dwOptTasaEvaporacion.Name = "dwOptTasaEvaporacion"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwOptTasaEvaporacion.RowHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.dwOptTasaEvaporacion.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.btnAceptar, "btnAceptar")
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtNombre
        '
        resources.ApplyResources(Me.txtNombre, "txtNombre")
        Me.txtNombre.Name = "txtNombre"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Contaminante
        '
        Me.Contaminante.DataPropertyName = "Contaminante"
        resources.ApplyResources(Me.Contaminante, "Contaminante")
        Me.Contaminante.Name = "Contaminante"
        Me.Contaminante.ReadOnly = True
        '
        'Carga
        '
        Me.Carga.DataPropertyName = "carga"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "G5"
        Me.Carga.DefaultCellStyle = DataGridViewCellStyle41
        resources.ApplyResources(Me.Carga, "Carga")
        Me.Carga.Name = "Carga"
        '
        'RK_EstadisticasTableAdapter
        '
        Me.RK_EstadisticasTableAdapter.ClearBeforeFill = True
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pQMaxSueltas", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pNVertidos", True))
        Me.ComboBox1.DisplayMember = "NomElem"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.ValueMember = "CodElemento"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "NomElem"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.ValueMember = "CodElemento"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefC", True))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefB", True))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefA", True))
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pAccElemInfilt", True))
        Me.ComboBox3.DataSource = Me.AccElemBindingSource
        Me.ComboBox3.DisplayMember = "NOMBRE"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.ValueMember = "CODAcElem"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pCodAcuifInfilt", True))
        Me.ComboBox4.DataSource = Me.AcuiferosBindingSource
        Me.ComboBox4.DisplayMember = "NomElem"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.ValueMember = "CodElemento"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "gtNPrioridad", True))
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "aVInicial", True))
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pQMaxSueltas", True))
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'ComboBox9
        '
        Me.ComboBox9.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pNVertidos", True))
        Me.ComboBox9.DisplayMember = "NomElem"
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.ValueMember = "CodElemento"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'ComboBox10
        '
        Me.ComboBox10.DisplayMember = "NomElem"
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.ValueMember = "CodElemento"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.TextBox15)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.TextBox16)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.TextBox17)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.ComboBox11)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.ComboBox12)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefC", True))
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefB", True))
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefA", True))
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'ComboBox11
        '
        Me.ComboBox11.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pAccElemInfilt", True))
        Me.ComboBox11.DataSource = Me.AccElemBindingSource
        Me.ComboBox11.DisplayMember = "NOMBRE"
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.ValueMember = "CODAcElem"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'ComboBox12
        '
        Me.ComboBox12.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pCodAcuifInfilt", True))
        Me.ComboBox12.DataSource = Me.AcuiferosBindingSource
        Me.ComboBox12.DisplayMember = "NomElem"
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.ValueMember = "CodElemento"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "gtNPrioridad", True))
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "aVInicial", True))
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        '
        'tbToxicos
        '
        Me.tbToxicos.Controls.Add(Me.ConduccionToxicos1)
        resources.ApplyResources(Me.tbToxicos, "tbToxicos")
        Me.tbToxicos.Name = "tbToxicos"
        Me.tbToxicos.UseVisualStyleBackColor = True
        '
        'ConduccionToxicos1
        '
        Me.ConduccionToxicos1.Contaminantes = Nothing
        resources.ApplyResources(Me.ConduccionToxicos1, "ConduccionToxicos1")
        Me.ConduccionToxicos1.Name = "ConduccionToxicos1"
        Me.ConduccionToxicos1.Solidos = Nothing
        Me.ConduccionToxicos1.Toxicos = Nothing
        Me.ConduccionToxicos1.ToxicosInicial = Nothing
        '
        'Embalse
        '
        Me.AcceptButton = Me.btnAceptar
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Embalse"
        Me.ShowInTaskbar = False
        Me.TabControl1.ResumeLayout(False)
        Me.tbSimGes.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.tbSimgesDatosFisicos.ResumeLayout(False)
        Me.tbSimgesDatosFisicos.PerformLayout()
        CType(Me.EmbalsesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Filtraciones.ResumeLayout(False)
        Me.Filtraciones.PerformLayout()
        CType(Me.AccElemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcuiferosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwVolumenObjetivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwVolumenMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwVolumenMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.dwVolumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwSuperficie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwCota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.dwTasaEvaporacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCalidad.ResumeLayout(False)
        Me.tbCalidadDG.ResumeLayout(False)
        Me.tbDatosGenerales.ResumeLayout(False)
        Me.tbDatosGenerales.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MC_DGEmbalsesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbTemperatura.ResumeLayout(False)
        Me.tbTemperatura.PerformLayout()
        CType(Me.MCTemperaturaHipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbsEpilinion.ResumeLayout(False)
        Me.tbEpilinion.ResumeLayout(False)
        Me.tbEpilinion.PerformLayout()
        CType(Me.MCTemperaturaEpiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbHipolinion.ResumeLayout(False)
        Me.tbHipolinion.PerformLayout()
        Me.tbOxigeno.ResumeLayout(False)
        Me.tbOxigeno.PerformLayout()
        CType(Me.MCOxigenoDisueltoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOxigeno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbContaArbitrarios.ResumeLayout(False)
        CType(Me.dwContaArbitrarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCondIniciales.ResumeLayout(False)
        CType(Me.dwCondIniciales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbFlujo.ResumeLayout(False)
        Me.tbFlujo.PerformLayout()
        CType(Me.dwFlujo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSimRisk.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.dwCalcProb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RKEstadisticasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.dwRiesgoEmbalse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbOptiGes.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOptVolumenMinimo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOptVolumenMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.dwOptVolumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwOptSuperficie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.dwOptTasaEvaporacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tbToxicos.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
