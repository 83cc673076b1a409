' Stand-in for the GraphicsServer GSNet chart control (GraphicsServer.GSNet.Charting.GSNetWinChart), which
' cannot be had here. It offers the types, members and enum names that AquaToolDMA's designers and code set,
' keeps what changes the picture (title, axis labels, series, their names and colours) and draws the series
' bound to it as lines over the labels of the X axis; every other setting is only accepted.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace GraphicsServer.GSNet.Charting

    Public Enum BackgroundType
        gsGradient
        Gradient
    End Enum

    <Flags()> Public Enum GSAnchorStyles
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        Center = 16
    End Enum

    Public Enum AxisMode
        gsNone
        gsOnZero
        None
        ScaleToLimits
        [Single]
        YValueBased
    End Enum

    Public Enum AxisPositionType
        gsLeftOrBottom
        Low
        Minimum
    End Enum

    Public Enum BorderType
        gsSimpleBorder
        Simple
        SimpleColor
    End Enum

    Public Enum PaletteType
        PaletteFive
        Colorful
        CuteRed
    End Enum

    Public Enum GradientType
        gsLinear1
        ForwardDiagonal
        Glass
    End Enum

    Public Enum MarkerType
        gsMarkerLine_Cross
        Pie
        Bounds
    End Enum

    Public Enum SymbolShape
        gsTriangle
        Circle
        DiamondCut
        Square
        Triangle
        TriangleDown
        TriangleUp
    End Enum

    Public Class Background
        Public Property BackgroundType As BackgroundType
        Public Property GradientStartColor As Color
        Public Property GradientEndColor As Color
        Public Property Transparency As Integer
        Public Property Color As Color
        Public Property GradientStyle As GradientType
        Public Property PatternBackgroundColor As Color
        Public Property PatternForegroundColor As Color
    End Class

    Public Class LineProperties
        Public Property Color As Color
        Public Property Thickness As Single
    End Class

    Public Class TextFormat
        Public Property Font As Font
        Public Property HorizontalAlignment As StringAlignment
        Public Property VerticalAlignment As StringAlignment
    End Class

    Public Class LabelProperties
        Public Property Font As Font
        Public Property TextTrimmingMode As StringTrimming
        Public Property RotateAngle As Single
    End Class

    Public Class Border
        Public Property BorderType As BorderType
        Public Property SimpleColor As Color
        Public Property SimpleWidth As Integer
    End Class

    ''' <summary>Common part of the chart's boxes: title, legend, grid.</summary>
    Public Class ChartBox
        Public Property Anchor As GSAnchorStyles
        Public Property Background As New Background
        Public Property IsVisible As Boolean = True
        Public Property Location As Point
        Public Property Size As Size
        Public Property Text As String = ""
        Public Property TextFormat As New TextFormat
        Public Property AutoTextColor As Boolean
        Public Property Border As New Border
        Public Property DisplayHorizontal As Boolean
    End Class

    Public Class AxisLinear
        Public Property AxisMode As AxisMode
        Public Property AxisPosition As AxisPositionType
        Public Property Color As Color
        Public Property GridLineProperties As New LineProperties
        Public Property GridLinesOn As Boolean
        Public Property LabelFormatMask As String = ""
        Public Property LabelProperties As New LabelProperties
        Public Property LineWidth As Integer
        Public Property Name As String = ""
        Public Property GridLineStartRadius As Double
        Public Property GridLineEndRadius As Double
        Public Property MajorTickInterval As Double
        Public Property MajorTickCount As Integer
        ''' <summary>The series whose Label values name the points along this axis.</summary>
        Public Property LabelSeries As GraphicsServer.GSNet.SeriesData.Series
    End Class

    Public Class AxisX
        Inherits AxisLinear
    End Class

    Public Class AxisXPrime
        Inherits AxisLinear
    End Class

    Public Class AxisY
        Inherits AxisLinear
    End Class

    Public Class AxisYPrime
        Inherits AxisLinear
    End Class

    Public Class Wall
        Public Property ExteriorBackground As New Background
        Public Property InteriorBackground As New Background
        Public Property IsVisible As Boolean
    End Class

    Public Class Cage
        Public Property Outline As New LineProperties
        Public Property WallBack As New Wall
        Public Property WallBottom As New Wall
        Public Property WallFront As New Wall
        Public Property WallLeft As New Wall
        Public Property WallRight As New Wall
        Public Property WallTop As New Wall
        Public Property WallThickness As Integer
    End Class

    Public Class SurfaceChart
        Public Property SideWallsFill As New Background
    End Class

    Public Class Grid
        Inherits ChartBox
        Public Property Axis3DX As New AxisLinear
        Public Property Axis3DY As New AxisLinear
        Public Property Axis3DZ As New AxisLinear
        Public Property AxisAngular As New AxisLinear
        Public Property AxisFunnel As New AxisLinear
        Public Property AxisPie As New AxisLinear
        Public Property AxisRadar As New AxisLinear
        Public Property AxisRadial As New AxisLinear
        Public Property AxisBackground As New Background
        Public Property AxisBackgroundEnabled As Boolean
        Public Property AxisX As AxisLinear = New AxisX
        Public Property AxisXPrime As AxisLinear = New AxisXPrime
        Public Property AxisY As AxisLinear = New AxisY
        Public Property AxisYPrime As AxisLinear = New AxisYPrime
        Public Property Cage As New Cage
        Public Property MarginAxisBottom As Integer
        Public Property MarginAxisRight As Integer
        Public Property MarginAxisTop As Integer
        Public Property SurfaceChart As New SurfaceChart
    End Class

    Public Class ChartEvents
        Public Property EnableChartMouseClickEvent As Boolean
    End Class

    Public Class RunTimeProperties
        Public Property DisplaySeriesPage As Boolean
    End Class

    Public Class SeriesDefaults
        Public Property MarkerColorList As New List(Of Color)
        Public Property MarkerLineThickness As Single
        Public Property MarkerOutlineEnabled As Boolean
        Public Property PaletteType As PaletteType
    End Class

    Public Class SymbolProperties
        Public Property Background As New Background
        Public Property PatternColor As Color
        Public Property Shape As SymbolShape
    End Class

    ''' <summary>How one series is drawn; its series holds the values.</summary>
    Public Class SeriesDrawing
        Friend m_Series As New GraphicsServer.GSNet.SeriesData.Series
        Public Property LinesOn As Boolean
        Public Property MarkerFill As New Background
        Public Property MarkerLine As New LineProperties
        Public Property MarkerType As MarkerType
        Public Property MarkerOutlineEnabled As Boolean
        Public Property Symbol As New SymbolProperties
        Public Property PieLabelLineLength As Integer
        Public Property SeriesName As String
            Get
                Return m_Series.SeriesName
            End Get
            Set(ByVal value As String)
                m_Series.SeriesName = value
            End Set
        End Property
        Public Function GetSeries() As GraphicsServer.GSNet.SeriesData.Series
            Return m_Series
        End Function
    End Class

    Public Class SeriesDrawingList
        Inherits List(Of SeriesDrawing)
        Public Function GetSeriesDrawing(ByVal indice As Integer) As SeriesDrawing
            While Count <= indice
                Add(New SeriesDrawing)
            End While
            Return Me(indice)
        End Function
    End Class

    Public Class OleDBConnect
        Public ReadOnly Property OleDBDataProvider As New GraphicsServer.GSNet.SeriesData.DataViewDataProvider(Nothing)
    End Class

    Public Class Chart
        Private ReadOnly m_Control As GSNetWinChart
        Public Property Background As New Background
        Public Property ChartEventsToEnable As New ChartEvents
        Public Property ChartTitle As New ChartBox
        Public Property Grid As New Grid
        Public Property Legend As New ChartBox
        Public Property RunTimeProperties As New RunTimeProperties
        Public Property SeriesDefaults As New SeriesDefaults
        Public Property SeriesDrawingList As New SeriesDrawingList
        Public Property OleDBConnect As New OleDBConnect
        Public Property Size As Size

        Friend Sub New(ByVal control As GSNetWinChart)
            m_Control = control
        End Sub

        Public Sub AddSeries(ByVal serie As GraphicsServer.GSNet.SeriesData.Series)
            SeriesDrawingList.Add(New SeriesDrawing With {.m_Series = serie})
            If serie.Vista IsNot Nothing Then AddHandler serie.Vista.ListChanged, Sub() m_Control.Invalidate()
        End Sub

        Public Sub RemoveAllSeries()
            SeriesDrawingList.Clear()
        End Sub

        Public Sub RecalcLayout()
            m_Control.Invalidate()
        End Sub

        Public Sub ReconcileDataAndRecalcForCodeGen()
            m_Control.Invalidate()
        End Sub
    End Class

    Public Class GSNetWinChart
        Inherits UserControl
        Implements ISupportInitialize

        Private Shared ReadOnly Colores() As Color = {Color.Red, Color.Green, Color.Blue, Color.Orange, Color.Purple, Color.Teal}

        Public ReadOnly Property Chart As Chart
        Public Property AlternateContextMenu As ContextMenu

        Public Sub New()
            Chart = New Chart(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim series As New List(Of GraphicsServer.GSNet.SeriesData.Series)
            For Each d As SeriesDrawing In Chart.SeriesDrawingList
                d.GetSeries().Releer()
                If d.GetSeries().Valores.Count > 0 Then series.Add(d.GetSeries())
            Next
            Dim arriba As Integer = 5
            If Chart.ChartTitle.IsVisible AndAlso Chart.ChartTitle.Text <> "" Then
                g.DrawString(Chart.ChartTitle.Text, Font, Brushes.Black, 5, 5)
                arriba = 25
            End If
            Dim area As New Rectangle(45, arriba, Math.Max(Width - 60, 10), Math.Max(Height - arriba - 50, 10))
            g.DrawRectangle(Pens.Gray, area)
            If series.Count = 0 Then Return
            Dim n As Integer = 0
            Dim minimo As Double = Double.MaxValue, maximo As Double = Double.MinValue
            For Each s In series
                n = Math.Max(n, s.Valores.Count)
                For Each v In s.Valores
                    minimo = Math.Min(minimo, v)
                    maximo = Math.Max(maximo, v)
                Next
            Next
            If maximo = minimo Then maximo = minimo + 1
            Dim px = Function(i As Integer) area.Left + CSng(If(n > 1, i * area.Width / (n - 1), area.Width / 2))
            Dim py = Function(v As Double) area.Bottom - CSng((v - minimo) / (maximo - minimo) * area.Height)
            g.DrawString(maximo.ToString("0.##"), Font, Brushes.Black, 0, area.Top)
            g.DrawString(minimo.ToString("0.##"), Font, Brushes.Black, 0, area.Bottom - Font.Height)
            Dim etiquetas = If(Chart.Grid.AxisX.LabelSeries, series(0)).Etiquetas
            For i As Integer = 0 To n - 1
                Dim etiqueta As String = Nothing
                If etiquetas.TryGetValue(i, etiqueta) Then g.DrawString(etiqueta, Font, Brushes.Black, px(i) - 10, area.Bottom + 3 + (i Mod 2) * Font.Height)
            Next
            Dim y As Integer = area.Bottom + 5 + 2 * Font.Height
            For k As Integer = 0 To series.Count - 1
                Using lapiz As New Pen(Colores(k Mod Colores.Length), 2)
                    Dim v = series(k).Valores
                    For i As Integer = 1 To v.Count - 1
                        g.DrawLine(lapiz, px(i - 1), py(v(i - 1)), px(i), py(v(i)))
                    Next
                    g.DrawLine(lapiz, area.Left + k * 90, y + 6, area.Left + k * 90 + 15, y + 6)
                End Using
                g.DrawString(series(k).SeriesName, Font, Brushes.Black, area.Left + k * 90 + 18, y)
            Next
        End Sub
    End Class

End Namespace

Namespace GraphicsServer.GSNet.SeriesData

    Public Enum SeriesComponent
        Xinput
        YinputMultiValue1
        YinputMultiValue2
        YinputMultiValue3
        YinputMultiValue4
        YinputMultiValue5
        YinputMultiValue6
        YinputMultiValue7
        YinputMultiValue8
        Value
        Label
        Close
        Color
        LineDataX
        LineDataY
        Max
        Min
        Open
        RegErrorRangeY1
        RegErrorRangeY2
        Scaling
        Scaling2
        Size
        Size2
        XEnd
        XStart
        YEnd
        YStart
        Z
    End Enum

    ''' <summary>Hands the rows of a DataView to the series bound to one of its columns.</summary>
    Public Class DataViewDataProvider
        Friend ReadOnly Vista As DataView

        Public Sub New(ByVal vista As DataView)
            Me.Vista = vista
        End Sub
    End Class

    Public Class Series
        Public Property SeriesName As String = ""
        Friend ReadOnly Valores As New List(Of Double)
        Friend ReadOnly Etiquetas As New Dictionary(Of Integer, String)

        Friend Vista As DataView
        Private Columna As String

        ''' <summary>Takes the values of a column of the provider's rows, again whenever the chart is drawn; only the Value component is drawn.</summary>
        Public Sub BindComponent(ByVal componente As SeriesComponent, ByVal proveedor As DataViewDataProvider, ByVal columna As String)
            If componente <> SeriesComponent.Value OrElse proveedor.Vista Is Nothing Then Return
            Vista = proveedor.Vista
            Me.Columna = columna
            Releer()
        End Sub

        Friend Sub Releer()
            If Vista Is Nothing Then Return
            Valores.Clear()
            For Each fila As DataRowView In Vista
                Valores.Add(If(IsDBNull(fila(Columna)), 0, CDbl(fila(Columna))))
            Next
        End Sub

        Public Sub SetValue(ByVal componente As SeriesComponent, ByVal indice As Integer, ByVal valor As Object)
            If componente = SeriesComponent.Label Then
                Etiquetas(indice) = CStr(valor)
            ElseIf componente = SeriesComponent.Value Then
                While Valores.Count <= indice
                    Valores.Add(0)
                End While
                Valores(indice) = CDbl(valor)
            End If
        End Sub
    End Class

End Namespace
