' Stand-in for the MapWindow legend control LegendControl.Legend, which cannot be had here. A plain
' UserControl with the members and events AquaToolDMA uses: named groups of layers with handles, bound to
' a MapWinGIS.Map (adding a layer adds it to the map, the map draws the layers in legend order). Groups
' and layers are listed top (highest position) to bottom; a click selects a layer or a group, a click on
' a group's box expands or collapses it, dragging a layer onto another row moves it there.
Namespace LegendControl

    ''' <summary>
    ''' Groups and layers are held in two nested lists stored bottom to top: the group list in
    ''' Groups and each group's own layer list. Every other view is rebuilt from these lists: Layers
    ''' flattens them on each call, Reordenar passes the flattened handles to Map.Ordenar, and Filas
    ''' walks both lists backwards to build the painted rows. Layer handles come from Map.AddLayer,
    ''' so Map must be set before any layer is added, while group handles are the lowest free
    ''' integers. Each row is 18 pixels tall starting at y = 2, so FilaEn maps a mouse y of 40 to
    ''' row (40 - 2) \ 18 = 2. OnMouseDown remembers a layer pressed with the left button, and
    ''' OnMouseUp then moves it to the end of a dropped-on group's list, which draws as that group's
    ''' top layer, or just above a dropped-on layer row.
    ''' </summary>
    Public Delegate Sub LayerSelectedEventHandler(ByVal Handle As Integer)
    Public Delegate Sub LayerPositionChangedEventHandler(ByVal Handle As Integer)
    Public Delegate Sub GroupPositionChangedEventHandler(ByVal Handle As Integer)
    Public Delegate Sub GroupMouseDownEventHandler(ByVal Handle As Integer, ByVal button As MouseButtons)

    Public Class Layer
        Private m_Legend As Legend
        Private m_Icon As Icon
        Public ReadOnly Property Handle As Integer

        Friend Sub New(ByVal legend As Legend, ByVal handle As Integer)
            m_Legend = legend
            Me.Handle = handle
        End Sub

        Public Property Icon As Icon
            Get
                Return m_Icon
            End Get
            Set(ByVal value As Icon)
                m_Icon = value
                m_Legend.Invalidate()
            End Set
        End Property
    End Class

    Public Class Group
        Private m_Legend As Legend
        Private m_Icon As Icon
        Private m_Text As String
        Private m_Expanded As Boolean = True
        Friend Capas As New List(Of Layer)
        Public ReadOnly Property Handle As Integer

        Friend Sub New(ByVal legend As Legend, ByVal handle As Integer, ByVal text As String)
            m_Legend = legend
            Me.Handle = handle
            m_Text = text
        End Sub

        Public Property Text As String
            Get
                Return m_Text
            End Get
            Set(ByVal value As String)
                m_Text = value
                m_Legend.Invalidate()
            End Set
        End Property

        Public Property Icon As Icon
            Get
                Return m_Icon
            End Get
            Set(ByVal value As Icon)
                m_Icon = value
                m_Legend.Invalidate()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return m_Expanded
            End Get
            Set(ByVal value As Boolean)
                m_Expanded = value
                m_Legend.Invalidate()
            End Set
        End Property
    End Class

    Public Class Groups
        Private m_Legend As Legend
        Friend Lista As New List(Of Group)

        Friend Sub New(ByVal legend As Legend)
            m_Legend = legend
        End Sub

        ' The new group takes the lowest free handle and goes to the position equal to it
        Public Function Add(ByVal Name As String) As Integer
            Dim h As Integer = 0
            While IsValidHandle(h)
                h += 1
            End While
            Lista.Insert(h, New Group(m_Legend, h, Name))
            m_Legend.Invalidate()
            Return h
        End Function

        Public Sub Remove(ByVal Handle As Integer)
            Dim g As Group = ItemByHandle(Handle)
            If g Is Nothing Then Return
            For Each l In g.Capas.ToList()
                m_Legend.Layers.Remove(l.Handle)
            Next
            Lista.Remove(g)
            m_Legend.Invalidate()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Position As Integer) As Group
            Get
                Return Lista(Position)
            End Get
        End Property

        Public Function ItemByHandle(ByVal Handle As Integer) As Group
            Return Lista.Find(Function(g) g.Handle = Handle)
        End Function

        Public Function IsValidHandle(ByVal Handle As Integer) As Boolean
            Return ItemByHandle(Handle) IsNot Nothing
        End Function

        Public Function PositionOf(ByVal Handle As Integer) As Integer
            Return Lista.IndexOf(ItemByHandle(Handle))
        End Function

        Public Sub MoveGroup(ByVal Handle As Integer, ByVal NewPos As Integer)
            Dim g As Group = ItemByHandle(Handle)
            If g Is Nothing OrElse NewPos < 0 OrElse NewPos >= Lista.Count OrElse NewPos = Lista.IndexOf(g) Then Return
            Lista.Remove(g)
            Lista.Insert(NewPos, g)
            m_Legend.Reordenar()
            m_Legend.OnGroupPositionChanged(Handle)
        End Sub

        Public Sub ExpandAll()
            For Each g In Lista
                g.Expanded = True
            Next
        End Sub

        Public Sub CollapseAll()
            For Each g In Lista
                g.Expanded = False
            Next
        End Sub
    End Class

    Public Class Layers
        Private m_Legend As Legend

        Friend Sub New(ByVal legend As Legend)
            m_Legend = legend
        End Sub

        ' All layers bottom to top, group by group
        Friend ReadOnly Property Todas As List(Of Layer)
            Get
                Return m_Legend.Groups.Lista.SelectMany(Function(g) g.Capas).ToList()
            End Get
        End Property

        Public Function Add(ByVal newLayer As Object, ByVal Visible As Boolean, ByVal TargetGroupHandle As Integer) As Integer
            Dim g As Group = m_Legend.Groups.ItemByHandle(TargetGroupHandle)
            Dim h As Integer = m_Legend.Map.AddLayer(newLayer, Visible)
            g.Capas.Add(New Layer(m_Legend, h))
            m_Legend.Reordenar()
            Return h
        End Function

        Public Sub Remove(ByVal LayerHandle As Integer)
            For Each g In m_Legend.Groups.Lista
                g.Capas.RemoveAll(Function(l) l.Handle = LayerHandle)
            Next
            m_Legend.Map.RemoveLayer(LayerHandle)
            If m_Legend.SelectedLayer = LayerHandle Then m_Legend.SelectedLayer = -1
            m_Legend.Invalidate()
        End Sub

        Public Sub Clear()
            For Each l In Todas
                Remove(l.Handle)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Todas.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Position As Integer) As Layer
            Get
                Return Todas(Position)
            End Get
        End Property

        Public Function ItemByHandle(ByVal LayerHandle As Integer) As Layer
            Return Todas.Find(Function(l) l.Handle = LayerHandle)
        End Function

        Public Function GroupOf(ByVal LayerHandle As Integer) As Integer
            Dim g As Group = m_Legend.Groups.Lista.Find(Function(x) x.Capas.Exists(Function(l) l.Handle = LayerHandle))
            Return If(g Is Nothing, -1, g.Handle)
        End Function
    End Class

    Public Class Legend
        Inherits UserControl

        Public Event LayerSelected As LayerSelectedEventHandler
        Public Event LayerPositionChanged As LayerPositionChangedEventHandler
        Public Event GroupPositionChanged As GroupPositionChangedEventHandler
        Public Event GroupMouseDown As GroupMouseDownEventHandler

        Private Const Alto As Integer = 18
        Private m_SelectedLayer As Integer = -1
        Private Arrastrada As Integer = -1
        Private m_Map As MapWinGIS.Map
        Public Property SelectedColor As Color = Color.FromArgb(240, 240, 240)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            Groups = New Groups(Me)
            Layers = New Layers(Me)
        End Sub

        Public Property Map As MapWinGIS.Map
            Get
                Return m_Map
            End Get
            Set(ByVal value As MapWinGIS.Map)
                m_Map = value
                If m_Map IsNot Nothing Then m_Map.Leyenda = Me
            End Set
        End Property

        Public ReadOnly Property Groups As Groups
        Public ReadOnly Property Layers As Layers

        Public Property SelectedLayer As Integer
            Get
                Return m_SelectedLayer
            End Get
            Set(ByVal value As Integer)
                m_SelectedLayer = value
                Invalidate()
            End Set
        End Property

        Friend Sub Reordenar()
            Map.Ordenar(Layers.Todas.Select(Function(l) l.Handle))
            Invalidate()
        End Sub

        Friend Sub OnGroupPositionChanged(ByVal Handle As Integer)
            RaiseEvent GroupPositionChanged(Handle)
        End Sub

        ' Rows top to bottom: the group, or the layer with its group
        Private Function Filas() As List(Of KeyValuePair(Of Group, Layer))
            Dim f As New List(Of KeyValuePair(Of Group, Layer))
            For i As Integer = Groups.Lista.Count - 1 To 0 Step -1
                Dim g As Group = Groups.Lista(i)
                f.Add(New KeyValuePair(Of Group, Layer)(g, Nothing))
                If g.Expanded Then
                    For j As Integer = g.Capas.Count - 1 To 0 Step -1
                        f.Add(New KeyValuePair(Of Group, Layer)(g, g.Capas(j)))
                    Next
                End If
            Next
            Return f
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y As Integer = 2
            Dim g As Graphics = e.Graphics
            For Each f In Filas()
                If f.Value Is Nothing Then
                    g.DrawRectangle(Pens.Gray, 4, y + 4, 9, 9)
                    g.DrawLine(Pens.Black, 6, y + 8, 11, y + 8)
                    If Not f.Key.Expanded Then g.DrawLine(Pens.Black, 8, y + 6, 8, y + 11)
                    If f.Key.Icon IsNot Nothing Then g.DrawIcon(f.Key.Icon, New Rectangle(18, y + 1, 16, 16))
                    Using negrita As New Font(Font, FontStyle.Bold)
                        g.DrawString(f.Key.Text, negrita, Brushes.Black, If(f.Key.Icon Is Nothing, 18, 36), y + 2)
                    End Using
                Else
                    Dim h As Integer = f.Value.Handle
                    If h = m_SelectedLayer Then
                        Using b As New SolidBrush(SelectedColor)
                            g.FillRectangle(b, 18, y, Width - 18, Alto)
                        End Using
                    End If
                    Dim c = If(Map Is Nothing, Nothing, Map.DameCapa(h))
                    If f.Value.Icon IsNot Nothing Then
                        g.DrawIcon(f.Value.Icon, New Rectangle(22, y + 1, 16, 16))
                    ElseIf c IsNot Nothing Then
                        Using b As New SolidBrush(c.Relleno), p As New Pen(c.Linea)
                            g.FillRectangle(b, 24, y + 4, 12, 10)
                            g.DrawRectangle(p, 24, y + 4, 12, 10)
                        End Using
                    End If
                    g.DrawString(If(c Is Nothing, "", c.Nombre), Font, Brushes.Black, 42, y + 2)
                End If
                y += Alto
            Next
        End Sub

        Private Function FilaEn(ByVal y As Integer) As KeyValuePair(Of Group, Layer)?
            Dim f = Filas()
            Dim i As Integer = (y - 2) \ Alto
            If y < 2 OrElse i >= f.Count Then Return Nothing
            Return f(i)
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Dim f = FilaEn(e.Y)
            Arrastrada = -1
            If f.HasValue AndAlso f.Value.Value Is Nothing Then
                If e.X < 16 AndAlso e.Button = MouseButtons.Left Then f.Value.Key.Expanded = Not f.Value.Key.Expanded
                RaiseEvent GroupMouseDown(f.Value.Key.Handle, e.Button)
            ElseIf f.HasValue Then
                SelectedLayer = f.Value.Value.Handle
                If e.Button = MouseButtons.Left Then Arrastrada = SelectedLayer
                RaiseEvent LayerSelected(SelectedLayer)
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim f = FilaEn(e.Y)
            Dim h As Integer = Arrastrada
            Arrastrada = -1
            If h < 0 OrElse Not f.HasValue OrElse (f.Value.Value IsNot Nothing AndAlso f.Value.Value.Handle = h) Then Return
            Dim capa As Layer = Layers.ItemByHandle(h)
            For Each g In Groups.Lista
                g.Capas.Remove(capa)
            Next
            Dim destino As List(Of Layer) = f.Value.Key.Capas
            destino.Insert(If(f.Value.Value Is Nothing, destino.Count, destino.IndexOf(f.Value.Value) + 1), capa)
            Reordenar()
            RaiseEvent LayerPositionChanged(h)
        End Sub
    End Class

End Namespace
