Partial Public Class Embalse
    Inherits System.Windows.Forms.Form

    ' <summary>
    ' Metodo que crea las propiedades del formulario
    ' </summary>
    ' <remarks></remarks>
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Embalse))

        Dim ChartAxisX As GraphicsServer.GSNet.Charting.AxisX = New GraphicsServer.GSNet.Charting.AxisX

        Dim ChartAxisXPrime As GraphicsServer.GSNet.Charting.AxisXPrime = New GraphicsServer.GSNet.Charting.AxisXPrime

        Dim ChartAxisY As GraphicsServer.GSNet.Charting.AxisY = New GraphicsServer.GSNet.Charting.AxisY

        Dim ChartAxisYPrime As GraphicsServer.GSNet.Charting.AxisYPrime = New GraphicsServer.GSNet.Charting.AxisYPrime

        Dim ChartSeriesDrawing9 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing


        Dim ChartSeriesDrawing10 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing

        Dim ChartSeriesDrawing11 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing


        Dim ChartSeriesDrawing15 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing16 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing17 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing


        Dim ChartSeriesDrawing29 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing

        Dim ChartSeriesDrawing47 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing48 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing49 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing50 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing51 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing52 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim ChartSeriesDrawing53 As GraphicsServer.GSNet.Charting.SeriesDrawing = New GraphicsServer.GSNet.Charting.SeriesDrawing
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim CoefIntercCalorLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim TempBaseLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim DispEpiHipoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim NumCurvaDispLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim FracEpiVIniLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim IntTpoCalculoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim FracQentEpiLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim NcQentEpiLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim FracQsalEpiLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim NcQsalEpiLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim ValTermoclinaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim NcTermoclinaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2VelViento As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2Nubosidad As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2HumRel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2TempAire As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2RadSolar As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim lblM2AtenLum As System.Windows.Forms.Label = New System.Windows.Forms.Label
        '
        'CoefIntercCalorLabel
        '
        resources.ApplyResources(CoefIntercCalorLabel, "CoefIntercCalorLabel")
        CoefIntercCalorLabel.Name = "CoefIntercCalorLabel"
        '
        'TempBaseLabel
        '
        resources.ApplyResources(TempBaseLabel, "TempBaseLabel")
        TempBaseLabel.Name = "TempBaseLabel"
        '
        'Label18
        '
        resources.ApplyResources(Label18, "Label18")
        Label18.Name = "Label18"
        '
        'DispEpiHipoLabel
        '
        resources.ApplyResources(DispEpiHipoLabel, "DispEpiHipoLabel")
        DispEpiHipoLabel.Name = "DispEpiHipoLabel"
        '
        'NumCurvaDispLabel
        '
        resources.ApplyResources(NumCurvaDispLabel, "NumCurvaDispLabel")
        NumCurvaDispLabel.Name = "NumCurvaDispLabel"
        '
        'FracEpiVIniLabel
        '
        resources.ApplyResources(FracEpiVIniLabel, "FracEpiVIniLabel")
        FracEpiVIniLabel.Name = "FracEpiVIniLabel"
        '
        'IntTpoCalculoLabel
        '
        resources.ApplyResources(IntTpoCalculoLabel, "IntTpoCalculoLabel")
        IntTpoCalculoLabel.Name = "IntTpoCalculoLabel"
        '
        'FracQentEpiLabel
        '
        resources.ApplyResources(FracQentEpiLabel, "FracQentEpiLabel")
        FracQentEpiLabel.Name = "FracQentEpiLabel"
        '
        'NcQentEpiLabel
        '
        resources.ApplyResources(NcQentEpiLabel, "NcQentEpiLabel")
        NcQentEpiLabel.Name = "NcQentEpiLabel"
        '
        'FracQsalEpiLabel
        '
        resources.ApplyResources(FracQsalEpiLabel, "FracQsalEpiLabel")
        FracQsalEpiLabel.Name = "FracQsalEpiLabel"
        '
        'NcQsalEpiLabel
        '
        resources.ApplyResources(NcQsalEpiLabel, "NcQsalEpiLabel")
        NcQsalEpiLabel.Name = "NcQsalEpiLabel"
        '
        'ValTermoclinaLabel
        '
        resources.ApplyResources(ValTermoclinaLabel, "ValTermoclinaLabel")
        ValTermoclinaLabel.Name = "ValTermoclinaLabel"
        '
        'NcTermoclinaLabel
        '
        resources.ApplyResources(NcTermoclinaLabel, "NcTermoclinaLabel")
        NcTermoclinaLabel.Name = "NcTermoclinaLabel"
        '
        'lblM2VelViento
        '
        resources.ApplyResources(lblM2VelViento, "lblM2VelViento")
        lblM2VelViento.Name = "lblM2VelViento"
        '
        'lblM2Nubosidad
        '
        resources.ApplyResources(lblM2Nubosidad, "lblM2Nubosidad")
        lblM2Nubosidad.Name = "lblM2Nubosidad"
        '
        'lblM2HumRel
        '
        resources.ApplyResources(lblM2HumRel, "lblM2HumRel")
        lblM2HumRel.Name = "lblM2HumRel"
        '
        'lblM2TempAire
        '
        resources.ApplyResources(lblM2TempAire, "lblM2TempAire")
        lblM2TempAire.Name = "lblM2TempAire"
        '
        'lblM2RadSolar
        '
        resources.ApplyResources(lblM2RadSolar, "lblM2RadSolar")
        lblM2RadSolar.Name = "lblM2RadSolar"
        '
        'lblM2AtenLum
        '
        resources.ApplyResources(lblM2AtenLum, "lblM2AtenLum")
        lblM2AtenLum.Name = "lblM2AtenLum"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbSimGes)
        Me.TabControl1.Controls.Add(Me.tbCalidad)
        Me.TabControl1.Controls.Add(Me.tbSimRisk)
        Me.TabControl1.Controls.Add(Me.tbOptiGes)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tbSimGes
        '
        Me.tbSimGes.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.tbSimGes, "tbSimGes")
        Me.tbSimGes.Name = "tbSimGes"
        Me.tbSimGes.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.tbSimgesDatosFisicos)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'tbSimgesDatosFisicos
        '
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Label12)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.txtpQMaxSueltas)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Label11)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.cmbNudoVertidos)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Label9)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.cmbAportacion)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Filtraciones)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Label3)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.Label4)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.txtgtNPrioridad)
        Me.tbSimgesDatosFisicos.Controls.Add(Me.txtaVInicial)
        resources.ApplyResources(Me.tbSimgesDatosFisicos, "tbSimgesDatosFisicos")
        Me.tbSimgesDatosFisicos.Name = "tbSimgesDatosFisicos"
        Me.tbSimgesDatosFisicos.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'txtpQMaxSueltas
        '
        Me.txtpQMaxSueltas.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pQMaxSueltas", True))
        resources.ApplyResources(Me.txtpQMaxSueltas, "txtpQMaxSueltas")
        Me.txtpQMaxSueltas.Name = "txtpQMaxSueltas"
        '
        'EmbalsesBindingSource
        '
        Me.EmbalsesBindingSource.DataMember = "Embalses"
        Me.EmbalsesBindingSource.DataSource = Me.AQTDataSet
        '
        'AQTDataSet
        '
        Me.AQTDataSet.DataSetName = "AQTDataSet"
        Me.AQTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'cmbNudoVertidos
        '
        Me.cmbNudoVertidos.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pNVertidos", True))
        Me.cmbNudoVertidos.DisplayMember = "NomElem"
        Me.cmbNudoVertidos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNudoVertidos.FormattingEnabled = True
        resources.ApplyResources(Me.cmbNudoVertidos, "cmbNudoVertidos")
        Me.cmbNudoVertidos.Name = "cmbNudoVertidos"
        Me.cmbNudoVertidos.ValueMember = "CodElemento"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'cmbAportacion
        '
        Me.cmbAportacion.DisplayMember = "NomElem"
        Me.cmbAportacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAportacion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAportacion, "cmbAportacion")
        Me.cmbAportacion.Name = "cmbAportacion"
        Me.cmbAportacion.ValueMember = "CodElemento"
        '
        'Filtraciones
        '
        Me.Filtraciones.Controls.Add(Me.Label8)
        Me.Filtraciones.Controls.Add(Me.txtCoefC)
        Me.Filtraciones.Controls.Add(Me.Label7)
        Me.Filtraciones.Controls.Add(Me.txtCoefB)
        Me.Filtraciones.Controls.Add(Me.Label6)
        Me.Filtraciones.Controls.Add(Me.txtCoefA)
        Me.Filtraciones.Controls.Add(Me.Label5)
        Me.Filtraciones.Controls.Add(Me.cmbAcciones)
        Me.Filtraciones.Controls.Add(Me.Label2)
        Me.Filtraciones.Controls.Add(Me.cmbAcuiferos)
        resources.ApplyResources(Me.Filtraciones, "Filtraciones")
        Me.Filtraciones.Name = "Filtraciones"
        Me.Filtraciones.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtCoefC
        '
        Me.txtCoefC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefC", True))
        resources.ApplyResources(Me.txtCoefC, "txtCoefC")
        Me.txtCoefC.Name = "txtCoefC"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'txtCoefB
        '
        Me.txtCoefB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefB", True))
        resources.ApplyResources(Me.txtCoefB, "txtCoefB")
        Me.txtCoefB.Name = "txtCoefB"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'txtCoefA
        '
        Me.txtCoefA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "pInfCoefA", True))
        resources.ApplyResources(Me.txtCoefA, "txtCoefA")
        Me.txtCoefA.Name = "txtCoefA"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'cmbAcciones
        '
        Me.cmbAcciones.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pAccElemInfilt", True))
        Me.cmbAcciones.DataSource = Me.AccElemBindingSource
        Me.cmbAcciones.DisplayMember = "NOMBRE"
        Me.cmbAcciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcciones.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcciones, "cmbAcciones")
        Me.cmbAcciones.Name = "cmbAcciones"
        Me.cmbAcciones.ValueMember = "CODAcElem"
        '
        'AccElemBindingSource
        '
        Me.AccElemBindingSource.AllowNew = True
        Me.AccElemBindingSource.DataMember = "TAuxAccElem"
        Me.AccElemBindingSource.DataSource = Me.AQTDataSet
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'cmbAcuiferos
        '
        Me.cmbAcuiferos.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.EmbalsesBindingSource, "pCodAcuifInfilt", True))
        Me.cmbAcuiferos.DataSource = Me.AcuiferosBindingSource
        Me.cmbAcuiferos.DisplayMember = "NomElem"
        Me.cmbAcuiferos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcuiferos.FormattingEnabled = True
        resources.ApplyResources(Me.cmbAcuiferos, "cmbAcuiferos")
        Me.cmbAcuiferos.Name = "cmbAcuiferos"
        Me.cmbAcuiferos.ValueMember = "CodElemento"
        '
        'AcuiferosBindingSource
        '
        Me.AcuiferosBindingSource.AllowNew = False
        Me.AcuiferosBindingSource.DataMember = "TAuxEscElem"
        Me.AcuiferosBindingSource.DataSource = Me.AQTDataSet
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'txtgtNPrioridad
        '
        Me.txtgtNPrioridad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "gtNPrioridad", True))
        resources.ApplyResources(Me.txtgtNPrioridad, "txtgtNPrioridad")
        Me.txtgtNPrioridad.Name = "txtgtNPrioridad"
        '
        'txtaVInicial
        '
        Me.txtaVInicial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmbalsesBindingSource, "aVInicial", True))
        resources.ApplyResources(Me.txtaVInicial, "txtaVInicial")
        Me.txtaVInicial.Name = "txtaVInicial"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Chart1)
        Me.TabPage3.Controls.Add(Me.dwVolumenObjetivo)
        Me.TabPage3.Controls.Add(Me.dwVolumenMinimo)
        Me.TabPage3.Controls.Add(Me.dwVolumenMaximo)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        Me.Chart1.AlternateContextMenu = Nothing
        Me.Chart1.Chart.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Chart1.Chart.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.Chart1.Chart.ChartEventsToEnable.EnableChartMouseClickEvent = True
        Me.Chart1.Chart.ChartTitle.Anchor = CType(((GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart1.Chart.ChartTitle.Background.Transparency = 100
        Me.Chart1.Chart.ChartTitle.IsVisible = False
        Me.Chart1.Chart.ChartTitle.Location = New System.Drawing.Point(6, 222)
        Me.Chart1.Chart.ChartTitle.Size = New System.Drawing.Size(267, 15)
        Me.Chart1.Chart.ChartTitle.Text = "Chart Title"
        Me.Chart1.Chart.ChartTitle.TextFormat.Font = New System.Drawing.Font("Arial", 2.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Chart1.Chart.ChartTitle.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart1.Chart.ChartTitle.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart1.Chart.Grid.Anchor = CType((((GraphicsServer.GSNet.Charting.GSAnchorStyles.Top Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart1.Chart.Grid.Axis3DX.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.None
        Me.Chart1.Chart.Grid.Axis3DX.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DX.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DX.GridLinesOn = True
        CType(Me.Chart1.Chart.Grid.Axis3DX, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickInterval = 1.0R
        Me.Chart1.Chart.Grid.Axis3DY.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        Me.Chart1.Chart.Grid.Axis3DY.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DY.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DY.GridLinesOn = True
        Me.Chart1.Chart.Grid.Axis3DY.LabelFormatMask = "#0."
        CType(Me.Chart1.Chart.Grid.Axis3DY, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickCount = 5
        Me.Chart1.Chart.Grid.Axis3DZ.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.None
        Me.Chart1.Chart.Grid.Axis3DZ.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DZ.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Axis3DZ.GridLinesOn = True
        Me.Chart1.Chart.Grid.AxisAngular.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        Me.Chart1.Chart.Grid.AxisAngular.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisAngular.GridLineEndRadius = -1.0R
        Me.Chart1.Chart.Grid.AxisAngular.GridLineStartRadius = -1.0R
        Me.Chart1.Chart.Grid.AxisAngular.LineWidth = 2
        Me.Chart1.Chart.Grid.AxisBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.AxisBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.AxisBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisBackgroundEnabled = True
        Me.Chart1.Chart.Grid.AxisFunnel.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisPie.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.None
        Me.Chart1.Chart.Grid.AxisPie.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisRadar.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        Me.Chart1.Chart.Grid.AxisRadar.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisRadar.LineWidth = 2
        Me.Chart1.Chart.Grid.AxisRadial.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        Me.Chart1.Chart.Grid.AxisRadial.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.AxisRadial.LineWidth = 2
        ChartAxisX.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.None
        ChartAxisX.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.Low
        ChartAxisX.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisX.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisX.GridLinesOn = True
        ChartAxisX.LabelFormatMask = ""
        ChartAxisX.LabelProperties.Font = New System.Drawing.Font("Arial", 8.0!)
        ChartAxisX.LabelProperties.RotateAngle = 90.0!
        ChartAxisX.LabelProperties.TextTrimmingMode = System.Drawing.StringTrimming.EllipsisWord
        ChartAxisX.LineWidth = 2
        ChartAxisX.MajorTickInterval = 1.0R
        ChartAxisX.Name = "Mes"
        Me.Chart1.Chart.Grid.AxisX = ChartAxisX
        ChartAxisXPrime.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.None
        ChartAxisXPrime.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisXPrime.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisXPrime.LineWidth = 2
        Me.Chart1.Chart.Grid.AxisXPrime = ChartAxisXPrime
        ChartAxisY.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        ChartAxisY.AxisPosition = GraphicsServer.GSNet.Charting.AxisPositionType.Low
        ChartAxisY.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisY.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisY.GridLinesOn = True
        ChartAxisY.LabelFormatMask = "#0."
        ChartAxisY.LineWidth = 2
        CType(ChartAxisY, GraphicsServer.GSNet.Charting.AxisLinear).MajorTickCount = 5
        Me.Chart1.Chart.Grid.AxisY = ChartAxisY
        ChartAxisYPrime.AxisMode = GraphicsServer.GSNet.Charting.AxisMode.Single
        ChartAxisYPrime.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisYPrime.GridLineProperties.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartAxisYPrime.LineWidth = 2
        Me.Chart1.Chart.Grid.AxisYPrime = ChartAxisYPrime
        Me.Chart1.Chart.Grid.Background.Transparency = 100
        Me.Chart1.Chart.Grid.Cage.Outline.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallBack.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallBack.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallBack.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallBack.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallBack.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallBack.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallBack.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallBack.IsVisible = True
        Me.Chart1.Chart.Grid.Cage.WallBottom.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallBottom.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallBottom.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallBottom.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallBottom.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallBottom.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallBottom.IsVisible = True
        Me.Chart1.Chart.Grid.Cage.WallFront.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallFront.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallFront.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallFront.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallFront.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallFront.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallFront.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallFront.IsVisible = False
        Me.Chart1.Chart.Grid.Cage.WallLeft.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallLeft.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallLeft.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallLeft.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallLeft.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallLeft.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallLeft.IsVisible = True
        Me.Chart1.Chart.Grid.Cage.WallRight.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallRight.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallRight.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallRight.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallRight.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallRight.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallRight.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallRight.IsVisible = False
        Me.Chart1.Chart.Grid.Cage.WallThickness = 8
        Me.Chart1.Chart.Grid.Cage.WallTop.ExteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallTop.ExteriorBackground.Color = System.Drawing.Color.LightGray
        Me.Chart1.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallTop.ExteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallTop.ExteriorBackground.Transparency = 65
        Me.Chart1.Chart.Grid.Cage.WallTop.InteriorBackground.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Grid.Cage.WallTop.InteriorBackground.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Grid.Cage.WallTop.InteriorBackground.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Grid.Cage.WallTop.IsVisible = False
        Me.Chart1.Chart.Grid.Location = New System.Drawing.Point(4, 3)
        Me.Chart1.Chart.Grid.MarginAxisBottom = 65
        Me.Chart1.Chart.Grid.MarginAxisRight = 15
        Me.Chart1.Chart.Grid.MarginAxisTop = 10
        Me.Chart1.Chart.Grid.Size = New System.Drawing.Size(278, 259)
        Me.Chart1.Chart.Grid.SurfaceChart.SideWallsFill.Color = System.Drawing.Color.PaleGoldenrod
        Me.Chart1.Chart.Legend.Anchor = CType(((GraphicsServer.GSNet.Charting.GSAnchorStyles.Bottom Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Left) _
                    Or GraphicsServer.GSNet.Charting.GSAnchorStyles.Right), GraphicsServer.GSNet.Charting.GSAnchorStyles)
        Me.Chart1.Chart.Legend.AutoTextColor = False
        Me.Chart1.Chart.Legend.Background.BackgroundType = GraphicsServer.GSNet.Charting.BackgroundType.Gradient
        Me.Chart1.Chart.Legend.Background.GradientEndColor = System.Drawing.Color.White
        Me.Chart1.Chart.Legend.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Legend.Border.BorderType = GraphicsServer.GSNet.Charting.BorderType.Simple
        Me.Chart1.Chart.Legend.Border.SimpleColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Chart1.Chart.Legend.Border.SimpleWidth = 2
        Me.Chart1.Chart.Legend.DisplayHorizontal = True
        Me.Chart1.Chart.Legend.Location = New System.Drawing.Point(4, 260)
        Me.Chart1.Chart.Legend.Size = New System.Drawing.Size(278, 28)
        Me.Chart1.Chart.Legend.TextFormat.HorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart1.Chart.Legend.TextFormat.VerticalAlignment = System.Drawing.StringAlignment.Center
        Me.Chart1.Chart.RunTimeProperties.DisplaySeriesPage = False
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(157, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(230, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerColorList.Add(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer)))
        Me.Chart1.Chart.SeriesDefaults.MarkerLineThickness = 2.0!
        Me.Chart1.Chart.SeriesDefaults.MarkerOutlineEnabled = False
        Me.Chart1.Chart.SeriesDefaults.PaletteType = GraphicsServer.GSNet.Charting.PaletteType.Colorful
        ChartSeriesDrawing9.LinesOn = True
        ChartSeriesDrawing9.MarkerFill.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing9.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing9.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing9.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing9.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing9.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing9.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        ChartSeriesDrawing9.MarkerOutlineEnabled = True
        ChartSeriesDrawing9.SeriesName = "Series 1"
        ChartSeriesDrawing9.Symbol.Background.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing9.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing9.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing9.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing9.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing9.Symbol.PatternColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing9.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing10.LinesOn = True
        ChartSeriesDrawing10.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing10.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing10.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing10.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing10.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing10.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing10.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing10.MarkerOutlineEnabled = True
        ChartSeriesDrawing10.SeriesName = "Series 2"
        ChartSeriesDrawing10.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing10.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing10.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing10.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing10.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing10.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing10.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing11.LinesOn = True
        ChartSeriesDrawing11.MarkerFill.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing11.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing11.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing11.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing11.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing11.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing11.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        ChartSeriesDrawing11.MarkerOutlineEnabled = True
        ChartSeriesDrawing11.SeriesName = "Series 1"
        ChartSeriesDrawing11.Symbol.Background.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing11.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing11.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing11.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing11.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing11.Symbol.PatternColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing11.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing15.LinesOn = True
        ChartSeriesDrawing15.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing15.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing15.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing15.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing15.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing15.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing15.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing15.MarkerOutlineEnabled = True
        ChartSeriesDrawing15.SeriesName = "Series 2"
        ChartSeriesDrawing15.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing15.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing15.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing15.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing15.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing15.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing15.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing16.LinesOn = True
        ChartSeriesDrawing16.MarkerFill.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing16.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing16.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing16.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing16.MarkerFill.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing16.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing16.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(60, Byte), Integer))
        ChartSeriesDrawing16.MarkerOutlineEnabled = True
        ChartSeriesDrawing16.SeriesName = "Series 1"
        ChartSeriesDrawing16.Symbol.Background.Color = System.Drawing.Color.Crimson
        ChartSeriesDrawing16.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(90, Byte), Integer))
        ChartSeriesDrawing16.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(14, Byte), Integer), CType(CType(42, Byte), Integer))
        ChartSeriesDrawing16.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing16.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(30, Byte), Integer))
        ChartSeriesDrawing16.Symbol.PatternColor = System.Drawing.Color.Crimson
        ChartSeriesDrawing16.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing17.LinesOn = True
        ChartSeriesDrawing17.MarkerFill.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing17.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing17.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing17.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing17.MarkerFill.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing17.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing17.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing17.MarkerOutlineEnabled = True
        ChartSeriesDrawing17.SeriesName = "Series 2"
        ChartSeriesDrawing17.Symbol.Background.Color = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing17.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing17.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartSeriesDrawing17.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing17.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(128, Byte), Integer))
        ChartSeriesDrawing17.Symbol.PatternColor = System.Drawing.Color.DodgerBlue
        ChartSeriesDrawing17.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing29.LinesOn = True
        ChartSeriesDrawing29.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing29.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.MarkerOutlineEnabled = True
        ChartSeriesDrawing29.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing29.PieLabelLineLength = 20
        ChartSeriesDrawing29.SeriesName = "Series 1"
        ChartSeriesDrawing29.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing29.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing47.LinesOn = True
        ChartSeriesDrawing47.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(57, Byte), Integer))
        ChartSeriesDrawing47.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(26, Byte), Integer))
        ChartSeriesDrawing47.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing47.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(19, Byte), Integer))
        ChartSeriesDrawing47.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.MarkerOutlineEnabled = True
        ChartSeriesDrawing47.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing47.SeriesName = "Series 2"
        ChartSeriesDrawing47.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(57, Byte), Integer))
        ChartSeriesDrawing47.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(26, Byte), Integer))
        ChartSeriesDrawing47.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(19, Byte), Integer))
        ChartSeriesDrawing47.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(38, Byte), Integer))
        ChartSeriesDrawing47.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing48.LinesOn = True
        ChartSeriesDrawing48.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing48.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.MarkerOutlineEnabled = True
        ChartSeriesDrawing48.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing48.SeriesName = "Series 3"
        ChartSeriesDrawing48.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing48.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing49.LinesOn = True
        ChartSeriesDrawing49.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing49.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        ChartSeriesDrawing49.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.MarkerOutlineEnabled = True
        ChartSeriesDrawing49.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing49.SeriesName = "Series 2"
        ChartSeriesDrawing49.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        ChartSeriesDrawing49.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing49.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing50.LinesOn = True
        ChartSeriesDrawing50.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing50.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(36, Byte), Integer))
        ChartSeriesDrawing50.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.MarkerLine.Thickness = 2.0!
        ChartSeriesDrawing50.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing50.SeriesName = "Máximo"
        ChartSeriesDrawing50.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(36, Byte), Integer))
        ChartSeriesDrawing50.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(71, Byte), Integer))
        ChartSeriesDrawing50.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Circle
        ChartSeriesDrawing51.LinesOn = True
        ChartSeriesDrawing51.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing51.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        ChartSeriesDrawing51.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.MarkerLine.Thickness = 2.0!
        ChartSeriesDrawing51.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing51.SeriesName = "Objetivo"
        ChartSeriesDrawing51.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(77, Byte), Integer))
        ChartSeriesDrawing51.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        ChartSeriesDrawing51.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Square
        ChartSeriesDrawing52.LinesOn = True
        ChartSeriesDrawing52.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing52.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.MarkerLine.Thickness = 2.0!
        ChartSeriesDrawing52.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing52.SeriesName = "Mínimo"
        ChartSeriesDrawing52.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartSeriesDrawing52.Symbol.Shape = GraphicsServer.GSNet.Charting.SymbolShape.Triangle
        ChartSeriesDrawing53.LinesOn = True
        ChartSeriesDrawing53.MarkerFill.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.MarkerFill.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.MarkerFill.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.MarkerFill.GradientStyle = GraphicsServer.GSNet.Charting.GradientType.ForwardDiagonal
        ChartSeriesDrawing53.MarkerFill.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.MarkerFill.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        ChartSeriesDrawing53.MarkerLine.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.MarkerLine.Thickness = 2.0!
        ChartSeriesDrawing53.MarkerType = GraphicsServer.GSNet.Charting.MarkerType.Pie
        ChartSeriesDrawing53.SeriesName = "Series Name"
        ChartSeriesDrawing53.Symbol.Background.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.Symbol.Background.GradientEndColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.Symbol.Background.GradientStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.Symbol.Background.PatternBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        ChartSeriesDrawing53.Symbol.Background.PatternForegroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        ChartSeriesDrawing53.Symbol.PatternColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing9)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing10)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing11)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing15)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing16)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing17)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing29)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing47)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing48)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing49)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing50)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing51)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing52)
        Me.Chart1.Chart.SeriesDrawingList.Add(ChartSeriesDrawing53)
        Me.Chart1.Chart.Size = New System.Drawing.Size(278, 292)
        resources.ApplyResources(Me.Chart1, "Chart1")
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(0).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(1).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(2).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(3).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(4).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(5).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(6).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(7).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(8).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(9).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(10).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(11).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(12).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YStart, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.XEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.YEnd, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Scaling2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Size2, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.SeriesDrawingList.GetSeriesDrawing(13).GetSeries.BindComponent(GraphicsServer.GSNet.SeriesData.SeriesComponent.Color, Me.Chart1.Chart.OleDBConnect.OleDBDataProvider, "@userData")
        Me.Chart1.Chart.ReconcileDataAndRecalcForCodeGen()

        '
        'dwVolumenObjetivo
        '
        Me.dwVolumenObjetivo.AllowUserToAddRows = False
        Me.dwVolumenObjetivo.AllowUserToDeleteRows = False
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenObjetivo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dwVolumenObjetivo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwVolumenObjetivo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwVolumenObjetivo.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(Me.dwVolumenObjetivo, "dwVolumenObjetivo")
        Me.dwVolumenObjetivo.Name = "dwVolumenObjetivo"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenObjetivo.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dwVolumenObjetivo.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwVolumenMinimo
        '
        Me.dwVolumenMinimo.AllowUserToAddRows = False
        Me.dwVolumenMinimo.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenMinimo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dwVolumenMinimo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwVolumenMinimo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Minimo})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwVolumenMinimo.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.dwVolumenMinimo, "dwVolumenMinimo")
        Me.dwVolumenMinimo.Name = "dwVolumenMinimo"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenMinimo.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dwVolumenMinimo.RowHeadersVisible = False
        '
        'Minimo
        '
        Me.Minimo.DataPropertyName = "Valor"
        resources.ApplyResources(Me.Minimo, "Minimo")
        Me.Minimo.Name = "Minimo"
        Me.Minimo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwVolumenMaximo
        '
        Me.dwVolumenMaximo.AllowUserToAddRows = False
        Me.dwVolumenMaximo.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenMaximo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dwVolumenMaximo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwVolumenMaximo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaxMes, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwVolumenMaximo.DefaultCellStyle = DataGridViewCellStyle6
        Me.dwVolumenMaximo.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        resources.ApplyResources(Me.dwVolumenMaximo, "dwVolumenMaximo")
        Me.dwVolumenMaximo.Name = "dwVolumenMaximo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumenMaximo.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dwVolumenMaximo.RowHeadersVisible = False
        '
        'MaxMes
        '
        Me.MaxMes.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.MaxMes, "MaxMes")
        Me.MaxMes.Name = "MaxMes"
        Me.MaxMes.ReadOnly = True
        Me.MaxMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.dwVolumen)
        Me.TabPage4.Controls.Add(Me.dwSuperficie)
        Me.TabPage4.Controls.Add(Me.dwCota)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'dwVolumen
        '
        Me.dwVolumen.AllowUserToAddRows = False
        Me.dwVolumen.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dwVolumen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwVolumen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwVolumen.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.dwVolumen, "dwVolumen")
        Me.dwVolumen.Name = "dwVolumen"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwVolumen.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dwVolumen.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "pVolumen"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwSuperficie
        '
        Me.dwSuperficie.AllowUserToAddRows = False
        Me.dwSuperficie.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwSuperficie.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dwSuperficie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwSuperficie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwSuperficie.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.dwSuperficie, "dwSuperficie")
        Me.dwSuperficie.Name = "dwSuperficie"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwSuperficie.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dwSuperficie.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "pSuperficie"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dwCota
        '
        Me.dwCota.AllowUserToAddRows = False
        Me.dwCota.AllowUserToDeleteRows = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCota.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dwCota.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwCota.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwCota.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.dwCota, "dwCota")
        Me.dwCota.Name = "dwCota"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwCota.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.dwCota.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "pCota"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.cmbEvaporacion)
        Me.TabPage5.Controls.Add(Me.dwTasaEvaporacion)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'cmbEvaporacion
        '
        Me.cmbEvaporacion.DisplayMember = "NomElem"
        Me.cmbEvaporacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEvaporacion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbEvaporacion, "cmbEvaporacion")
        Me.cmbEvaporacion.Name = "cmbEvaporacion"
        Me.cmbEvaporacion.ValueMember = "CodElemento"
        '
        'dwTasaEvaporacion
        '
        Me.dwTasaEvaporacion.AllowUserToAddRows = False
        Me.dwTasaEvaporacion.AllowUserToDeleteRows = False
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwTasaEvaporacion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dwTasaEvaporacion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dwTasaEvaporacion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TasaMes, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dwTasaEvaporacion.DefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.dwTasaEvaporacion, "dwTasaEvaporacion")
        Me.dwTasaEvaporacion.Name = "dwTasaEvaporacion"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dwTasaEvaporacion.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.dwTasaEvaporacion.RowHeadersVisible = False
        '
        'TasaMes
        '
        Me.TasaMes.DataPropertyName = "NombreMes"
        resources.ApplyResources(Me.TasaMes, "TasaMes")
        Me.TasaMes.Name = "TasaMes"
        Me.TasaMes.ReadOnly = True
        Me.TasaMes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Valor"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbCalidad
        '
        Me.tbCalidad.Controls.Add(Me.tbCalidadDG)
        resources.ApplyResources(Me.tbCalidad, "tbCalidad")
        Me.tbCalidad.Name = "tbCalidad"
        Me.tbCalidad.UseVisualStyleBackColor = True
        '
        'tbCalidadDG
        '
        Me.tbCalidadDG.Controls.Add(Me.tbDatosGenerales)
        Me.tbCalidadDG.Controls.Add(Me.tbTemperatura)
        Me.tbCalidadDG.Controls.Add(Me.tbOxigeno)
        Me.tbCalidadDG.Controls.Add(Me.tbContaArbitrarios)
        Me.tbCalidadDG.Controls.Add(Me.tbCondIniciales)
        Me.tbCalidadDG.Controls.Add(Me.tbFlujo)
        Me.tbCalidadDG.Controls.Add(Me.tbToxicos)
        resources.ApplyResources(Me.tbCalidadDG, "tbCalidadDG")
        Me.tbCalidadDG.Name = "tbCalidadDG"
        Me.tbCalidadDG.SelectedIndex = 0
        '
        'tbDatosGenerales
        '
        resources.ApplyResources(Me.tbDatosGenerales, "tbDatosGenerales")
        Me.tbDatosGenerales.Controls.Add(Me.GroupBox1)
        Me.tbDatosGenerales.Controls.Add(Me.btnVarTermo)
        Me.tbDatosGenerales.Controls.Add(Me.btnSalEpi)
        Me.tbDatosGenerales.Controls.Add(Me.btnEntEpi)
        Me.tbDatosGenerales.Controls.Add(Me.btnDispersion)
        Me.tbDatosGenerales.Controls.Add(Me.cmbVarTermo)
        Me.tbDatosGenerales.Controls.Add(Me.cmbSalEpi)
        Me.tbDatosGenerales.Controls.Add(Me.cmbEntEpi)
        Me.tbDatosGenerales.Controls.Add(Me.cmbDispersion)
        Me.tbDatosGenerales.Controls.Add(DispEpiHipoLabel)
        Me.tbDatosGenerales.Controls.Add(Me.DispEpiHipoTextBox)
        Me.tbDatosGenerales.Controls.Add(NumCurvaDispLabel)
        Me.tbDatosGenerales.Controls.Add(FracEpiVIniLabel)
        Me.tbDatosGenerales.Controls.Add(Me.FracEpiVIniTextBox)
        Me.tbDatosGenerales.Controls.Add(IntTpoCalculoLabel)
        Me.tbDatosGenerales.Controls.Add(Me.IntTpoCalculoTextBox)
        Me.tbDatosGenerales.Controls.Add(FracQentEpiLabel)
        Me.tbDatosGenerales.Controls.Add(Me.FracQentEpiTextBox)
        Me.tbDatosGenerales.Controls.Add(NcQentEpiLabel)
        Me.tbDatosGenerales.Controls.Add(FracQsalEpiLabel)
        Me.tbDatosGenerales.Controls.Add(Me.FracQsalEpiTextBox)
        Me.tbDatosGenerales.Controls.Add(NcQsalEpiLabel)
        Me.tbDatosGenerales.Controls.Add(ValTermoclinaLabel)
        Me.tbDatosGenerales.Controls.Add(Me.ValTermoclinaTextBox)
        Me.tbDatosGenerales.Controls.Add(NcTermoclinaLabel)
        Me.tbDatosGenerales.Name = "tbDatosGenerales"
        Me.tbDatosGenerales.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkParciales)
        Me.GroupBox1.Controls.Add(Me.chkHipolimnion)
        Me.GroupBox1.Controls.Add(Me.chkEpilimnion)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'chkParciales
        '
        resources.ApplyResources(Me.chkParciales, "chkParciales")
        Me.chkParciales.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MC_DGEmbalsesBindingSource, "resParciales", True))
        Me.chkParciales.Name = "chkParciales"
        Me.chkParciales.UseVisualStyleBackColor = True
        '
        'MC_DGEmbalsesBindingSource
        '
        Me.MC_DGEmbalsesBindingSource.DataMember = "MC_DGEmbalses"
        Me.MC_DGEmbalsesBindingSource.DataSource = Me.AQTDataSet
        '
        'chkHipolimnion
        '
        resources.ApplyResources(Me.chkHipolimnion, "chkHipolimnion")
        Me.chkHipolimnion.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MC_DGEmbalsesBindingSource, "srHipolimnion", True))
        Me.chkHipolimnion.Name = "chkHipolimnion"
        Me.chkHipolimnion.UseVisualStyleBackColor = True
        '
        'chkEpilimnion
        '
        resources.ApplyResources(Me.chkEpilimnion, "chkEpilimnion")
        Me.chkEpilimnion.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MC_DGEmbalsesBindingSource, "srEpilimnion", True))
        Me.chkEpilimnion.Name = "chkEpilimnion"
        Me.chkEpilimnion.UseVisualStyleBackColor = True
        '
        'btnVarTermo
        '
        resources.ApplyResources(Me.btnVarTermo, "btnVarTermo")
        Me.btnVarTermo.Name = "btnVarTermo"
        Me.btnVarTermo.UseVisualStyleBackColor = True
        '
        'btnSalEpi
        '
        resources.ApplyResources(Me.btnSalEpi, "btnSalEpi")
        Me.btnSalEpi.Name = "btnSalEpi"
        Me.btnSalEpi.UseVisualStyleBackColor = True
        '
        'btnEntEpi
        '
        resources.ApplyResources(Me.btnEntEpi, "btnEntEpi")
        Me.btnEntEpi.Name = "btnEntEpi"
        Me.btnEntEpi.UseVisualStyleBackColor = True
        '
        'btnDispersion
        '
        resources.ApplyResources(Me.btnDispersion, "btnDispersion")
        Me.btnDispersion.Name = "btnDispersion"
        Me.btnDispersion.UseVisualStyleBackColor = True
        '
        'cmbVarTermo
        '
        Me.cmbVarTermo.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MC_DGEmbalsesBindingSource, "ncTermoclina", True))
        Me.cmbVarTermo.DisplayMember = "NomCurva"
        Me.cmbVarTermo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVarTermo.FormattingEnabled = True
        resources.ApplyResources(Me.cmbVarTermo, "cmbVarTermo")
        Me.cmbVarTermo.Name = "cmbVarTermo"
        Me.cmbVarTermo.ValueMember = "id"
        '
        'cmbSalEpi
        '
        Me.cmbSalEpi.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MC_DGEmbalsesBindingSource, "ncQsalEpi", True))
        Me.cmbSalEpi.DisplayMember = "NomCurva"
        Me.cmbSalEpi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSalEpi.FormattingEnabled = True
        resources.ApplyResources(Me.cmbSalEpi, "cmbSalEpi")
        Me.cmbSalEpi.Name = "cmbSalEpi"
        Me.cmbSalEpi.ValueMember = "id"
        '
        'cmbEntEpi
        '
        Me.cmbEntEpi.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MC_DGEmbalsesBindingSource, "ncQentEpi", True))
        Me.cmbEntEpi.DisplayMember = "NomCurva"
        Me.cmbEntEpi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEntEpi.FormattingEnabled = True
        resources.ApplyResources(Me.cmbEntEpi, "cmbEntEpi")
        Me.cmbEntEpi.Name = "cmbEntEpi"
        Me.cmbEntEpi.ValueMember = "id"
        '
        'cmbDispersion
        '
        Me.cmbDispersion.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MC_DGEmbalsesBindingSource, "NumCurvaDisp", True))
        Me.cmbDispersion.DisplayMember = "NomCurva"
        Me.cmbDispersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDispersion.FormattingEnabled = True
        resources.ApplyResources(Me.cmbDispersion, "cmbDispersion")
        Me.cmbDispersion.Name = "cmbDispersion"
        Me.cmbDispersion.ValueMember = "id"
        '
        'DispEpiHipoTextBox
        '
        Me.DispEpiHipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "dispEpiHipo", True))
        resources.ApplyResources(Me.DispEpiHipoTextBox, "DispEpiHipoTextBox")
        Me.DispEpiHipoTextBox.Name = "DispEpiHipoTextBox"
        '
        'FracEpiVIniTextBox
        '
        Me.FracEpiVIniTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "fracEpiVIni", True))
        resources.ApplyResources(Me.FracEpiVIniTextBox, "FracEpiVIniTextBox")
        Me.FracEpiVIniTextBox.Name = "FracEpiVIniTextBox"
        '
        'IntTpoCalculoTextBox
        '
        Me.IntTpoCalculoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "intTpoCalculo", True))
        resources.ApplyResources(Me.IntTpoCalculoTextBox, "IntTpoCalculoTextBox")
        Me.IntTpoCalculoTextBox.Name = "IntTpoCalculoTextBox"
        '
        'FracQentEpiTextBox
        '
        Me.FracQentEpiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "fracQentEpi", True))
        resources.ApplyResources(Me.FracQentEpiTextBox, "FracQentEpiTextBox")
        Me.FracQentEpiTextBox.Name = "FracQentEpiTextBox"
        '
        'FracQsalEpiTextBox
        '
        Me.FracQsalEpiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "fracQsalEpi", True))
        resources.ApplyResources(Me.FracQsalEpiTextBox, "FracQsalEpiTextBox")
        Me.FracQsalEpiTextBox.Name = "FracQsalEpiTextBox"
        '
        'ValTermoclinaTextBox
        '
        Me.ValTermoclinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MC_DGEmbalsesBindingSource, "valTermoclina", True))
        resources.ApplyResources(Me.ValTermoclinaTextBox, "ValTermoclinaTextBox")
        Me.ValTermoclinaTextBox.Name = "ValTermoclinaTextBox"
        '
        'tbTemperatura
        '
        Me.tbTemperatura.Controls.Add(CoefIntercCalorLabel)
        Me.tbTemperatura.Controls.Add(Me.CoefIntercCalorTextBox)
        Me.tbTemperatura.Controls.Add(Me.tbsEpilinion)
        resources.ApplyResources(Me.tbTemperatura, "tbTemperatura")
        Me.tbTemperatura.Name = "tbTemperatura"
        Me.tbTemperatura.UseVisualStyleBackColor = True
        '
        'CoefIntercCalorTextBox
        '
        Me.CoefIntercCalorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaHipoBindingSource, "CoefIntercCalor", True))
        resources.ApplyResources(Me.CoefIntercCalorTextBox, "CoefIntercCalorTextBox")
        Me.CoefIntercCalorTextBox.Name = "CoefIntercCalorTextBox"
        '
        'MCTemperaturaHipoBindingSource
        '
        Me.MCTemperaturaHipoBindingSource.DataMember = "MC_Temperatura"
        Me.MCTemperaturaHipoBindingSource.DataSource = Me.AQTDataSet
        '
        'tbsEpilinion
        '
        Me.tbsEpilinion.Controls.Add(Me.tbEpilinion)
        Me.tbsEpilinion.Controls.Add(Me.tbHipolinion)
        resources.ApplyResources(Me.tbsEpilinion, "tbsEpilinion")
        Me.tbsEpilinion.Name = "tbsEpilinion"
        Me.tbsEpilinion.SelectedIndex = 0
        '
        'tbEpilinion
        '
        Me.tbEpilinion.Controls.Add(lblM2AtenLum)
        Me.tbEpilinion.Controls.Add(Me.txtM2AtenLum)
        Me.tbEpilinion.Controls.Add(lblM2VelViento)
        Me.tbEpilinion.Controls.Add(Me.txtM2VelViento)
        Me.tbEpilinion.Controls.Add(Me.btnM2VelViento)
        Me.tbEpilinion.Controls.Add(Me.cmbM2VelViento)
        Me.tbEpilinion.Controls.Add(lblM2Nubosidad)
        Me.tbEpilinion.Controls.Add(Me.txtM2Nubosidad)
        Me.tbEpilinion.Controls.Add(Me.btnM2Nubosidad)
        Me.tbEpilinion.Controls.Add(Me.cmbM2Nubosidad)
        Me.tbEpilinion.Controls.Add(lblM2HumRel)
        Me.tbEpilinion.Controls.Add(Me.txtM2HumRel)
        Me.tbEpilinion.Controls.Add(Me.btnM2HumRel)
        Me.tbEpilinion.Controls.Add(Me.cmbM2HumRel)
        Me.tbEpilinion.Controls.Add(lblM2TempAire)
        Me.tbEpilinion.Controls.Add(Me.txtM2TempAire)
        Me.tbEpilinion.Controls.Add(Me.btnM2TempAire)
        Me.tbEpilinion.Controls.Add(Me.cmbM2TempAire)
        Me.tbEpilinion.Controls.Add(lblM2RadSolar)
        Me.tbEpilinion.Controls.Add(Me.txtM2RadSolar)
        Me.tbEpilinion.Controls.Add(Me.btnM2RadSolar)
        Me.tbEpilinion.Controls.Add(Me.cmbM2RadSolar)
        Me.tbEpilinion.Controls.Add(Label18)
        Me.tbEpilinion.Controls.Add(Me.TextBox1)
        Me.tbEpilinion.Controls.Add(Me.btnCurvaTempEpi)
        Me.tbEpilinion.Controls.Add(Me.Label13)
        Me.tbEpilinion.Controls.Add(Me.cmbTempEpi)
        resources.ApplyResources(Me.tbEpilinion, "tbEpilinion")
        Me.tbEpilinion.Name = "tbEpilinion"
        Me.tbEpilinion.UseVisualStyleBackColor = True
        '
        'txtM2AtenLum
        '
        Me.txtM2AtenLum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "KeLum", True))
        resources.ApplyResources(Me.txtM2AtenLum, "txtM2AtenLum")
        Me.txtM2AtenLum.Name = "txtM2AtenLum"
        '
        'MCTemperaturaEpiBindingSource
        '
        Me.MCTemperaturaEpiBindingSource.DataMember = "MC_Temperatura"
        Me.MCTemperaturaEpiBindingSource.DataSource = Me.AQTDataSet
        '
        'txtM2VelViento
        '
        Me.txtM2VelViento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "VelViento", True))
        resources.ApplyResources(Me.txtM2VelViento, "txtM2VelViento")
        Me.txtM2VelViento.Name = "txtM2VelViento"
        '
        'btnM2VelViento
        '
        resources.ApplyResources(Me.btnM2VelViento, "btnM2VelViento")
        Me.btnM2VelViento.Name = "btnM2VelViento"
        Me.btnM2VelViento.UseVisualStyleBackColor = True
        '
        'cmbM2VelViento
        '
        Me.cmbM2VelViento.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncVelViento", True))
        Me.cmbM2VelViento.DisplayMember = "NomCurva"
        Me.cmbM2VelViento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2VelViento.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2VelViento, "cmbM2VelViento")
        Me.cmbM2VelViento.Name = "cmbM2VelViento"
        Me.cmbM2VelViento.ValueMember = "id"
        '
        'txtM2Nubosidad
        '
        Me.txtM2Nubosidad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "Nub", True))
        resources.ApplyResources(Me.txtM2Nubosidad, "txtM2Nubosidad")
        Me.txtM2Nubosidad.Name = "txtM2Nubosidad"
        '
        'btnM2Nubosidad
        '
        resources.ApplyResources(Me.btnM2Nubosidad, "btnM2Nubosidad")
        Me.btnM2Nubosidad.Name = "btnM2Nubosidad"
        Me.btnM2Nubosidad.UseVisualStyleBackColor = True
        '
        'cmbM2Nubosidad
        '
        Me.cmbM2Nubosidad.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncNub", True))
        Me.cmbM2Nubosidad.DisplayMember = "NomCurva"
        Me.cmbM2Nubosidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2Nubosidad.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2Nubosidad, "cmbM2Nubosidad")
        Me.cmbM2Nubosidad.Name = "cmbM2Nubosidad"
        Me.cmbM2Nubosidad.ValueMember = "id"
        '
        'txtM2HumRel
        '
        Me.txtM2HumRel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "HumRel", True))
        resources.ApplyResources(Me.txtM2HumRel, "txtM2HumRel")
        Me.txtM2HumRel.Name = "txtM2HumRel"
        '
        'btnM2HumRel
        '
        resources.ApplyResources(Me.btnM2HumRel, "btnM2HumRel")
        Me.btnM2HumRel.Name = "btnM2HumRel"
        Me.btnM2HumRel.UseVisualStyleBackColor = True
        '
        'cmbM2HumRel
        '
        Me.cmbM2HumRel.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncHumRel", True))
        Me.cmbM2HumRel.DisplayMember = "NomCurva"
        Me.cmbM2HumRel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2HumRel.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2HumRel, "cmbM2HumRel")
        Me.cmbM2HumRel.Name = "cmbM2HumRel"
        Me.cmbM2HumRel.ValueMember = "id"
        '
        'txtM2TempAire
        '
        Me.txtM2TempAire.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "Taire", True))
        resources.ApplyResources(Me.txtM2TempAire, "txtM2TempAire")
        Me.txtM2TempAire.Name = "txtM2TempAire"
        '
        'btnM2TempAire
        '
        resources.ApplyResources(Me.btnM2TempAire, "btnM2TempAire")
        Me.btnM2TempAire.Name = "btnM2TempAire"
        Me.btnM2TempAire.UseVisualStyleBackColor = True
        '
        'cmbM2TempAire
        '
        Me.cmbM2TempAire.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncTaire", True))
        Me.cmbM2TempAire.DisplayMember = "NomCurva"
        Me.cmbM2TempAire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2TempAire.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2TempAire, "cmbM2TempAire")
        Me.cmbM2TempAire.Name = "cmbM2TempAire"
        Me.cmbM2TempAire.ValueMember = "id"
        '
        'txtM2RadSolar
        '
        Me.txtM2RadSolar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "HSW", True))
        resources.ApplyResources(Me.txtM2RadSolar, "txtM2RadSolar")
        Me.txtM2RadSolar.Name = "txtM2RadSolar"
        '
        'btnM2RadSolar
        '
        resources.ApplyResources(Me.btnM2RadSolar, "btnM2RadSolar")
        Me.btnM2RadSolar.Name = "btnM2RadSolar"
        Me.btnM2RadSolar.UseVisualStyleBackColor = True
        '
        'cmbM2RadSolar
        '
        Me.cmbM2RadSolar.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "ncHSW", True))
        Me.cmbM2RadSolar.DisplayMember = "NomCurva"
        Me.cmbM2RadSolar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM2RadSolar.FormattingEnabled = True
        resources.ApplyResources(Me.cmbM2RadSolar, "cmbM2RadSolar")
        Me.cmbM2RadSolar.Name = "cmbM2RadSolar"
        Me.cmbM2RadSolar.ValueMember = "id"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MCTemperaturaEpiBindingSource, "tempBase", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'btnCurvaTempEpi
        '
        resources.ApplyResources(Me.btnCurvaTempEpi, "btnCurvaTempEpi")
        Me.btnCurvaTempEpi.Name = "btnCurvaTempEpi"
        Me.btnCurvaTempEpi.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'cmbTempEpi
        '
        Me.cmbTempEpi.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MCTemperaturaEpiBindingSource, "numeroCurva", True))
        Me.cmbTempEpi.DisplayMember = "NomCurva"
        Me.cmbTempEpi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTempEpi.FormattingEnabled = True
        resources.ApplyResources(Me.cmbTempEpi, "cmbTempEpi")
        Me.cmbTempEpi.Name = "cmbTempEpi"
        Me.cmbTempEpi.ValueMember = "id"
        '
        'tbHipolinion
        '
        Me.tbHipolinion.Controls.Add(TempBaseLabel)
    End Sub

End Class
