' Stand-in for the MapWinGIS map ActiveX control and its AxHost wrapper AxMapWinGIS.AxMap, which cannot
' be had here (no COM, and an AxHost cannot be shown under Mono). A plain UserControl with the members and
' events AquaToolDMA uses: it draws the layers of its MapWinGIS.Map (polygons, lines, points) in their
' layer and per-shape colours, zooms and pans by cursor mode, converts pixels to map units and raises
' MouseUpEvent and DblClick. Colours are set as OLE colours (RGB(r, g, b)) and read as System.Drawing.Color.
Imports NetTopologySuite.Geometries

Namespace AxMapWinGIS

    Public Class _DMapEvents_MouseUpEvent
        Public button As Short
        Public shift As Short
        Public x As Integer
        Public y As Integer
        Public Sub New(ByVal button As Short, ByVal shift As Short, ByVal x As Integer, ByVal y As Integer)
            Me.button = button
            Me.shift = shift
            Me.x = x
            Me.y = y
        End Sub
    End Class

    Public Delegate Sub _DMapEvents_MouseUpEventHandler(ByVal sender As Object, ByVal e As _DMapEvents_MouseUpEvent)

    Public Class AxMap
        Inherits UserControl
        Implements ISupportInitialize

        Public Event MouseUpEvent As _DMapEvents_MouseUpEventHandler
        Public Event DblClick As EventHandler

        Private m_Map As MapWinGIS.Map
        Private m_CursorMode As MapWinGIS.tkCursorMode = MapWinGIS.tkCursorMode.cmZoomIn
        ' Map point at the centre of the control and map units per pixel
        Private CentroX, CentroY As Double
        Private Escala As Double = 1
        Private Pulsado As Drawing.Point?
        Private Raton As Drawing.Point

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            m_Map = New MapWinGIS.Map(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' EndInit does nothing in this stub; in AxHost, EndInit finishes the designer's
        ''' initialisation by having the parent create the hosted ActiveX control.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' OcxState only stores the value it is given and hands it back; in AxHost, setting
        ''' OcxState loads that saved state into the ActiveX control, and reading it captures the
        ''' control's current state.
        ''' </summary>
        Public Property OcxState As AxHost.State

        Public Function GetOcx() As Object
            Return m_Map
        End Function

        Public Function GetObject(ByVal LayerHandle As Integer) As Object
            Dim c = m_Map.DameCapa(LayerHandle)
            Return If(c Is Nothing, Nothing, c.Forma)
        End Function

        Public ReadOnly Property NumLayers As Integer
            Get
                Return m_Map.Capas.Count
            End Get
        End Property

        Public ReadOnly Property LayerName(ByVal LayerHandle As Integer) As String
            Get
                Return m_Map.LayerName(LayerHandle)
            End Get
        End Property

        Public Sub set_LayerName(ByVal LayerHandle As Integer, ByVal newValue As String)
            m_Map.LayerName(LayerHandle) = newValue
        End Sub

        Public Property CursorMode As MapWinGIS.tkCursorMode
            Get
                Return m_CursorMode
            End Get
            Set(ByVal value As MapWinGIS.tkCursorMode)
                m_CursorMode = value
                Cursor = If(value = MapWinGIS.tkCursorMode.cmPan, Cursors.Hand, If(value <= MapWinGIS.tkCursorMode.cmZoomOut, Cursors.Cross, Cursors.Default))
            End Set
        End Property

#Region "Colores"
        Private Shared Function OleAColor(ByVal c As UInteger) As Color
            Return Color.FromArgb(CInt(c And &HFF), CInt((c >> 8) And &HFF), CInt((c >> 16) And &HFF))
        End Function

        ' Setting a layer colour sets it on every shape of the layer too
        Public Sub set_ShapeLayerFillColor(ByVal LayerHandle As Integer, ByVal newValue As UInteger)
            Dim c = m_Map.DameCapa(LayerHandle)
            If c Is Nothing Then Return
            c.Relleno = OleAColor(newValue)
            For i As Integer = 0 To c.RellenoForma.Length - 1
                c.RellenoForma(i) = c.Relleno
            Next
            Invalidate()
            If m_Map.Leyenda IsNot Nothing Then m_Map.Leyenda.Invalidate()
        End Sub

        Public Sub set_ShapeLayerLineColor(ByVal LayerHandle As Integer, ByVal newValue As UInteger)
            Dim c = m_Map.DameCapa(LayerHandle)
            If c Is Nothing Then Return
            c.Linea = OleAColor(newValue)
            For i As Integer = 0 To c.LineaForma.Length - 1
                c.LineaForma(i) = c.Linea
            Next
            Invalidate()
            If m_Map.Leyenda IsNot Nothing Then m_Map.Leyenda.Invalidate()
        End Sub

        Public Function get_ShapeLayerFillColor(ByVal LayerHandle As Integer) As Color
            Dim c = m_Map.DameCapa(LayerHandle)
            Return If(c Is Nothing, Color.Black, c.Relleno)
        End Function

        Public Function get_ShapeLayerLineColor(ByVal LayerHandle As Integer) As Color
            Dim c = m_Map.DameCapa(LayerHandle)
            Return If(c Is Nothing, Color.Black, c.Linea)
        End Function

        Public Sub set_ShapeFillColor(ByVal LayerHandle As Integer, ByVal Shape As Integer, ByVal newValue As UInteger)
            Dim c = m_Map.DameCapa(LayerHandle)
            If c Is Nothing OrElse Shape < 0 OrElse Shape >= c.RellenoForma.Length Then Return
            c.RellenoForma(Shape) = OleAColor(newValue)
            Invalidate()
        End Sub

        Public Sub set_ShapeLineColor(ByVal LayerHandle As Integer, ByVal Shape As Integer, ByVal newValue As UInteger)
            Dim c = m_Map.DameCapa(LayerHandle)
            If c Is Nothing OrElse Shape < 0 OrElse Shape >= c.LineaForma.Length Then Return
            c.LineaForma(Shape) = OleAColor(newValue)
            Invalidate()
        End Sub
#End Region

#Region "Vista"
        Public Sub PixelToProj(ByVal pixelX As Double, ByVal pixelY As Double, ByRef projX As Double, ByRef projY As Double)
            projX = CentroX + (pixelX - ClientSize.Width / 2) * Escala
            projY = CentroY - (pixelY - ClientSize.Height / 2) * Escala
        End Sub

        Private Function APixel(ByVal c As Coordinate) As PointF
            Return New PointF(CSng(Math.Max(-100000.0, Math.Min(100000.0, ClientSize.Width / 2 + (c.X - CentroX) / Escala))), _
                              CSng(Math.Max(-100000.0, Math.Min(100000.0, ClientSize.Height / 2 - (c.Y - CentroY) / Escala))))
        End Function

        Private Sub Encuadrar(ByVal env As Envelope)
            If env.IsNull OrElse ClientSize.Width <= 0 OrElse ClientSize.Height <= 0 Then Return
            CentroX = env.Centre.X
            CentroY = env.Centre.Y
            Dim e As Double = Math.Max(env.Width / ClientSize.Width, env.Height / ClientSize.Height) * 1.05
            If e > 0 Then Escala = e
            Invalidate()
        End Sub

        Private Sub ZoomAExtension(ByVal soloVisibles As Boolean)
            Dim env As New Envelope()
            For Each c In m_Map.Capas
                If c.Visible OrElse Not soloVisibles Then env.ExpandToInclude(c.Forma.Envolvente)
            Next
            Encuadrar(env)
        End Sub

        Public Sub ZoomToMaxExtents()
            ZoomAExtension(False)
        End Sub

        Public Sub ZoomToMaxVisibleExtents()
            ZoomAExtension(True)
        End Sub

        Public Sub ZoomToShape(ByVal LayerHandle As Integer, ByVal Shape As Integer)
            Dim c = m_Map.DameCapa(LayerHandle)
            If c Is Nothing OrElse Shape < 0 OrElse Shape >= c.Forma.NumShapes Then Return
            Encuadrar(c.Forma.Formas(Shape).EnvelopeInternal)
        End Sub
#End Region

#Region "Dibujo"
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            For Each c In m_Map.Capas
                If Not c.Visible Then Continue For
                For i As Integer = 0 To c.Forma.NumShapes - 1
                    Using relleno As New SolidBrush(c.RellenoForma(i)), linea As New Pen(c.LineaForma(i)), trazo As New Drawing2D.GraphicsPath(Drawing2D.FillMode.Alternate)
                        Dim forma As Geometry = c.Forma.Formas(i)
                        For p As Integer = 0 To forma.NumGeometries - 1
                            Dim parte As Geometry = forma.GetGeometryN(p)
                            If TypeOf parte Is Polygon Then
                                Dim pol As Polygon = CType(parte, Polygon)
                                trazo.AddPolygon(pol.ExteriorRing.Coordinates.Select(AddressOf APixel).ToArray())
                                For Each hueco In pol.InteriorRings
                                    trazo.AddPolygon(hueco.Coordinates.Select(AddressOf APixel).ToArray())
                                Next
                            ElseIf TypeOf parte Is LineString AndAlso parte.NumPoints > 1 Then
                                g.DrawLines(linea, parte.Coordinates.Select(AddressOf APixel).ToArray())
                            ElseIf TypeOf parte Is NetTopologySuite.Geometries.Point Then
                                Dim pt As PointF = APixel(parte.Coordinate)
                                g.FillRectangle(relleno, pt.X - 3, pt.Y - 3, 6, 6)
                                g.DrawRectangle(linea, pt.X - 3, pt.Y - 3, 6, 6)
                            End If
                        Next
                        If trazo.PointCount > 0 Then
                            g.FillPath(relleno, trazo)
                            g.DrawPath(linea, trazo)
                        End If
                    End Using
                Next
            Next
            If Pulsado.HasValue AndAlso m_CursorMode = MapWinGIS.tkCursorMode.cmZoomIn Then
                g.DrawRectangle(Pens.Gray, Math.Min(Pulsado.Value.X, Raton.X), Math.Min(Pulsado.Value.Y, Raton.Y), Math.Abs(Raton.X - Pulsado.Value.X), Math.Abs(Raton.Y - Pulsado.Value.Y))
            End If
        End Sub
#End Region

#Region "Ratón"
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then Pulsado = e.Location
            Raton = e.Location
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Pulsado.HasValue AndAlso m_CursorMode = MapWinGIS.tkCursorMode.cmPan Then
                CentroX -= (e.X - Raton.X) * Escala
                CentroY += (e.Y - Raton.Y) * Escala
            End If
            Raton = e.Location
            If Pulsado.HasValue Then Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Pulsado.HasValue Then
                Dim x, y As Double
                PixelToProj(e.X, e.Y, x, y)
                Select Case m_CursorMode
                    Case MapWinGIS.tkCursorMode.cmZoomIn
                        If Math.Abs(e.X - Pulsado.Value.X) > 4 AndAlso Math.Abs(e.Y - Pulsado.Value.Y) > 4 Then
                            Dim x0, y0 As Double
                            PixelToProj(Pulsado.Value.X, Pulsado.Value.Y, x0, y0)
                            Encuadrar(New Envelope(x0, x, y0, y))
                        Else
                            CentroX = x : CentroY = y : Escala /= 2
                        End If
                    Case MapWinGIS.tkCursorMode.cmZoomOut
                        CentroX = x : CentroY = y : Escala *= 2
                End Select
                Pulsado = Nothing
                Invalidate()
            End If
            Dim boton As Short = If(e.Button = MouseButtons.Left, 1S, If(e.Button = MouseButtons.Right, 2S, 4S))
            Dim shift As Short = CShort(If((ModifierKeys And Keys.Shift) <> 0, 1, 0) + If((ModifierKeys And Keys.Control) <> 0, 2, 0) + If((ModifierKeys And Keys.Alt) <> 0, 4, 0))
            RaiseEvent MouseUpEvent(Me, New _DMapEvents_MouseUpEvent(boton, shift, e.X, e.Y))
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            RaiseEvent DblClick(Me, e)
        End Sub
#End Region

    End Class

End Namespace
